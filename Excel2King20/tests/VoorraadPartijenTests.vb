''' <summary>Voorraadcorrecties en Partijen: van blad via de tabbladen naar de geneste XML.</summary>
Public Class VoorraadPartijenTests

    ''' <summary>
    ''' Uses .Value, so any element without the field throws instead of yielding Nothing, and the
    ''' test fails on the spot.
    ''' </summary>
    Private Shared Function Waarden(ByVal elementen As IEnumerable(Of XElement), ByVal veld As String) As String()
        Return elementen.Select(Function(e) e.Element(veld).Value).ToArray()
    End Function

    <Fact>
    Public Sub Voorraadcorrecties_export_nest_kop_regels_en_serienummers()
        ' The second row leaves the serial number and both extra-tab columns empty.
        Dim scherm = Begin("Voorraadcorrecties", {"Soort", "Omschrijving", "Artikel", "Aantal", "Serie", "Artikel2", "Aantal2"},
                           {1, "Telling", "A1", 5, "S1", "A2", 2}, {2, "Breuk", "A3", -1, Nothing, Nothing, Nothing})
        Koppel(scherm, "VCK_CORRECTIESOORT", "Soort")
        Koppel(scherm, "VCK_OMSCHRIJVING", "Omschrijving")
        Koppel(scherm, "VCR_ARTIKEL", "Artikel")
        Koppel(scherm, "VCR_AANTAL", "Aantal")
        Koppel(scherm, "VCS_SERIENUMMER", "Serie")
        ' The suffix-1 line fields exist only after this call, so they are mapped after it.
        scherm.VoegExtraTabToe("vrdcorrectieregelextra")
        Koppel(scherm, "VCR_ARTIKEL1", "Artikel2")
        Koppel(scherm, "VCR_AANTAL1", "Aantal2")

        Dim correcties = ExporteerXml(scherm).Root.Element("VOORRAADCORRECTIES").Elements("VOORRAADCORRECTIE").ToList()

        ' One correction per row, since both rows fill the head.
        Assert.Equal(2, correcties.Count)
        Dim kop = correcties(0).Element("VOORRAADCORRECTIE_KOP")
        Assert.Equal("1", kop.Element("VCK_CORRECTIESOORT").Value)
        Assert.Equal("Telling", kop.Element("VCK_OMSCHRIJVING").Value)
        ' VCK_NUMMER is not mapped, so it is left out rather than written empty.
        Assert.Null(kop.Element("VCK_NUMMER"))
        ' The main-tab line and the extra-tab line of row 1 share one container, main line first.
        Dim regels = correcties(0).Element("VOORRAADCORRECTIE_REGELS").Elements("VOORRAADCORRECTIEREGEL").ToList()
        Assert.Equal({"A1", "A2"}, Waarden(regels, "VCR_ARTIKEL"))
        Assert.Equal({"5", "2"}, Waarden(regels, "VCR_AANTAL"))
        ' The serial number is nested under the main-tab line from the same row.
        Assert.Equal("S1", regels(0).Element("VOORRAADCORRECTIESERIENUMMERS").Element("VOORRAADCORRECTIESERIENUMMER").Element("VCS_SERIENUMMER").Value)
        ' The extra-tab line gets no serial container.
        Assert.Null(regels(1).Element("VOORRAADCORRECTIESERIENUMMERS"))
        Assert.Equal("Breuk", correcties(1).Element("VOORRAADCORRECTIE_KOP").Element("VCK_OMSCHRIJVING").Value)
        ' The negative amount keeps its sign.
        Assert.Equal({"-1"}, Waarden(correcties(1).Descendants("VOORRAADCORRECTIEREGEL"), "VCR_AANTAL"))
    End Sub

    ' Ongekoppelde velden staan op elk tabblad (PARTIJ_OMSCHRIJVING, ...): ze worden overgeslagen.
    <Fact>
    Public Sub Partijen_export_nest_artikel_partij_en_factuurtekst_en_slaat_ongekoppelde_velden_over()
        ' The second row leaves the text and the extra lot empty.
        Dim scherm = Begin("Partijen", {"Artikel", "Partij", "Prijs", "Tekst", "Partij2", "Prijs2"},
                           {"ART1", "P1", 10.5, "Eerste tekst", "P2", 11}, {"ART2", "P3", 12, Nothing, Nothing, Nothing})
        Koppel(scherm, "PARTIJ_ART_NUMMER", "Artikel")
        Koppel(scherm, "PARTIJ_NUMMER", "Partij")
        Koppel(scherm, "PARTIJ_VERKOOPPRIJS_INCLBTW", "Prijs")
        Koppel(scherm, "PARTIJ_TEKST", "Tekst")
        scherm.VoegExtraTabToe("par_partijextra")
        Koppel(scherm, "PARTIJ_NUMMER1", "Partij2")
        Koppel(scherm, "PARTIJ_VERKOOPPRIJS_INCLBTW1", "Prijs2")

        Dim artikelen = ExporteerXml(scherm).Root.Element("ARTIKELEN").Elements("ARTIKEL").ToList()

        ' The article number is read from ART_NUMMER on the article, although the mapped field is
        ' PARTIJ_ART_NUMMER.
        Assert.Equal({"ART1", "ART2"}, Waarden(artikelen, "ART_NUMMER"))
        Dim partijen = artikelen(0).Element("PARTIJEN").Elements("PARTIJ").ToList()
        Assert.Equal({"P1", "P2"}, Waarden(partijen, "PARTIJ_NUMMER"))
        ' 10.5 and 11 are written with a point and without trailing decimals.
        Assert.Equal({"10.5", "11"}, Waarden(partijen, "PARTIJ_VERKOOPPRIJS_INCLBTW"))
        ' PARTIJ_OMSCHRIJVING also appears on the extra tab but is never mapped, so it is absent
        ' from both lots.
        Assert.Null(partijen(0).Element("PARTIJ_OMSCHRIJVING"))
        Assert.Equal("Eerste tekst", partijen(0).Element("PARTIJ_FACTUURTEKSTEN").Element("PARTIJ_FACTUURTEKST").Element("PARTIJ_TEKST").Value)
        ' The invoice text attaches only to the lot from the main tab.
        Assert.Null(partijen(1).Element("PARTIJ_FACTUURTEKSTEN"))
        ' ART2 holds only its own lot P3.
        Assert.Equal({"P3"}, Waarden(artikelen(1).Descendants("PARTIJ"), "PARTIJ_NUMMER"))
    End Sub

    ' Een rij zonder kop maakt geen correctie: haar regel komt onder de laatste gevulde kop. Een kop
    ' zonder regel krijgt geen REGELS.
    <Fact>
    Public Sub Voorraadcorrecties_regels_komen_alleen_onder_een_gevulde_kop()
        ' Row 2 has a line but no kind; row 3 has a kind but no line.
        Dim scherm = Begin("Voorraadcorrecties", {"Soort", "Artikel", "Aantal"}, {1, "A1", 1}, {Nothing, "A2", 2}, {2, Nothing, Nothing})
        Koppel(scherm, "VCK_CORRECTIESOORT", "Soort")
        Koppel(scherm, "VCR_ARTIKEL", "Artikel")
        Koppel(scherm, "VCR_AANTAL", "Aantal")

        Dim correcties = ExporteerXml(scherm).Root.Element("VOORRAADCORRECTIES").Elements("VOORRAADCORRECTIE").ToList()

        ' Row 2 created no correction, so only the two filled heads remain.
        Assert.Equal({"1", "2"}, correcties.Select(Function(c) c.Element("VOORRAADCORRECTIE_KOP").Element("VCK_CORRECTIESOORT").Value))
        ' A2 from the headless row is added under the first correction.
        Assert.Equal({"A1", "A2"}, Waarden(correcties(0).Descendants("VOORRAADCORRECTIEREGEL"), "VCR_ARTIKEL"))
        ' A head without any line gets no lines container at all.
        Assert.Null(correcties(1).Element("VOORRAADCORRECTIE_REGELS"))
    End Sub

    ' Rij 2 heeft alleen teksten (ook op een extra tabblad): die komen bij de laatste partij met teksten.
    ' Rij 3 heeft geen artikel: haar partij komt onder het vorige artikel.
    <Fact>
    Public Sub Partijen_rijen_zonder_artikel_vullen_het_vorige_artikel_aan()
        Dim scherm = Begin("Partijen", {"Artikel", "Partij", "Prijs", "Tekst", "Tekst2"},
                           {"ART1", "P1", 10, "T1", Nothing}, {Nothing, Nothing, Nothing, "T2", "T3"}, {Nothing, "P2", 11, Nothing, Nothing})
        Koppel(scherm, "PARTIJ_ART_NUMMER", "Artikel")
        Koppel(scherm, "PARTIJ_NUMMER", "Partij")
        Koppel(scherm, "PARTIJ_VERKOOPPRIJS_INCLBTW", "Prijs")
        Koppel(scherm, "PARTIJ_TEKST", "Tekst")
        scherm.VoegExtraTabToe("par_factuurtekstextra")
        Koppel(scherm, "PARTIJ_TEKST1", "Tekst2")

        Dim artikel = ExporteerXml(scherm).Root.Element("ARTIKELEN").Elements("ARTIKEL").Single()

        Dim partijen = artikel.Element("PARTIJEN").Elements("PARTIJ").ToList()
        Assert.Equal({"P1", "P2"}, Waarden(partijen, "PARTIJ_NUMMER"))
        Assert.Equal({"T1", "T2", "T3"}, Waarden(partijen(0).Descendants("PARTIJ_FACTUURTEKST"), "PARTIJ_TEKST"))
    End Sub

    ' Is het hoofdtabblad leeg, dan voegt het eerste gevulde extra tabblad de container toe, en maar één keer.
    <Fact>
    Public Sub Extra_tabbladen_bij_een_leeg_hoofdtabblad_voegen_de_container_een_keer_toe()
        ' Only the kind is mapped on the main tab; the lines and the serial come from extra tabs
        ' only.
        Dim vrd = Begin("Voorraadcorrecties", {"Soort", "Artikel", "Aantal", "Serie"}, {1, "A1", 1, "S1"})
        Koppel(vrd, "VCK_CORRECTIESOORT", "Soort")
        vrd.VoegExtraTabToe("vrdcorrectieregelextra")
        vrd.VoegExtraTabToe("vrdcorrectieregelextra")
        vrd.VoegExtraTabToe("vrdserienummerextra")
        For Each n In {"1", "2"}
            Koppel(vrd, "VCR_ARTIKEL" & n, "Artikel")
            Koppel(vrd, "VCR_AANTAL" & n, "Aantal")
        Next
        Koppel(vrd, "VCS_SERIENUMMER1", "Serie")

        ' Single checks that two extra line tabs added the container once.
        Dim regels = ExporteerXml(vrd).Root.Descendants("VOORRAADCORRECTIE_REGELS").Single().Elements("VOORRAADCORRECTIEREGEL").ToList()

        Assert.Equal(2, regels.Count)
        Assert.Null(regels(0).Element("VOORRAADCORRECTIESERIENUMMERS"))
        Assert.Equal({"S1"}, Waarden(regels(1).Descendants("VOORRAADCORRECTIESERIENUMMER"), "VCS_SERIENUMMER"))

        ' Same case for lots, with only the article mapped on the main tab.
        Dim par = Begin("Partijen", {"Artikel", "Partij", "Prijs", "Tekst"}, {"ART1", "P1", 10, "T1"})
        Koppel(par, "PARTIJ_ART_NUMMER", "Artikel")
        par.VoegExtraTabToe("par_partijextra")
        par.VoegExtraTabToe("par_partijextra")
        par.VoegExtraTabToe("par_factuurtekstextra")
        For Each n In {"1", "2"}
            Koppel(par, "PARTIJ_NUMMER" & n, "Partij")
            Koppel(par, "PARTIJ_VERKOOPPRIJS_INCLBTW" & n, "Prijs")
        Next
        Koppel(par, "PARTIJ_TEKST1", "Tekst")

        ' Single checks that there is one lots container for both extra lots.
        Dim partijen = ExporteerXml(par).Root.Descendants("PARTIJEN").Single().Elements("PARTIJ").ToList()

        Assert.Equal(2, partijen.Count)
        Assert.Null(partijen(0).Element("PARTIJ_FACTUURTEKSTEN"))
        ' The extra text tab attaches to the last lot, the one with suffix 2.
        Assert.Equal({"T1"}, Waarden(partijen(1).Descendants("PARTIJ_FACTUURTEKST"), "PARTIJ_TEKST"))
    End Sub

    ' Een rij zonder kop (of artikel) met alleen extra tabbladen vult de vorige aan: een extra serienummer
    ' zonder regel op de rij komt bij de vorige regel, een extra regel onder de vorige kop; zo ook bij partijen.
    <Fact>
    Public Sub Rijen_met_alleen_extra_tabbladen_vullen_de_vorige_kop_aan()
        ' Row 2 fills only the extra serial; row 3 fills only the extra-tab line.
        Dim vrd = Begin("Voorraadcorrecties", {"Soort", "Artikel", "Aantal", "Serie", "Artikel2", "Aantal2", "Serie2"},
                        {1, "A1", 1, "S1", Nothing, Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "S2"}, {Nothing, Nothing, Nothing, Nothing, "A2", 2, Nothing})
        ' Each entry is "field=column", split at the equals sign.
        For Each veld In {"VCK_CORRECTIESOORT=Soort", "VCR_ARTIKEL=Artikel", "VCR_AANTAL=Aantal", "VCS_SERIENUMMER=Serie"}
            Koppel(vrd, veld.Split("="c)(0), veld.Split("="c)(1))
        Next
        vrd.VoegExtraTabToe("vrdcorrectieregelextra")
        vrd.VoegExtraTabToe("vrdserienummerextra")
        For Each veld In {"VCR_ARTIKEL1=Artikel2", "VCR_AANTAL1=Aantal2", "VCS_SERIENUMMER1=Serie2"}
            Koppel(vrd, veld.Split("="c)(0), veld.Split("="c)(1))
        Next

        ' Single checks that rows 2 and 3 did not create another correction.
        Dim regels = ExporteerXml(vrd).Root.Descendants("VOORRAADCORRECTIE").Single().Descendants("VOORRAADCORRECTIEREGEL").ToList()

        ' A2 from row 3 joins the previous head as a second line.
        Assert.Equal({"A1", "A2"}, Waarden(regels, "VCR_ARTIKEL"))
        ' S2 goes to A1, the last line existing when row 2 is read, because row 2 has no line of
        ' its own.
        Assert.Equal({"S1", "S2"}, Waarden(regels(0).Descendants("VOORRAADCORRECTIESERIENUMMER"), "VCS_SERIENUMMER"))

        Dim par = Begin("Partijen", {"Artikel", "Partij", "Prijs", "Tekst", "Partij2", "Prijs2", "Tekst2"},
                        {"ART1", "P1", 10, "T1", Nothing, Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "T2"}, {Nothing, Nothing, Nothing, Nothing, "P2", 11, Nothing})
        For Each veld In {"PARTIJ_ART_NUMMER=Artikel", "PARTIJ_NUMMER=Partij", "PARTIJ_VERKOOPPRIJS_INCLBTW=Prijs", "PARTIJ_TEKST=Tekst"}
            Koppel(par, veld.Split("="c)(0), veld.Split("="c)(1))
        Next
        par.VoegExtraTabToe("par_partijextra")
        par.VoegExtraTabToe("par_factuurtekstextra")
        For Each veld In {"PARTIJ_NUMMER1=Partij2", "PARTIJ_VERKOOPPRIJS_INCLBTW1=Prijs2", "PARTIJ_TEKST1=Tekst2"}
            Koppel(par, veld.Split("="c)(0), veld.Split("="c)(1))
        Next

        Dim partijen = ExporteerXml(par).Root.Element("ARTIKELEN").Elements("ARTIKEL").Single().Element("PARTIJEN").Elements("PARTIJ").ToList()

        ' P2 from row 3 joins ART1 as a second lot.
        Assert.Equal({"P1", "P2"}, Waarden(partijen, "PARTIJ_NUMMER"))
        ' T2 goes to P1, the last lot existing when row 2 is read.
        Assert.Equal({"T1", "T2"}, Waarden(partijen(0).Descendants("PARTIJ_FACTUURTEKST"), "PARTIJ_TEKST"))
    End Sub

End Class
