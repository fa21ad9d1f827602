''' <summary>
''' De vier bestandstypen waarvan de dataset uit de aanroepers is geschreven: Grootboekrekeningen, Kostendragers,
''' OpenstaandePostenEdit en Projectmutaties, elk van keuze tot XML.
''' </summary>
Public Class NieuweDatasetsTests

    ' Een niet-gekoppeld veld (REK_ZOEKCODE) mag de conversie niet breken (And/AndAlso in KingGrootboekrekeningen).
    <Fact>
    Public Sub Grootboekrekeningen_export_slaat_niet_gekoppelde_velden_over()
        Dim scherm = Begin("Grootboekrekeningen", {"Nummer", "Naam", "Zoek"}, {8000, "Omzet", "x"}, {"1100", "Bank", Nothing})
        Koppel(scherm, "REK_NUMMER", "Nummer")
        Koppel(scherm, "REK_OMSCHRIJVING", "Naam")

        Dim rekeningen = ExporteerXml(scherm).Root.Element("GROOTBOEKREKENINGEN").Elements("REKENING").ToList()

        Assert.Equal({"8000", "1100"}, rekeningen.Select(Function(r) r.Element("REK_NUMMER").Value))
        Assert.Equal({"Omzet", "Bank"}, rekeningen.Select(Function(r) r.Element("REK_OMSCHRIJVING").Value))
        Assert.Null(rekeningen(0).Element("REK_ZOEKCODE"))
    End Sub

    ' Lege cellen vullen niets; een blad-rij zonder enige waarde geeft geen KOSTENDRAGER.
    <Fact>
    Public Sub Kostendragers_export_schrijft_alleen_rijen_met_waarden()
        Dim scherm = Begin("Kostendragers", {"Nummer", "Naam", "Zoek"}, {"KD1", "Project A", "x"}, {Nothing, Nothing, "y"}, {"KD2", Nothing, Nothing})
        Koppel(scherm, "KD_NUMMER", "Nummer")
        Koppel(scherm, "KD_OMSCHRIJVING", "Naam")

        Dim dragers = ExporteerXml(scherm).Root.Element("KOSTENDRAGERS").Elements("KOSTENDRAGER").ToList()

        Assert.Equal({"KD1", "KD2"}, dragers.Select(Function(d) d.Element("KD_NUMMER").Value))
        Assert.Equal("Project A", dragers(0).Element("KD_OMSCHRIJVING").Value)
        Assert.Null(dragers(1).Element("KD_OMSCHRIJVING"))
        Assert.Null(dragers(0).Element("KD_ZOEKCODE"))
    End Sub

    ' De sub verlaagt zelf ProgressBar1.Maximum; een niet-gekoppeld veld mag de conversie niet breken.
    <Fact>
    Public Sub OpenstaandePostenEdit_export_schrijft_elke_post_onder_een_kop()
        Dim scherm = Begin("OpenstaandePostenEdit", {"Debiteur", "Factuur", "Kenmerk"}, {"10001", "F-1", "K1"}, {"10002", "F-2", Nothing}, {"10003", Nothing, "K3"})
        Koppel(scherm, "OSP_REKENINGNUMMER", "Debiteur")
        Koppel(scherm, "OSP_FACTUURNUMMER", "Factuur")

        Dim posten = ExporteerXml(scherm).Root.Elements("OPENSTAANDE_POSTEN").Single().Elements("OPENSTAANDE_POST").ToList()

        Assert.Equal({"10001", "10002", "10003"}, posten.Select(Function(p) p.Element("OSP_REKENINGNUMMER").Value))
        Assert.Equal("F-2", posten(1).Element("OSP_FACTUURNUMMER").Value)
        Assert.Null(posten(2).Element("OSP_FACTUURNUMMER"))
        Assert.Null(posten(0).Element("OSP_BETALINGSKENMERK"))
    End Sub

    ' Eén kop en één REGELS-blok onder de eerste blad-rij. Rij 1 heeft alleen regels op de extra tabbladen: de
    ' eerste opent het REGELS-blok, de tweede hangt eronder; het serienummer van de extra regel krijgt een eigen
    ' PMR_SERIENUMMERS onder die regel (elk blok maar één keer toegevoegd).
    <Fact>
    Public Sub Projectmutaties_export_nest_regels_en_serienummers_ook_van_extra_tabbladen()
        Dim scherm = Begin("Projectmutaties", {"Project", "Oms", "Art", "Aantal", "Serie", "Art2", "Serie2", "Art3"},
                           {"P1", "Uren week 1", Nothing, Nothing, Nothing, "B1", "T1", "C1"},
                           {Nothing, Nothing, "A2", 4, "S2", "B2", "T2", Nothing})
        scherm.VoegExtraTabToe("projectmut_mutatieextra")
        scherm.VoegExtraTabToe("projectmut_serieextra")
        scherm.VoegExtraTabToe("projectmut_mutatieextra")
        Koppel(scherm, "PMK_PROJECTNUMMER", "Project")
        Koppel(scherm, "PMK_OMSCHRIJVING", "Oms")
        Koppel(scherm, "PMR_ARTIKEL", "Art")
        Koppel(scherm, "PMR_AANTAL", "Aantal")
        Koppel(scherm, "PMRS_SERIENUMMER", "Serie")
        Koppel(scherm, "PMR_ARTIKEL1", "Art2")
        Koppel(scherm, "PMRS_SERIENUMMER1", "Serie2")
        Koppel(scherm, "PMR_ARTIKEL2", "Art3")

        Dim mutatie = ExporteerXml(scherm).Root.Element("PROJECTMUTATIES").Elements("PROJECTMUTATIE").Single()

        Dim kop = mutatie.Elements("PROJECTMUTATIEKOP").Single()
        Assert.Equal("P1", kop.Element("PMK_PROJECTNUMMER").Value)
        Assert.Equal("Uren week 1", kop.Element("PMK_OMSCHRIJVING").Value)
        Assert.Null(kop.Element("PMK_DATUM"))
        Dim regels = mutatie.Elements("PROJECTMUTATIEREGELS").Single().Elements("PROJECTMUTATIEREGEL").ToList()
        Assert.Equal({"B1", "C1", "A2", "B2"}, regels.Select(Function(r) r.Element("PMR_ARTIKEL").Value))
        Assert.Equal({Nothing, Nothing, "4", Nothing}, regels.Select(Function(r) r.Element("PMR_AANTAL")?.Value))
        Assert.Equal({"T1", "", "S2", "T2"}, regels.Select(Function(r) String.Concat(r.Elements("PMR_SERIENUMMERS").Elements("PMR_SERIENUMMER").Select(Function(s) s.Value))))
    End Sub

    ' Eén PROJECTMUTATIE voor het hele blad: de kop van een latere blad-rij hangt eronder, en het REGELS-blok komt
    ' van de eerste rij met een regel, ook als dat niet de eerste blad-rij is (regel op het hoofd- of extra tabblad).
    <Theory>
    <InlineData("PMR_ARTIKEL")>
    <InlineData("PMR_ARTIKEL1")>
    Public Sub Projectmutaties_latere_koppen_en_regels_hangen_onder_de_ene_projectmutatie(ByVal regelveld As String)
        Dim scherm = Begin("Projectmutaties", {"Project", "Art"}, {"P1", Nothing}, {"P2", "A2"}, {Nothing, "A3"})
        scherm.VoegExtraTabToe("projectmut_mutatieextra")
        Koppel(scherm, "PMK_PROJECTNUMMER", "Project")
        Koppel(scherm, regelveld, "Art")

        Dim mutatie = ExporteerXml(scherm).Root.Element("PROJECTMUTATIES").Elements("PROJECTMUTATIE").Single()

        Assert.Equal({"P1", "P2"}, mutatie.Elements("PROJECTMUTATIEKOP").Select(Function(k) k.Element("PMK_PROJECTNUMMER").Value))
        Assert.Equal({"A2", "A3"}, mutatie.Elements("PROJECTMUTATIEREGELS").Single().Elements("PROJECTMUTATIEREGEL").Select(Function(r) r.Element("PMR_ARTIKEL").Value))
    End Sub

    ' Een serietabblad vóór de extra regels hoort bij de hoofdregel (ook zonder serienummer op het hoofdtabblad); een
    ' serietabblad na een lege extra regel hoort bij die lege regel en voegt niets toe.
    <Fact>
    Public Sub Projectmutaties_serienummers_van_extra_tabbladen_hangen_onder_hun_eigen_regel()
        Dim scherm = Begin("Projectmutaties", {"Art", "Serie", "Art2", "Art3"}, {"A1", "T1", "B1", Nothing})
        scherm.VoegExtraTabToe("projectmut_serieextra")
        scherm.VoegExtraTabToe("projectmut_mutatieextra")
        scherm.VoegExtraTabToe("projectmut_mutatieextra")
        scherm.VoegExtraTabToe("projectmut_serieextra")
        Koppel(scherm, "PMR_ARTIKEL", "Art")
        Koppel(scherm, "PMRS_SERIENUMMER1", "Serie")
        Koppel(scherm, "PMR_ARTIKEL1", "Art2")
        Koppel(scherm, "PMR_ARTIKEL2", "Art3")

        Dim xml = ExporteerXml(scherm)

        Dim regels = xml.Descendants("PROJECTMUTATIEREGEL").ToList()
        Assert.Equal({"A1", "B1"}, regels.Select(Function(r) r.Element("PMR_ARTIKEL").Value))
        Assert.Equal({"T1"}, regels(0).Elements("PMR_SERIENUMMERS").Elements("PMR_SERIENUMMER").Select(Function(s) s.Element("PMRS_SERIENUMMER").Value))
        Assert.Empty(regels(1).Elements("PMR_SERIENUMMERS"))
        Assert.Null(xml.Root.Element("PMR_SERIENUMMERS"))
    End Sub

End Class
