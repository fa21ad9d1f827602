''' <summary>
''' Exercises the NAWDebiteuren export end to end through the main form. Each test builds a sheet
''' whose first row holds column headers, ties export fields to those headers with Koppel, and adds
''' extra tabs with VoegExtraTabToe where needed. It then inspects the XML that ExporteerXml
''' returns. Start and Debiteuren are the shared way in and out, so every test reads DEBITEUR
''' elements in sheet order. Fields ending in 1 belong to the extra tab added just before they are
''' mapped. The assertions pin how rows without a debtor number, empty cells and removal markers are
''' nested or dropped.
''' </summary>
Public Class DebiteurenTests

    ''' <summary>
    ''' Passes the sheet name NAWDebiteuren with the rows; the first array is the header row and
    ''' Nothing leaves a cell empty.
    ''' </summary>
    Private Shared Function Start(ByVal ParamArray rijen As Object()()) As MainForm
        Return Begin("NAWDebiteuren", rijen)
    End Function

    ''' <summary>
    ''' Returns the DEBITEUR children in export order so tests can index debtors by row; a missing
    ''' DEBITEUREN element makes the chained Elements call throw NullReferenceException.
    ''' </summary>
    Private Shared Function Debiteuren(ByVal xml As XDocument) As List(Of XElement)
        Return xml.Root.Element("DEBITEUREN").Elements("DEBITEUR").ToList()
    End Function

    <Fact>
    Public Sub NAWDebiteuren_export_nest_bankrekening_machtiging_en_extra_tab_onder_hun_debiteur()
        ' Debtor 101 is given as a number and 102 as text, and both must export as the same plain
        ' text; row 102 leaves the website and second account empty.
        Dim scherm = Start({"Nummer", "Zoek", "Site", "Rek", "Kenmerk", "Rek2"},
                           {101, "ALFA", "www.alfa.nl", "NL01BANK0001", "M-1", "NL02BANK0002"},
                           {"102", "BETA", Nothing, "NL03BANK0003", "M-2", Nothing})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "DEB_NAW_ZOEKCODE", "Zoek")
        Koppel(scherm, "DEB_NAW_WEBSITE", "Site")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Rek")
        Koppel(scherm, "BANK_MACHTIGINGKENMERK", "Kenmerk")
        ' Adds a second bank tab, so BANK_REKENINGNUMMER1 lands on it as the debtor's second
        ' account.
        scherm.VoegExtraTabToe("naw_bankextra")
        Koppel(scherm, "BANK_REKENINGNUMMER1", "Rek2")

        Dim deb = Debiteuren(ExporteerXml(scherm))

        Assert.Equal(2, deb.Count)
        Assert.Equal({"101", "ALFA", "www.alfa.nl"}, {deb(0).Element("NAW_NUMMER").Value, deb(0).Element("NAW_ZOEKCODE").Value, deb(0).Element("NAW_WEBSITE").Value})
        Assert.Equal("102", deb(1).Element("NAW_NUMMER").Value)
        ' An empty cell yields no element at all rather than an empty one.
        Assert.Null(deb(1).Element("NAW_WEBSITE"))
        Dim rek0 = deb(0).Element("NAW_BANKREKENINGEN").Elements("NAW_BANKREKENING").ToList()
        ' The base-tab account comes first and the extra-tab account second, inside one
        ' NAW_BANKREKENINGEN.
        Assert.Equal({"NL01BANK0001", "NL02BANK0002"}, rek0.Select(Function(r) r.Element("BANK_REKENINGNUMMER").Value))
        Assert.Equal("M-1", rek0(0).Element("BANK_INCASSOMACHTIGINGEN").Element("BANK_INCASSOMACHTIGING").Element("BANK_MACHTIGINGKENMERK").Value)
        ' Mandate M-1 belongs to the base account, so the extra account gets no mandate container.
        Assert.Null(rek0(1).Element("BANK_INCASSOMACHTIGINGEN"))
        ' Single also proves that row 102's blank Rek2 creates no empty account.
        Dim rek1 = deb(1).Element("NAW_BANKREKENINGEN").Elements("NAW_BANKREKENING").Single()
        Assert.Equal("NL03BANK0003", rek1.Element("BANK_REKENINGNUMMER").Value)
        Assert.Equal("M-2", rek1.Element("BANK_INCASSOMACHTIGINGEN").Element("BANK_INCASSOMACHTIGING").Element("BANK_MACHTIGINGKENMERK").Value)
    End Sub

    <Fact>
    Public Sub Machtiging_staat_alleen_onder_de_eigen_bankrekening_ook_op_extra_tabbladen()
        ' Row 201 fills a base account and mandate, 202 only a base account, and 203 only the
        ' extra account and extra mandate.
        Dim scherm = Start({"Nummer", "Rek", "Kenmerk", "RekX", "KenmerkX"},
                           {201, "NL-A", "M-A", Nothing, Nothing},
                           {202, "NL-B", Nothing, Nothing, Nothing},
                           {203, Nothing, Nothing, "NL-C", "M-C"})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Rek")
        Koppel(scherm, "BANK_MACHTIGINGKENMERK", "Kenmerk")
        scherm.VoegExtraTabToe("naw_bankextra")
        scherm.VoegExtraTabToe("incassomachtigingenextra")
        Koppel(scherm, "BANK_REKENINGNUMMER1", "RekX")
        Koppel(scherm, "BANK_MACHTIGINGKENMERK1", "KenmerkX")

        Dim xml = ExporteerXml(scherm)
        Dim deb = Debiteuren(xml)

        ' Elke machtiging hangt in BANK_INCASSOMACHTIGINGEN onder de bankrekening van zijn eigen regel.
        Dim machtigingen = xml.Descendants("BANK_INCASSOMACHTIGING").ToList()
        Assert.Equal(2, machtigingen.Count)
        ' m.Parent is the BANK_INCASSOMACHTIGINGEN container, so Parent.Parent must be the account
        ' itself.
        Assert.All(machtigingen, Sub(m) Assert.Equal("NAW_BANKREKENING", m.Parent.Parent.Name.LocalName))
        ' Mandate M-C of debtor 203 sits under its extra account NL-C, because row 203 has no base
        ' account.
        Assert.Equal({"NL-A", "NL-C"}, machtigingen.Select(Function(m) m.Parent.Parent.Element("BANK_REKENINGNUMMER").Value))
        Assert.Equal({"201", "203"}, machtigingen.Select(Function(m) m.Ancestors("DEBITEUR").Single().Element("NAW_NUMMER").Value))
        ' Debtor 202 has an account but no mandate, so no empty mandate container may appear.
        Assert.Empty(deb(1).Descendants("BANK_INCASSOMACHTIGINGEN"))
    End Sub

    <Fact>
    Public Sub Machtiging_op_extra_tabblad_hangt_onder_de_basisbank_als_de_extra_bank_leeg_is()
        ' The extra mandate M-3002 is filled while both the extra account Iban2 and the base
        ' mandate are empty.
        Dim scherm = Start({"Nummer", "Iban", "Iban2", "Mandaat", "Mandaat2"},
                           {301, "NL30BANK0003", Nothing, Nothing, "M-3002"})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "BANK_REKENINGNUMMER", "Iban")
        Koppel(scherm, "BANK_MACHTIGINGKENMERK", "Mandaat")
        scherm.VoegExtraTabToe("naw_bankextra")
        scherm.VoegExtraTabToe("incassomachtigingenextra")
        Koppel(scherm, "BANK_REKENINGNUMMER1", "Iban2")
        Koppel(scherm, "BANK_MACHTIGINGKENMERK1", "Mandaat2")

        ' Single proves the empty extra account creates no second NAW_BANKREKENING, so the extra
        ' mandate must fall back to NL30BANK0003.
        Dim rek = Debiteuren(ExporteerXml(scherm)).Single().Element("NAW_BANKREKENINGEN").Elements("NAW_BANKREKENING").Single()

        Assert.Equal("NL30BANK0003", rek.Element("BANK_REKENINGNUMMER").Value)
        Assert.Equal("M-3002", rek.Element("BANK_INCASSOMACHTIGINGEN").Element("BANK_INCASSOMACHTIGING").Element("BANK_MACHTIGINGKENMERK").Value)
    End Sub

    <Fact>
    Public Sub Verwijdermarkeringen_zetten_action_delete_alleen_bij_1_en_alleen_met_gegevens()
        ' The Verw cell is 1 with data for 301, 0 for 302, 1 with only an extra-tab web shop for
        ' 303, and 1 with no data at all for 304.
        Dim scherm = Start({"Nummer", "Web", "Verw", "Web2", "Sel", "Cp", "CpSel"},
                           {301, "SHOP-A", "1", Nothing, "S1", 31, "A"},
                           {302, "SHOP-B", "0", Nothing, "S2", 32, "B"},
                           {303, Nothing, "1", "SHOP-C", Nothing, Nothing, Nothing},
                           {304, Nothing, "1", Nothing, Nothing, Nothing, Nothing})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "NAW_WEBWINKEL_ID", "Web")
        ' The same Verw header is also bound to the selection and contact-selection markers below,
        ' so one cell drives all three.
        Koppel(scherm, "VERWIJDERNAWWEBWINKEL", "Verw")
        Koppel(scherm, "NAW_SELECTIECODE", "Sel")
        Koppel(scherm, "VERWIJDERSELECTIECODE", "Verw")
        Koppel(scherm, "CP_NUMMER", "Cp")
        Koppel(scherm, "CP_SELECTIECODE", "CpSel")
        Koppel(scherm, "VERWIJDERCPSELECTIECODE", "Verw")
        scherm.VoegExtraTabToe("naw_webwinkelextra")
        Koppel(scherm, "NAW_WEBWINKEL_ID1", "Web2")

        Dim xml = ExporteerXml(scherm)
        Dim deb = Debiteuren(xml)

        ' Een webwinkel van een extra tabblad leest de markering ook.
        Dim winkels = deb.Select(Function(d) d.Element("NAW_WEBWINKELS")).ToList()
        ' ?.Value turns a missing action attribute into Nothing, so 302 is expected without an
        ' attribute.
        Assert.Equal({"delete", Nothing, "delete"}, winkels.Take(3).Select(Function(w) w.Attribute("action")?.Value))
        Assert.Equal({"SHOP-A", "SHOP-B", "SHOP-C"}, winkels.Take(3).Select(Function(w) w.Element("NAW_WEBWINKEL").Element("NAW_WEBWINKEL_ID").Value))
        ' Only the first two debtors have selections; 303's Sel cell is empty.
        Assert.Equal({"delete", Nothing}, deb.Take(2).Select(Function(d) d.Element("NAW_SELECTIES").Attribute("action")?.Value))
        ' CP_SELECTIES is nested inside the contact person, hence Descendants with Single.
        Assert.Equal({"delete", Nothing}, deb.Take(2).Select(Function(d) d.Descendants("CP_SELECTIES").Single().Attribute("action")?.Value))
        ' De markering alleen is geen webwinkel of selectie, en ze wordt nergens als veld geschreven.
        Assert.Null(winkels(3))
        Assert.Null(deb(3).Element("NAW_SELECTIES"))
        Assert.Empty(xml.Descendants().Where(Function(e) e.Name.LocalName.StartsWith("VERWIJDER")))
    End Sub

    <Fact>
    Public Sub Extra_kind_tabblad_na_een_extra_ouder_opent_een_container_onder_die_ouder()
        ' Het basistabblad van elk kind is leeg; de extra ouder (contact, verzendadres, machtiging,
        ' documentinstelling) krijgt precies één container met het kind, zonder lege tweede container.
        Dim scherm = Start({"Nummer", "Cp", "Cp2", "Functie", "CpSel", "CP_VRIJERUBRIEK1_Kleur", "Rek", "M", "M2", "Gebruikt", "Adr", "Adr2", "ADR_VRIJERUBRIEK1_Dag", "Doc", "Doc2", "Regel"},
                           {1, 11, 12, 4, "B", "blauw", "NL1", "M-1", "M-2", "2024-03-04", 7, 8, "di", "FAC", "OFF", "R2"})
        ' Each entry is FIELD=Header, and splitting on = gives the field at index 0 and the header
        ' at index 1.
        For Each veld In {"DEB_NAW_NUMMER=Nummer", "CP_NUMMER=Cp", "BANK_REKENINGNUMMER=Rek", "BANK_MACHTIGINGKENMERK=M", "VERZ_ADR_NUMMER=Adr", "DOC_DOCUMENTSOORT=Doc"}
            Koppel(scherm, veld.Split("="c)(0), veld.Split("="c)(1))
        Next
        ' Each entry is tab:FIELD=Header; for naw_cpextra:CP_NUMMER1=Cp2 the tab is naw_cpextra,
        ' the field CP_NUMMER1 and the header Cp2, and each tab is added right before its field is
        ' mapped.
        For Each extra In {"naw_cpextra:CP_NUMMER1=Cp2", "naw_cpfunctieextra:CP_FUNCTIENUMMER1=Functie", "naw_cpselectieextra:CP_SELECTIECODE1=CpSel",
                           "naw_cpvrextra:CP_VRIJERUBRIEK1=CP_VRIJERUBRIEK1_Kleur", "incassomachtigingenextra:BANK_MACHTIGINGKENMERK1=M2",
                           "incassomachtiginggebruiktextra:BANK_DATUMGEBRUIKT1=Gebruikt", "naw_verzendadrextra:VERZ_ADR_NUMMER1=Adr2",
                           "naw_verzvrextra:ADR_VRIJERUBRIEK1=ADR_VRIJERUBRIEK1_Dag", "naw_documentextra:DOC_DOCUMENTSOORT1=Doc2", "naw_documentregelsextra:DOC_REGELSOORT1=Regel"}
            scherm.VoegExtraTabToe(extra.Split(":"c)(0))
            ' Splitting the whole entry on = still yields the header at index 1, because the tab
            ' part contains no =.
            Koppel(scherm, extra.Split(":"c)(1).Split("="c)(0), extra.Split("="c)(1))
        Next

        Dim xml = ExporteerXml(scherm)

        ' IsEmpty is true for an element with no content, so this rejects any empty container left
        ' behind.
        Assert.Empty(xml.Descendants().Where(Function(e) e.IsEmpty))
        ' Each path is the parent element, its key field, the key value, and then the child
        ' containers expected in order; the address key is ADR_NUMMER although the mapped field is
        ' VERZ_ADR_NUMMER.
        Dim ouders = {"NAW_CONTACTPERSOON/CP_NUMMER/12/CP_FUNCTIES/CP_SELECTIES/CP_VRIJERUBRIEKEN", "NAW_VERZENDADRES/ADR_NUMMER/8/ADR_VRIJERUBRIEKEN",
                      "BANK_INCASSOMACHTIGING/BANK_MACHTIGINGKENMERK/M-2/INCASSOMACHTIGINGEN_GEBRUIKT", "NAW_DOCUMENT_INSTELLING/DOC_DOCUMENTSOORT/OFF/DOC_REGELS"}
        For Each o In ouders.Select(Function(r) r.Split("/"c))
            ' Single picks the one parent whose key equals the extra-tab value, for example the
            ' contact with CP_NUMMER 12, and fails if that parent appears twice.
            Dim ouder = xml.Descendants(o(0)).Single(Function(e) e.Element(o(1)).Value = o(2))
            ' Only children that have children of their own count, so contact 12 must show exactly
            ' CP_FUNCTIES, CP_SELECTIES and CP_VRIJERUBRIEKEN, and a second container would break
            ' the sequence.
            Assert.Equal(o.Skip(3), ouder.Elements().Where(Function(e) e.HasElements).Select(Function(e) e.Name.LocalName))
        Next
    End Sub

    <Fact>
    Public Sub Vrije_rubrieken_naam_uit_kolomkop_opmaak_uit_het_vinkje_van_het_eigen_tabblad()
        ' Headers start with the field prefix, and the rest (Bedrag, Start, Tijd) becomes the free
        ' field's name.
        Dim scherm = Start({"Nummer", "NAW_VRIJERUBRIEK_Bedrag", "NAW_VRIJERUBRIEK1_Start", "Cp", "CP_VRIJERUBRIEK_Tijd"},
                           {1, "12,5", "2024-03-04", 11, "14:05:59"})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "NAW_VRIJERUBRIEK", "NAW_VRIJERUBRIEK_Bedrag")
        ' Each Vink ticks a format box for its own tab: number for the debtor field, time for the
        ' contact field, and the suffixed DATUM1 for the extra tab.
        Vink(scherm, "NAW_CHCK_VRIJERUBRIEK_GETAL")
        Koppel(scherm, "CP_NUMMER", "Cp")
        Koppel(scherm, "CP_VRIJERUBRIEK", "CP_VRIJERUBRIEK_Tijd")
        Vink(scherm, "CP_CHCK_VRIJERUBRIEK_TIJD")
        scherm.VoegExtraTabToe("naw_vrextra")
        Koppel(scherm, "NAW_VRIJERUBRIEK1", "NAW_VRIJERUBRIEK1_Start")
        Vink(scherm, "NAW_CHCK_VRIJERUBRIEK_DATUM1")

        Dim deb = Debiteuren(ExporteerXml(scherm)).Single()

        ' Joins the first and last child of a free-field element, which the assertions read as
        ' name and value.
        Dim paar = Function(r As XElement) r.Elements().First().Value & "=" & r.Elements().Last().Value
        ' With the number box ticked, 12,5 comes out as 12.5; the extra-tab date stays 2024-03-04.
        Assert.Equal({"Bedrag=12.5", "Start=2024-03-04"}, deb.Element("NAW_VRIJERUBRIEKEN").Elements("NAW_VRIJERUBRIEK").Select(paar))
        ' The time format cuts 14:05:59 down to 14:05.
        Assert.Equal("Tijd=14:05", paar(deb.Descendants("CP_VRIJERUBRIEK").Single()))
    End Sub

    <Fact>
    Public Sub Geen_datum_in_de_vrije_rubriek_DATUM_geeft_de_foutmelding_en_Ja_gaat_door()
        ' Row 1 holds text that cannot be read as a date while DATUM is ticked; row 2 holds a
        ' valid date.
        Dim scherm = Start({"Nummer", "NAW_VRIJERUBRIEK_Datum"}, {1, "binnenkort"}, {2, "2024-03-04"})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "NAW_VRIJERUBRIEK", "NAW_VRIJERUBRIEK_Datum")
        Vink(scherm, "NAW_CHCK_VRIJERUBRIEK_DATUM")

        ' Every window shown during the export is answered Yes, and vensters records its title.
        Using vensters = BeantwoordVensters(Sub(venster) venster.DialogResult = DialogResult.Yes)
            Dim deb = Debiteuren(ExporteerXml(scherm))
            ' Exactly one error dialog appears, for row 1 alone.
            Assert.Equal({"Fout bij converteren"}, vensters.Titels)
            ' Answering Yes keeps both debtors in the output.
            Assert.Equal({"1", "2"}, deb.Select(Function(d) d.Element("NAW_NUMMER").Value))
            ' Row 1's unconvertible value is left out, so only row 2's date is written.
            Assert.Equal({"2024-03-04"}, deb.Descendants("NAW_VRIJERUBRIEK_WAARDE").Select(Function(w) w.Value))
        End Using
    End Sub

    ' Een rij zonder debiteur met alleen gegevens op extra tabbladen hoort bij de vorige debiteur: een
    ' extra functie zonder contact op de rij komt bij de vorige functies, een extra contact bij de vorige contacten.
    <Fact>
    Public Sub Rij_zonder_debiteur_met_alleen_extra_tabbladen_hangt_onder_de_vorige_debiteur()
        ' Row 2 fills only the extra function 4 and row 3 only the extra contact 12; neither row
        ' has a debtor number.
        Dim scherm = Start({"Nummer", "Cp", "Functie", "Cp2", "Functie2"},
                           {1, 11, 3, Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, 4}, {Nothing, Nothing, Nothing, 12, Nothing})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "CP_NUMMER", "Cp")
        Koppel(scherm, "CP_FUNCTIENUMMER", "Functie")
        scherm.VoegExtraTabToe("naw_cpextra")
        scherm.VoegExtraTabToe("naw_cpfunctieextra")
        Koppel(scherm, "CP_NUMMER1", "Cp2")
        Koppel(scherm, "CP_FUNCTIENUMMER1", "Functie2")

        Dim contacten = Debiteuren(ExporteerXml(scherm)).Single().Element("NAW_CONTACTPERSONEN").Elements("NAW_CONTACTPERSOON").ToList()

        ' Contact 12 from row 3 joins debtor 1's contacts after contact 11.
        Assert.Equal({"11", "12"}, contacten.Select(Function(c) c.Element("CP_NUMMER").Value))
        ' Function 4 has no contact on its row, so it joins function 3 under contact 11.
        Assert.Equal({"3", "4"}, contacten(0).Descendants("CP_FUNCTIENUMMER").Select(Function(f) f.Value))
    End Sub

    ' Een rij zonder debiteur hoort bij de laatst toegevoegde debiteur: webwinkel, selectie, extra contact en adressen
    ' komen onder die debiteur, die zo nodig zijn eigen container krijgt.
    <Fact>
    Public Sub Rij_zonder_debiteur_krijgt_de_container_van_de_laatste_debiteur()
        ' Rows 1 and 3 start debtors 1 and 2. Row 2 adds web shop W1 and street Kade 1 to debtor
        ' 1, and row 4 adds S2, W2, contact 21 and Ede to debtor 2.
        Dim scherm = Start({"Nummer", "Web", "Sel", "Web2", "Cp2", "Straat", "Plaats"},
                           {1, Nothing, "S1", Nothing, Nothing, Nothing, Nothing}, {Nothing, "W1", Nothing, Nothing, Nothing, "Kade 1", Nothing},
                           {2, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing}, {Nothing, Nothing, "S2", "W2", 21, Nothing, "Ede"})
        Koppel(scherm, "DEB_NAW_NUMMER", "Nummer")
        Koppel(scherm, "VEST_ADR_STRAAT", "Straat")
        Koppel(scherm, "CORR_ADR_WOONPLAATS", "Plaats")
        Koppel(scherm, "NAW_WEBWINKEL_ID", "Web")
        Koppel(scherm, "NAW_SELECTIECODE", "Sel")
        scherm.VoegExtraTabToe("naw_webwinkelextra")
        scherm.VoegExtraTabToe("naw_cpextra")
        Koppel(scherm, "NAW_WEBWINKEL_ID1", "Web2")
        Koppel(scherm, "CP_NUMMER1", "Cp2")

        Dim deb = Debiteuren(ExporteerXml(scherm))

        Assert.Equal({"1", "2"}, deb.Select(Function(d) d.Element("NAW_NUMMER").Value))
        Assert.Equal({"W1", "W2"}, deb.Select(Function(d) d.Element("NAW_WEBWINKELS").Element("NAW_WEBWINKEL").Element("NAW_WEBWINKEL_ID").Value))
        Assert.Equal({"S1", "S2"}, deb.Select(Function(d) d.Element("NAW_SELECTIES").Element("NAW_SELECTIE").Element("NAW_SELECTIECODE").Value))
        ' Contact 21 appears under debtor 2 alone, and debtor 1 gets no contacts container.
        Assert.Equal({"21"}, deb(1).Descendants("CP_NUMMER").Select(Function(c) c.Value))
        Assert.Empty(deb(0).Descendants("NAW_CONTACTPERSONEN"))
        ' VEST_ADR_STRAAT is written as ADR_STRAAT inside NAW_VESTIGINGADRES, and
        ' CORR_ADR_WOONPLAATS likewise inside NAW_CORRESPONDENTIEADRES.
        Assert.Equal("Kade 1", deb(0).Element("NAW_VESTIGINGADRES").Element("ADR_STRAAT").Value)
        Assert.Equal("Ede", deb(1).Element("NAW_CORRESPONDENTIEADRES").Element("ADR_WOONPLAATS").Value)
    End Sub

End Class
