''' <summary>
''' Tarieven en Journaalposten zoals de gebruiker ze doorloopt: type kiezen, blad openen, velden koppelen,
''' exporteren en de XML teruglezen.
''' </summary>
Public Class TarievenJournaalTests

    ' paren: veld, kolom, veld, kolom, ...
    Private Shared Sub KoppelAlle(ByVal scherm As MainForm, ByVal ParamArray paren As String())
        ' Reads the arguments two at a time: each even index is a field name and the next index is
        ' the column it gets. An odd number of arguments makes paren(i + 1) run past the end on
        ' the last field.
        For i As Integer = 0 To paren.Length - 1 Step 2
            Koppel(scherm, paren(i), paren(i + 1))
        Next
    End Sub

    ''' <summary>
    ''' Walks the slash-separated path one element level at a time from ouder, then reads the child
    ''' veld of every node it reaches. For example, "A/B" with two B children gives two values, in
    ''' document order.
    ''' </summary>
    Private Shared Function Waarden(ByVal ouder As XElement, ByVal pad As String, ByVal veld As String) As String()
        ' Starts from a one-element sequence so the same Elements call works at every level,
        ' including the first.
        Dim knopen As IEnumerable(Of XElement) = {ouder}
        ' Each step replaces the set with the matching children of all current nodes, so branches
        ' are all collected. A name that matches nothing empties the set, and the result is then
        ' an empty array.
        For Each naam In pad.Split("/"c)
            knopen = knopen.Elements(naam)
        Next
        ' CStr on an XElement gives its text, or Nothing when the element is absent. A missing
        ' field therefore shows up as a Nothing entry rather than an exception.
        Return knopen.Select(Function(k) CStr(k.Element(veld))).ToArray()
    End Function

    <Fact>
    Public Sub Tarieven_export_nest_taal_project_en_webwinkel_onder_elk_tarief()
        ' T2 leaves the second language and the unit empty, so it must get one language
        ' description and no project data. The prices 75.5 and 600 check the decimal point and
        ' that whole numbers get no decimals.
        Dim scherm = Begin("Tarieven", {"Nr", "Oms", "Prijs", "Taal", "TaalOms", "Taal2", "TaalOms2", "Winkel", "Eenheid"},
                           {"T1", "Uur", 75.5, "EN", "Hour", "DE", "Stunde", "WS1", "uur"},
                           {"T2", "Dag", 600, "EN", "Day", Nothing, Nothing, "WS2", Nothing})
        ' Adding the extra tab creates the fields with suffix 1, such as
        ' TAR_TAALOMSCHRIJVING_TAAL1. KoppelAlle can only find them after this call.
        scherm.VoegExtraTabToe("tarieventaalextra")
        KoppelAlle(scherm, "TAR_NUMMER", "Nr", "TAR_OMSCHRIJVING", "Oms", "TAR_VERKOOPPRIJSINCLBTW", "Prijs",
                   "TAR_TAALOMSCHRIJVING_TAAL", "Taal", "TAR_TAALOMSCHRIJVING_OMSCHRIJVING", "TaalOms",
                   "TAR_TAALOMSCHRIJVING_TAAL1", "Taal2", "TAR_TAALOMSCHRIJVING_OMSCHRIJVING1", "TaalOms2",
                   "TAR_WEBWINKEL_WEBWINKEL", "Winkel", "TAR_PROJECT_EENHEID", "Eenheid")

        ' Single requires exactly one TARIEVEN container under the root, holding every tariff.
        Dim tarieven = ExporteerXml(scherm).Root.Elements("TARIEVEN").Single().Elements("TARIEF").ToList()

        Assert.Equal(2, tarieven.Count)
        ' Compares the three head fields in the order of the name list. The price comes out as
        ' 75.5 with a point.
        Assert.Equal({"T1", "Uur", "75.5"}, {"TAR_NUMMER", "TAR_OMSCHRIJVING", "TAR_VERKOOPPRIJSINCLBTW"}.Select(Function(v) CStr(tarieven(0).Element(v))))
        ' The main tab and the extra tab each add one entry to the same container, main tab first.
        Assert.Equal({"EN", "DE"}, Waarden(tarieven(0), "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_TAAL"))
        Assert.Equal({"Hour", "Stunde"}, Waarden(tarieven(0), "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_OMSCHRIJVING"))
        Assert.Equal({"WS1"}, Waarden(tarieven(0), "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
        ' Project data is one child element, not a repeated list, so the path has a single step.
        Assert.Equal({"uur"}, Waarden(tarieven(0), "TAR_PROJECT_GEGEVENS", "TAR_PROJECT_EENHEID"))
        ' 600 is a number in the sheet and is exported without decimals.
        Assert.Equal("600", CStr(tarieven(1).Element("TAR_VERKOOPPRIJSINCLBTW")))
        ' Only one entry here, because this row's extra-tab columns are empty.
        Assert.Equal({"Day"}, Waarden(tarieven(1), "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_OMSCHRIJVING"))
        Assert.Equal({"WS2"}, Waarden(tarieven(1), "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
        ' A row without a unit gets no project block at all, not an empty one.
        Assert.Empty(tarieven(1).Elements("TAR_PROJECT_GEGEVENS"))
    End Sub

    <Fact>
    Public Sub Tarieven_verwijderteken_1_markeert_de_webwinkels_ook_vanaf_een_extra_tabblad()
        ' Weg holds "1" for T1 and T3 but "ja" for T2. T3's shop comes only from the extra-tab
        ' column.
        Dim scherm = Begin("Tarieven", {"Nr", "Prijs", "Winkel", "Winkel2", "Weg"},
                           {"T1", 1, "WS1", Nothing, "1"},
                           {"T2", 1, "WS2", Nothing, "ja"},
                           {"T3", 1, Nothing, "WS3", "1"})
        scherm.VoegExtraTabToe("tarievenwebwinkelextra")
        ' The delete field is mapped once, on the main tab, yet it must also mark T3's shop, which
        ' comes from the extra tab.
        KoppelAlle(scherm, "TAR_NUMMER", "Nr", "TAR_VERKOOPPRIJSINCLBTW", "Prijs", "TAR_WEBWINKEL_WEBWINKEL", "Winkel",
                   "TAR_WEBWINKEL_WEBWINKEL1", "Winkel2", "VERWIJDERTARWEBWINKEL", "Weg")

        Dim xml = ExporteerXml(scherm)
        Dim winkels = xml.Descendants("TAR_WEBWINKELS").ToList()

        ' Only "1" gives action="delete"; "ja" leaves the attribute off. Each tariff has one shop
        ' container here, so there are three in row order.
        Assert.Equal({"delete", Nothing, "delete"}, winkels.Select(Function(w) CStr(w.Attribute("action"))))
        ' The delete mark sits on the container, and the shop number is still written inside it.
        Assert.Equal({"WS1", "WS2", "WS3"}, winkels.Select(Function(w) CStr(w.Element("TAR_WEBWINKEL").Element("TAR_WEBWINKEL_WEBWINKEL"))))
        ' The delete field itself never appears as an element in the export.
        Assert.Empty(xml.Descendants("VERWIJDERTARWEBWINKEL"))
    End Sub

    ' Vóór de reparatie werd de container bij het tweede extra tabblad nogmaals toegevoegd (ArgumentException).
    <Fact>
    Public Sub Tarieven_extra_tabbladen_zonder_hoofdtabblad_delen_een_container()
        ' One row, with the main-tab language and shop fields left unmapped, so everything comes
        ' from extra tabs.
        Dim scherm = Begin("Tarieven", {"Nr", "Prijs", "Taal1", "Taal2", "Winkel1", "Winkel2"}, {"T1", 1, "EN", "DE", "WS1", "WS2"})
        ' Adding each key twice gives fields with suffixes 1 and 2, which are the ones mapped
        ' below.
        For Each sleutel In {"tarieventaalextra", "tarieventaalextra", "tarievenwebwinkelextra", "tarievenwebwinkelextra"}
            scherm.VoegExtraTabToe(sleutel)
        Next
        KoppelAlle(scherm, "TAR_NUMMER", "Nr", "TAR_VERKOOPPRIJSINCLBTW", "Prijs",
                   "TAR_TAALOMSCHRIJVING_TAAL1", "Taal1", "TAR_TAALOMSCHRIJVING_TAAL2", "Taal2",
                   "TAR_WEBWINKEL_WEBWINKEL1", "Winkel1", "TAR_WEBWINKEL_WEBWINKEL2", "Winkel2")

        ' Single also checks that the row produced exactly one tariff.
        Dim tarief = ExporteerXml(scherm).Descendants("TARIEF").Single()

        ' Both language tabs fill one shared container; the same holds for both shop tabs.
        Assert.Equal({"EN", "DE"}, Waarden(tarief, "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_TAAL"))
        Assert.Equal({"WS1", "WS2"}, Waarden(tarief, "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
    End Sub

    ' Een rij zonder tarief met alleen extra tabbladen vult het vorige tarief aan.
    <Fact>
    Public Sub Tarieven_rij_zonder_tarief_met_alleen_extra_tabbladen_vult_het_vorige_tarief_aan()
        ' The second row has no number or price, only values in the extra-tab columns.
        Dim scherm = Begin("Tarieven", {"Nr", "Prijs", "Taal", "Winkel", "Taal2", "Winkel2"}, {"T1", 1, "EN", "WS1", Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, "DE", "WS2"})
        scherm.VoegExtraTabToe("tarieventaalextra")
        scherm.VoegExtraTabToe("tarievenwebwinkelextra")
        KoppelAlle(scherm, "TAR_NUMMER", "Nr", "TAR_VERKOOPPRIJSINCLBTW", "Prijs", "TAR_TAALOMSCHRIJVING_TAAL", "Taal", "TAR_WEBWINKEL_WEBWINKEL", "Winkel",
                   "TAR_TAALOMSCHRIJVING_TAAL1", "Taal2", "TAR_WEBWINKEL_WEBWINKEL1", "Winkel2")

        ' Single checks that the second row did not start a tariff of its own.
        Dim tarief = ExporteerXml(scherm).Descendants("TARIEF").Single()

        ' DE and WS2 from the second row are added after T1's own EN and WS1.
        Assert.Equal({"EN", "DE"}, Waarden(tarief, "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_TAAL"))
        Assert.Equal({"WS1", "WS2"}, Waarden(tarief, "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
    End Sub

    ' Projectgegevens, taal, webwinkel en staffelregel in een rij zonder kop komen onder de laatst toegevoegde kop, ook
    ' als die er zelf nog geen had.
    <Fact>
    Public Sub Regels_zonder_gevulde_kop_komen_onder_de_vorige_kop()
        ' Row 2 extends T1, and row 4 extends T2. T2 had no language, shop or unit of its own, so
        ' its containers must be created by the later row.
        Dim tarieven = Begin("Tarieven", {"Nr", "Prijs", "Taal", "Winkel", "Eenheid"}, {"T1", 1, "EN", "WS1", Nothing}, {Nothing, Nothing, "DE", "WS2", "uur"},
                             {"T2", 2, Nothing, Nothing, Nothing}, {Nothing, Nothing, "FR", "WS3", "dag"})
        KoppelAlle(tarieven, "TAR_NUMMER", "Nr", "TAR_VERKOOPPRIJSINCLBTW", "Prijs", "TAR_TAALOMSCHRIJVING_TAAL", "Taal", "TAR_WEBWINKEL_WEBWINKEL", "Winkel",
                   "TAR_PROJECT_EENHEID", "Eenheid")

        Dim tarief = ExporteerXml(tarieven).Descendants("TARIEF").ToList()

        Assert.Equal({"EN", "DE"}, Waarden(tarief(0), "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_TAAL"))
        Assert.Equal({"WS1", "WS2"}, Waarden(tarief(0), "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
        ' T1's unit comes only from the continuation row, since its own row leaves Eenheid empty.
        Assert.Equal({"uur"}, Waarden(tarief(0), "TAR_PROJECT_GEGEVENS", "TAR_PROJECT_EENHEID"))
        Assert.Equal({"FR"}, Waarden(tarief(1), "TAR_TAALOMSCHRIJVINGEN/TAR_TAALOMSCHRIJVING", "TAR_TAALOMSCHRIJVING_TAAL"))
        Assert.Equal({"WS3"}, Waarden(tarief(1), "TAR_WEBWINKELS/TAR_WEBWINKEL", "TAR_WEBWINKEL_WEBWINKEL"))
        ' T2's project data likewise comes entirely from the row below it.
        Assert.Equal({"dag"}, Waarden(tarief(1), "TAR_PROJECT_GEGEVENS", "TAR_PROJECT_EENHEID"))

        ' Staffeltabellen: een regel zonder kop valt onder de vorige tabel, ook als die nog geen regels had.
        Dim staffels = Begin("Staffeltabellen", {"Code", "Soort", "Vanaf", "Korting"}, {"ST1", "B", 10, 0}, {"ST2", "B", Nothing, Nothing}, {Nothing, Nothing, 50, 0})
        ' Korting feeds both the amount and the percentage field. ST2 is given a code but no
        ' starting quantity, and the third row has only a starting quantity.
        KoppelAlle(staffels, "STK_CODE", "Code", "STK_KORTINGSOORT", "Soort", "STR_VANAFAANTAL", "Vanaf", "STR_KORTINGSBEDRAG", "Korting", "STR_KORTINGSPERCENTAGE", "Korting")

        Dim tabellen = ExporteerXml(staffels).Descendants("STAFFELTABEL").ToList()

        ' ST1 keeps only the rule from its own row.
        Assert.Equal({"10"}, Waarden(tabellen(0), "STAFFELTABELREGELS/STAFFELTABELREGEL", "STR_VANAFAANTAL"))
        ' 50 goes under ST2, the last table added, even though ST2 had no rule before.
        Assert.Equal({"50"}, Waarden(tabellen(1), "STAFFELTABELREGELS/STAFFELTABELREGEL", "STR_VANAFAANTAL"))

        ' Journaal: een regel zonder post valt onder de vorige post, een post zonder boekingsgang onder de vorige boekingsgang.
        Dim journaal = Begin("Journaalposten", {"BG", "Dagboek", "Rek", "Zijde", "Bedrag", "Val"},
                             {"Memo", "MEM", "8000", "D", 10, "EUR"},
                             {Nothing, Nothing, "1600", "C", 10, "EUR"},
                             {Nothing, "INK", "4000", "D", 5, "EUR"})
        ' Row 2 has no day book, so its line must join the MEM post. Row 3 has a day book but no
        ' booking chain, so it becomes a new post in the Memo chain.
        KoppelAlle(journaal, "BG_OMSCHRIJVING", "BG", "JP_DAGBOEKCODE", "Dagboek", "JR_REKENINGNUMMER", "Rek",
                   "JR_BOEKZIJDE", "Zijde", "JR_VALUTABEDRAG", "Bedrag", "JR_VALUTACODE", "Val")

        ' Single checks that rows 2 and 3 did not start another booking chain.
        Dim gang = ExporteerXml(journaal).Descendants("BOEKINGSGANG").Single()
        Dim posten = gang.Elements("JOURNAALPOSTEN").Single().Elements("JOURNAALPOST").ToList()

        ' Two posts, in row order.
        Assert.Equal({"MEM", "INK"}, posten.Select(Function(p) CStr(p.Element("JP_DAGBOEKCODE"))))
        Assert.Equal({"8000", "1600"}, Waarden(posten(0), "JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
        ' The INK post holds only its own line; the 1600 line stayed with MEM.
        Assert.Equal({"4000"}, Waarden(posten(1), "JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
    End Sub

    <Fact>
    Public Sub Journaalposten_export_nest_post_regels_en_hulprekening()
        ' Only the first row fills the helper-account columns. Bedrag and Val are mapped to both
        ' the main line and the extra line, so both lines share those values.
        Dim scherm = Begin("Journaalposten", {"BG", "Dagboek", "Stuk", "Rek", "Zijde", "Bedrag", "Val", "HS", "HZ", "HV", "HB", "Tegen", "TZ"},
                           {"Memoriaal", "MEM", 1, "8000", "D", 100.5, "EUR", "K", "D", "EUR", 5, "1600", "C"},
                           {"Inkoop", "INK", 2, "4000", "D", 20, "EUR", Nothing, Nothing, Nothing, Nothing, "1700", "C"})
        ' The extra line tab gives the suffix-1 line fields that are used here for the counter
        ' entry.
        scherm.VoegExtraTabToe("journaal_regelextra")
        KoppelAlle(scherm, "BG_OMSCHRIJVING", "BG", "JP_DAGBOEKCODE", "Dagboek", "JP_STUKNUMMER", "Stuk",
                   "JR_REKENINGNUMMER", "Rek", "JR_BOEKZIJDE", "Zijde", "JR_VALUTABEDRAG", "Bedrag", "JR_VALUTACODE", "Val",
                   "HULP_SOORT", "HS", "HULP_BOEKZIJDE", "HZ", "HULP_VALUTACODE", "HV", "HULP_VALUTABEDRAG", "HB",
                   "JR_REKENINGNUMMER1", "Tegen", "JR_BOEKZIJDE1", "TZ", "JR_VALUTABEDRAG1", "Bedrag", "JR_VALUTACODE1", "Val")

        ' Each row fills BG, so each row starts its own booking chain.
        Dim gangen = ExporteerXml(scherm).Root.Elements("BOEKINGSGANGEN").Single().Elements("BOEKINGSGANG").ToList()

        Assert.Equal({"Memoriaal", "Inkoop"}, gangen.Select(Function(g) CStr(g.Element("BG_OMSCHRIJVING"))))
        Dim post = gangen(0).Elements("JOURNAALPOSTEN").Single().Elements("JOURNAALPOST").Single()
        Assert.Equal({"MEM", "1"}, {CStr(post.Element("JP_DAGBOEKCODE")), CStr(post.Element("JP_STUKNUMMER"))})
        Dim regels = post.Elements("JOURNAALREGELS").Single().Elements("JOURNAALREGEL").ToList()
        ' The main-tab line comes first, then the extra-tab line from the same row.
        Assert.Equal({"8000", "1600"}, regels.Select(Function(r) CStr(r.Element("JR_REKENINGNUMMER"))))
        Assert.Equal({"D", "C"}, regels.Select(Function(r) CStr(r.Element("JR_BOEKZIJDE"))))
        ' Both lines show 100.5 because they read the same column.
        Assert.Equal({"100.5", "100.5"}, regels.Select(Function(r) CStr(r.Element("JR_VALUTABEDRAG"))))
        ' The helper fields are on the main tab, so the helper account goes under the main line
        ' only.
        Assert.Equal({"K"}, Waarden(regels(0), "HULPREKENING", "HULP_SOORT"))
        Assert.Equal({"5"}, Waarden(regels(0), "HULPREKENING", "HULP_VALUTABEDRAG"))
        ' The extra line gets no helper account of its own.
        Assert.Empty(regels(1).Elements("HULPREKENING"))
        ' The path descends four levels. Row 2's main and extra lines end up under a single post.
        Assert.Equal({"4000", "1700"}, Waarden(gangen(1), "JOURNAALPOSTEN/JOURNAALPOST/JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
    End Sub

    <Fact>
    Public Sub Journaal_extra_post_krijgt_de_volgende_extra_regel_en_die_de_extra_hulprekening()
        ' A single row. Zijde, Bedrag and Val each feed three places below.
        Dim scherm = Begin("Journaalposten", {"BG", "Dagboek", "Dagboek2", "Rek", "Rek2", "Zijde", "Bedrag", "Val", "HS"},
                           {"Memo", "MEM", "MEM2", "8000", "1600", "D", 10, "EUR", "K"})
        ' Each extra tab is added once, so all its fields get suffix 1.
        For Each sleutel In {"journaal_postextra", "journaal_regelextra", "journaal_hulprekeningextra"}
            scherm.VoegExtraTabToe(sleutel)
        Next
        KoppelAlle(scherm, "BG_OMSCHRIJVING", "BG", "JP_DAGBOEKCODE", "Dagboek", "JP_DAGBOEKCODE1", "Dagboek2",
                   "JR_REKENINGNUMMER", "Rek", "JR_BOEKZIJDE", "Zijde", "JR_VALUTABEDRAG", "Bedrag", "JR_VALUTACODE", "Val",
                   "JR_REKENINGNUMMER1", "Rek2", "JR_BOEKZIJDE1", "Zijde", "JR_VALUTABEDRAG1", "Bedrag", "JR_VALUTACODE1", "Val",
                   "HULP_SOORT1", "HS", "HULP_BOEKZIJDE1", "Zijde", "HULP_VALUTABEDRAG1", "Bedrag", "HULP_VALUTACODE1", "Val")

        Dim posten = ExporteerXml(scherm).Descendants("JOURNAALPOSTEN").Single().Elements("JOURNAALPOST").ToList()

        ' The extra post on the same row becomes a second post after the main one.
        Assert.Equal({"MEM", "MEM2"}, posten.Select(Function(p) CStr(p.Element("JP_DAGBOEKCODE"))))
        Assert.Equal({"8000"}, Waarden(posten(0), "JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
        ' Helper fields are mapped only on the extra tab, so the first post has no helper account.
        Assert.Empty(posten(0).Descendants("HULPREKENING"))
        Assert.Equal({"1600"}, Waarden(posten(1), "JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
        ' The extra line is placed under the extra post, and the extra helper account under that
        ' extra line.
        Assert.Equal({"K"}, Waarden(posten(1), "JOURNAALREGELS/JOURNAALREGEL/HULPREKENING", "HULP_SOORT"))
    End Sub


    ' Vóór de reparatie brak de export af (ForeignKeyConstraint): een post zonder boekingsgang, een extra regel zonder
    ' regelcontainer en een extra post zonder boekingsgang verwezen naar een container die nooit was toegevoegd.
    <Fact>
    Public Sub Journaal_post_en_extra_regel_zonder_container_krijgen_er_een_en_een_extra_post_komt_onder_de_vorige()
        ' Row 1 has no booking chain; it fills the main-tab post and the extra-tab line fields.
        ' Row 2 fills only the extra post's day book. The main-tab line fields stay unmapped.
        Dim scherm = Begin("Journaalposten", {"BG", "Dagboek", "Dagboek2", "Rek", "Zijde", "Bedrag", "Val"},
                           {Nothing, "MEM", Nothing, "1600", "C", 10, "EUR"},
                           {Nothing, Nothing, "MEM2", Nothing, Nothing, Nothing, Nothing})
        For Each sleutel In {"journaal_postextra", "journaal_regelextra"}
            scherm.VoegExtraTabToe(sleutel)
        Next
        KoppelAlle(scherm, "BG_OMSCHRIJVING", "BG", "JP_DAGBOEKCODE", "Dagboek", "JP_DAGBOEKCODE1", "Dagboek2",
                   "JR_REKENINGNUMMER1", "Rek", "JR_BOEKZIJDE1", "Zijde", "JR_VALUTABEDRAG1", "Bedrag", "JR_VALUTACODE1", "Val")

        ' Single checks that both posts share one container, even though no row named a booking
        ' chain.
        Dim posten = ExporteerXml(scherm).Descendants("JOURNAALPOSTEN").Single().Elements("JOURNAALPOST").ToList()

        ' MEM2 from row 2 comes after MEM, in the same container.
        Assert.Equal({"MEM", "MEM2"}, posten.Select(Function(p) CStr(p.Element("JP_DAGBOEKCODE"))))
        Assert.Equal({"1600"}, Waarden(posten(0), "JOURNAALREGELS/JOURNAALREGEL", "JR_REKENINGNUMMER"))
    End Sub
End Class
