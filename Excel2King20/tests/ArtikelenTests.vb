''' <summary>
''' Checks that the Artikelen export turns each row with data into one ARTIKEL element and nests its
''' EAN codes, free fields and webshops beneath it. Start opens a form for the Artikelen type on the
''' given header and data rows and links the two columns every test uses. Artikelen runs the export
''' and returns the ARTIKEL elements in row order. Each test then links more fields, on an extra tab
''' where VoegExtraTabToe was called first, and asserts on the XML.
''' </summary>
Public Class ArtikelenTests

    ''' <summary>
    ''' The first array in rijen is the header row and the rest are data rows; ART_NUMMER and
    ''' ART_STAFFELTABEL are linked before the test links anything else.
    ''' </summary>
    Private Shared Function Start(ByVal ParamArray rijen As Object()()) As MainForm
        Dim scherm = Begin("Artikelen", rijen)
        Koppel(scherm, "ART_NUMMER", "Nummer")
        Koppel(scherm, "ART_STAFFELTABEL", "Staffel")
        Return scherm
    End Function

    Private Shared Function Artikelen(ByVal scherm As MainForm) As List(Of XElement)
        Return ExporteerXml(scherm).Root.Element("ARTIKELEN").Elements("ARTIKEL").ToList()
    End Function

    <Fact>
    Public Sub Artikelen_export_nest_eancodes_en_vrije_rubriek_onder_het_artikel()
        Dim scherm = Start({"Nummer", "Staffel", "EAN", "EAN2", "ART_VRIJERUBRIEK_Leverdatum"},
                           {"A1", "ST", "8712345678906", "8712345678913", "2024-03-15 10:30"},
                           {"A2", "ST", "8712345678920", "8712345678937", "2024-04-01"})
        Koppel(scherm, "ART_EANCODE_EANCODE", "EAN")
        ' After the extra tab is added, its copy of the EAN field carries suffix 1, and both
        ' columns of one row end up as two ART_EANCODE entries in one ART_EANCODES.
        scherm.VoegExtraTabToe("art_eanextra")
        Koppel(scherm, "ART_EANCODE_EANCODE1", "EAN2")
        Koppel(scherm, "ART_VRIJERUBRIEK", "ART_VRIJERUBRIEK_Leverdatum")
        ' With the DATUM box checked, a value that includes a time is written as the date alone.
        Vink(scherm, "ART_CHCK_VRIJERUBRIEK_DATUM")

        Dim artikel = Artikelen(scherm)

        Assert.Equal({"A1", "A2"}, artikel.Select(Function(a) a.Element("ART_NUMMER").Value))
        Assert.Equal("ST", artikel(0).Element("ART_STAFFELTABEL").Value)
        Assert.Equal({"8712345678906", "8712345678913"}, artikel(0).Element("ART_EANCODES").Elements("ART_EANCODE").Select(Function(e) e.Element("ART_EANCODE_EANCODE").Value))
        Assert.Equal({"8712345678920", "8712345678937"}, artikel(1).Element("ART_EANCODES").Elements("ART_EANCODE").Select(Function(e) e.Element("ART_EANCODE_EANCODE").Value))
        Dim rubrieken = artikel.Select(Function(a) a.Element("ART_VRIJERUBRIEKEN").Elements("ART_VRIJERUBRIEK").Single()).ToList()
        Assert.Equal({"Leverdatum", "Leverdatum"}, rubrieken.Select(Function(r) r.Element("ART_VRIJERUBRIEK_NAAM").Value))
        Assert.Equal({"2024-03-15", "2024-04-01"}, rubrieken.Select(Function(r) r.Element("ART_VRIJERUBRIEK_WAARDE").Value))
    End Sub

    <Fact>
    Public Sub Verwijdermarkering_1_geeft_action_delete_op_de_webwinkels()
        ' The second row holds the number 1 rather than the text, and both give the delete action;
        ' "0" gives no action attribute, which is why the read below is null-conditional.
        Dim scherm = Start({"Nummer", "Staffel", "Web", "Weg"}, {"A1", "ST", "W1", "1"}, {"A2", "ST", "W1", 1}, {"A3", "ST", "W1", "0"})
        Koppel(scherm, "ART_WEBWINKEL_WEBWINKEL", "Web")
        Koppel(scherm, "VERWIJDERARTWEBWINKEL", "Weg")

        Dim webwinkels = Artikelen(scherm).Select(Function(a) a.Element("ART_WEBWINKELS")).ToList()

        Assert.Equal({"delete", "delete", Nothing}, webwinkels.Select(Function(w) w.Attribute("action")?.Value))
        Assert.All(webwinkels, Sub(w) Assert.Equal("W1", w.Element("ART_WEBWINKEL").Element("ART_WEBWINKEL_WEBWINKEL").Value))
    End Sub

    <Fact>
    Public Sub Vrije_rubriek_op_extra_tab_neemt_de_naam_uit_de_kolomnaam_en_het_getal_met_punt()
        Dim scherm = Start({"Nummer", "Staffel", "ART_VRIJERUBRIEK_Gewicht"}, {"A1", "ST", "12,5"})
        scherm.VoegExtraTabToe("art_vrextra")
        Koppel(scherm, "ART_VRIJERUBRIEK1", "ART_VRIJERUBRIEK_Gewicht")
        ' The extra tab's GETAL box turns the decimal comma in the cell into a point.
        Vink(scherm, "ART_CHCK_VRIJERUBRIEK_GETAL1")

        Dim rubriek = Artikelen(scherm).Single().Element("ART_VRIJERUBRIEKEN").Elements("ART_VRIJERUBRIEK").Single()

        Assert.Equal("Gewicht", rubriek.Element("ART_VRIJERUBRIEK_NAAM").Value)
        Assert.Equal("12.5", rubriek.Element("ART_VRIJERUBRIEK_WAARDE").Value)
    End Sub

    <Fact>
    Public Sub Lege_cel_voegt_geen_rij_toe()
        ' The middle row is wholly empty and yields no article; the first row has no EAN, so it
        ' gets no ART_EANCODES container.
        Dim scherm = Start({"Nummer", "Staffel", "EAN"}, {"A1", "ST", Nothing}, {"", Nothing, ""}, {"A3", "ST", "8712345678906"})
        Koppel(scherm, "ART_EANCODE_EANCODE", "EAN")

        Dim artikel = Artikelen(scherm)

        Assert.Equal({"A1", "A3"}, artikel.Select(Function(a) a.Element("ART_NUMMER").Value))
        Assert.Null(artikel(0).Element("ART_EANCODES"))
        Assert.Equal("8712345678906", artikel(1).Element("ART_EANCODES").Elements("ART_EANCODE").Single().Element("ART_EANCODE_EANCODE").Value)
    End Sub

End Class
