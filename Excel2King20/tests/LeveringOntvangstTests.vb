''' <summary>
''' DirecteLeveringen (KingDirecteLeveringen.vb) en Magazijnontvangsten (KingMagazijnontvangsten.vb): kop,
''' regels en regeldetails (specificaties) uit een blad, via het hoofdscherm zoals de gebruiker het gebruikt.
''' </summary>
Public Class LeveringOntvangstTests

    ''' <summary>
    ''' Reads one child's text from each element in order; an element lacking that child makes
    ''' .Value throw NullReferenceException.
    ''' </summary>
    Private Shared Function Waarden(ByVal elementen As IEnumerable(Of XElement), ByVal veld As String) As String()
        Return elementen.Select(Function(e) e.Element(veld).Value).ToArray()
    End Function

    <Fact>
    Public Sub DirecteLeveringen_export_nest_kop_regels_details_en_extra_regel()
        ' Quantities are passed as 3 and 2.5, and the extra regel tab is added before any field is
        ' mapped.
        Dim scherm = Begin("DirecteLeveringen", {"Omschrijving", "Leverancier", "Artikel", "Aantal", "Serie", "Extra"},
                           {"Levering 1", 1001, "ART-1", 3, "SN-1", "ART-X1"},
                           {"Levering 2", 1002, "ART-2", 2.5, "SN-2", "ART-X2"})
        scherm.VoegExtraTabToe("drl_leveringsregelextra")
        Koppel(scherm, "DLK_OMSCHRIJVING", "Omschrijving")
        Koppel(scherm, "DLK_LEVERANCIERNUMMER", "Leverancier")
        Koppel(scherm, "DLR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "DLR_AANTALONTVANGEN", "Aantal")
        Koppel(scherm, "DLRD_SERIENUMMER", "Serie")
        Koppel(scherm, "DLR_ARTIKELNUMMER1", "Extra")

        Dim leveringen = ExporteerXml(scherm).Root.Element("DIRECTELEVERINGEN").Elements("DIRECTELEVERING").ToList()

        Assert.Equal(2, leveringen.Count)
        Dim kop = leveringen(1).Element("DIRECTELEVERINGKOP")
        Assert.Equal("Levering 2", kop.Element("DLK_OMSCHRIJVING").Value)
        Assert.Equal("1002", kop.Element("DLK_LEVERANCIERNUMMER").Value)
        Dim regels = leveringen(1).Element("DIRECTELEVERINGREGELS").Elements("DIRECTELEVERINGREGEL").ToList()
        ' The base regel comes first and the extra regel second, in one DIRECTELEVERINGREGELS.
        Assert.Equal({"ART-2", "ART-X2"}, Waarden(regels, "DLR_ARTIKELNUMMER"))
        ' The quantity 2.5 is written with a decimal point.
        Assert.Equal("2.5", regels(0).Element("DLR_AANTALONTVANGEN").Value)
        Assert.Equal("SN-2", regels(0).Element("DIRECTELEVERINGREGELDETAILS").Element("DIRECTELEVERINGREGELDETAIL").Element("DLRD_SERIENUMMER").Value)
        ' The serial number belongs to the base regel, so the extra regel gets no details
        ' container.
        Assert.Null(regels(1).Element("DIRECTELEVERINGREGELDETAILS"))
        ' Delivery 1 keeps its own single serial SN-1, apart from delivery 2.
        Assert.Equal("SN-1", leveringen(0).Descendants("DLRD_SERIENUMMER").Single().Value)
    End Sub

    ''' <summary>
    ''' Een rij zonder kopgegevens maakt geen levering: haar regel en detail komen bij de vorige levering
    ''' en de vorige regel. Een rij met kop maar zonder regel krijgt geen regelgroep.
    ''' </summary>
    <Fact>
    Public Sub DirecteLeveringen_regels_alleen_onder_een_gevulde_kop_details_bij_hun_regel()
        ' The rows are L1 A1 S1, then A2 S2 without a kop, then S3 alone, then L4 with a kop only,
        ' then L5 with A5 and no serial.
        Dim scherm = Begin("DirecteLeveringen", {"Kop", "Artikel", "Serie"},
                           {"L1", "A1", "S1"}, {Nothing, "A2", "S2"}, {Nothing, Nothing, "S3"}, {"L4", Nothing, Nothing}, {"L5", "A5", Nothing})
        Koppel(scherm, "DLK_OMSCHRIJVING", "Kop")
        Koppel(scherm, "DLR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "DLRD_SERIENUMMER", "Serie")

        Dim leveringen = ExporteerXml(scherm).Root.Element("DIRECTELEVERINGEN").Elements("DIRECTELEVERING").ToList()

        ' Only the three rows with a kop start a delivery.
        Assert.Equal({"L1", "L4", "L5"}, leveringen.Select(Function(l) l.Element("DIRECTELEVERINGKOP").Element("DLK_OMSCHRIJVING").Value))
        Dim regels = leveringen(0).Element("DIRECTELEVERINGREGELS").Elements("DIRECTELEVERINGREGEL").ToList()
        ' A2 from the kop-less row 2 is appended to L1.
        Assert.Equal({"A1", "A2"}, Waarden(regels, "DLR_ARTIKELNUMMER"))
        Assert.Equal({"S1"}, regels(0).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
        ' S3 has no regel on its row, so it joins the last regel, A2.
        Assert.Equal({"S2", "S3"}, regels(1).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
        ' L4 has no regel, so Element returns Nothing for its regel group.
        Assert.Null(leveringen(1).Element("DIRECTELEVERINGREGELS"))
        ' L5 has a regel without a serial, so no details container exists beneath it.
        Assert.Null(leveringen(2).Descendants("DIRECTELEVERINGREGELDETAILS").FirstOrDefault())
    End Sub

    ''' <summary>
    ''' Een extra detailtabblad hoort bij de extra regel van het laatste extra regeltabblad ervoor dat de rij
    ''' vulde: in L1 blijft het tweede extra regeltabblad leeg.
    ''' </summary>
    <Fact>
    Public Sub DirecteLeveringen_extra_detail_hoort_bij_de_extra_regel_ervoor()
        ' The columns map to the base regel, the base detail, the first extra regel, the second
        ' extra regel and the extra detail; L1 leaves the second extra regel empty and L2 fills
        ' both.
        Dim scherm = Begin("DirecteLeveringen", {"Kop", "Artikel", "Serie", "ExtraArtikel", "ExtraArtikel2", "ExtraSerie"},
                           {"L1", "A1", "S1", "X1", Nothing, "XS1"}, {"L2", "A2", Nothing, "X2", "Y2", "XS2"})
        scherm.VoegExtraTabToe("drl_leveringsregelextra")
        ' Adding the same tab twice gives two extra regel tabs, which are mapped below with
        ' suffixes 1 and 2.
        scherm.VoegExtraTabToe("drl_leveringsregelextra")
        scherm.VoegExtraTabToe("drl_leveringsregeldetailextra")
        Koppel(scherm, "DLK_OMSCHRIJVING", "Kop")
        Koppel(scherm, "DLR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "DLRD_SERIENUMMER", "Serie")
        Koppel(scherm, "DLR_ARTIKELNUMMER1", "ExtraArtikel")
        Koppel(scherm, "DLR_ARTIKELNUMMER2", "ExtraArtikel2")
        Koppel(scherm, "DLRD_SERIENUMMER1", "ExtraSerie")

        Dim regels = ExporteerXml(scherm).Descendants("DIRECTELEVERINGREGEL").ToList()

        ' Document order lists L1's A1 and X1, then L2's A2, X2 and Y2; the empty second extra
        ' regel in L1 adds no regel.
        Assert.Equal({"A1", "X1", "A2", "X2", "Y2"}, Waarden(regels, "DLR_ARTIKELNUMMER"))
        Assert.Equal({"S1"}, regels(0).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
        ' In L1 the last filled extra regel before the detail tab is X1, so XS1 goes there.
        Assert.Equal({"XS1"}, regels(1).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
        ' A2 has no serial on its row, and X2 is passed over because Y2 is the later filled extra
        ' regel.
        Assert.Empty(regels(2).Descendants("DLRD_SERIENUMMER"))
        Assert.Empty(regels(3).Descendants("DLRD_SERIENUMMER"))
        ' XS2 lands on Y2, the fifth regel.
        Assert.Equal({"XS2"}, regels(4).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
    End Sub

    ''' <summary>
    ''' Een rij met kop maar zonder regel, waarvan twee extra detailtabbladen gevuld zijn: het eerste voegt
    ''' de regelgroep van die levering toe, het tweede niet nog eens (KingDirecteLeveringen.vb l.305). De
    ''' details zonder eigen regel komen bij de laatste regel.
    ''' </summary>
    <Fact>
    Public Sub DirecteLeveringen_extra_details_zonder_regel_voegen_de_regelgroep_eenmaal_toe()
        ' L2 has no article but fills both extra detail tabs, with T1 and T2.
        Dim scherm = Begin("DirecteLeveringen", {"Kop", "Artikel", "Serie", "Serie1", "Serie2"},
                           {"L1", "A1", "S1", Nothing, Nothing}, {"L2", Nothing, Nothing, "T1", "T2"})
        scherm.VoegExtraTabToe("drl_leveringsregeldetailextra")
        scherm.VoegExtraTabToe("drl_leveringsregeldetailextra")
        Koppel(scherm, "DLK_OMSCHRIJVING", "Kop")
        Koppel(scherm, "DLR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "DLRD_SERIENUMMER", "Serie")
        Koppel(scherm, "DLRD_SERIENUMMER1", "Serie1")
        Koppel(scherm, "DLRD_SERIENUMMER2", "Serie2")

        Dim leveringen = ExporteerXml(scherm).Root.Element("DIRECTELEVERINGEN").Elements("DIRECTELEVERING").ToList()

        Assert.Equal(2, leveringen.Count)
        ' Assert.Single shows one regel group on L2 although two detail tabs were filled.
        Assert.Single(leveringen(1).Elements("DIRECTELEVERINGREGELS"))
        ' That group holds no regel, because L2's row has no article.
        Assert.Empty(leveringen(1).Descendants("DIRECTELEVERINGREGEL"))
        ' T1 and T2 attach to A1, the last regel created, which lies in L1.
        Assert.Equal({"S1", "T1", "T2"}, leveringen(0).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
    End Sub

    ''' <summary>Een rij zonder kop met alleen een extra detail of een extra regel vult de vorige levering aan.</summary>
    <Fact>
    Public Sub DirecteLeveringen_rij_zonder_kop_met_alleen_extra_tabbladen_vult_de_vorige_levering_aan()
        ' Row 2 fills only the extra serial S2 and row 3 only the extra article A2; neither row
        ' has a kop.
        Dim scherm = Begin("DirecteLeveringen", {"Kop", "Artikel", "Serie", "Artikel2", "Serie2"},
                           {"L1", "A1", "S1", Nothing, Nothing}, {Nothing, Nothing, Nothing, Nothing, "S2"}, {Nothing, Nothing, Nothing, "A2", Nothing})
        Koppel(scherm, "DLK_OMSCHRIJVING", "Kop")
        Koppel(scherm, "DLR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "DLRD_SERIENUMMER", "Serie")
        scherm.VoegExtraTabToe("drl_leveringsregelextra")
        scherm.VoegExtraTabToe("drl_leveringsregeldetailextra")
        Koppel(scherm, "DLR_ARTIKELNUMMER1", "Artikel2")
        Koppel(scherm, "DLRD_SERIENUMMER1", "Serie2")

        ' Single confirms that the kop-less rows start no new delivery.
        Dim levering = ExporteerXml(scherm).Root.Element("DIRECTELEVERINGEN").Elements("DIRECTELEVERING").Single()

        Dim regels = levering.Element("DIRECTELEVERINGREGELS").Elements("DIRECTELEVERINGREGEL").ToList()
        ' A2 from row 3 becomes the second regel of L1.
        Assert.Equal({"A1", "A2"}, Waarden(regels, "DLR_ARTIKELNUMMER"))
        ' S2 from row 2 has no regel of its own, so it joins S1 under A1.
        Assert.Equal({"S1", "S2"}, regels(0).Descendants("DLRD_SERIENUMMER").Select(Function(e) e.Value))
    End Sub

    <Fact>
    Public Sub Magazijnontvangsten_export_nest_kop_regels_specificaties_en_extra_regel()
        ' Same layout as the delivery test, with the warehouse code as part of the kop.
        Dim scherm = Begin("Magazijnontvangsten", {"Magazijn", "Omschrijving", "Artikel", "Aantal", "Serie", "Extra"},
                           {1, "Ontvangst 1", "ART-1", 3, "SN-1", "ART-X1"},
                           {2, "Ontvangst 2", "ART-2", 4, "SN-2", "ART-X2"})
        scherm.VoegExtraTabToe("mgz_ontvangstregelextra")
        Koppel(scherm, "MOK_MAGAZIJNCODE", "Magazijn")
        Koppel(scherm, "MOK_OMSCHRIJVING", "Omschrijving")
        Koppel(scherm, "MOR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "MOR_AANTALONTVANGEN", "Aantal")
        Koppel(scherm, "MORD_SERIENUMMER", "Serie")
        Koppel(scherm, "MOR_ARTIKELNUMMER1", "Extra")

        Dim ontvangsten = ExporteerXml(scherm).Root.Element("MAGAZIJNONTVANGSTEN").Elements("MAGAZIJNONTVANGST").ToList()

        Assert.Equal(2, ontvangsten.Count)
        Dim kop = ontvangsten(1).Element("MAGAZIJNONTVANGSTKOP")
        ' The numeric warehouse code 2 is written as the text 2.
        Assert.Equal("2", kop.Element("MOK_MAGAZIJNCODE").Value)
        Assert.Equal("Ontvangst 2", kop.Element("MOK_OMSCHRIJVING").Value)
        Dim regels = ontvangsten(1).Element("MAGAZIJNONTVANGSTREGELS").Elements("MAGAZIJNONTVANGSTREGEL").ToList()
        Assert.Equal({"ART-2", "ART-X2"}, Waarden(regels, "MOR_ARTIKELNUMMER"))
        Assert.Equal("4", regels(0).Element("MOR_AANTALONTVANGEN").Value)
        Assert.Equal("SN-2", regels(0).Element("MAGAZIJNONTVANGSTREGELDETAILS").Element("MAGAZIJNONTVANGSTREGELDETAIL").Element("MORD_SERIENUMMER").Value)
        ' Only the base regel receives the specification; the extra regel gets none.
        Assert.Null(regels(1).Element("MAGAZIJNONTVANGSTREGELDETAILS"))
        Assert.Equal("SN-1", ontvangsten(0).Descendants("MORD_SERIENUMMER").Single().Value)
    End Sub

    ''' <summary>
    ''' Een rij zonder kopgegevens maakt geen ontvangst: haar regel en specificatie komen bij de vorige
    ''' ontvangst en de vorige regel. Een rij met kop maar zonder regel krijgt geen regelgroep.
    ''' </summary>
    <Fact>
    Public Sub Magazijnontvangsten_regels_alleen_onder_een_gevulde_kop_specificaties_bij_hun_regel()
        ' Same five-row shape as the delivery case, with the warehouse code as the kop field, so
        ' rows 1, 4 and 5 carry a kop.
        Dim scherm = Begin("Magazijnontvangsten", {"Magazijn", "Artikel", "Serie"},
                           {1, "A1", "S1"}, {Nothing, "A2", "S2"}, {Nothing, Nothing, "S3"}, {4, Nothing, Nothing}, {5, "A5", Nothing})
        Koppel(scherm, "MOK_MAGAZIJNCODE", "Magazijn")
        Koppel(scherm, "MOR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "MORD_SERIENUMMER", "Serie")

        Dim ontvangsten = ExporteerXml(scherm).Root.Element("MAGAZIJNONTVANGSTEN").Elements("MAGAZIJNONTVANGST").ToList()

        ' Receipts are created for codes 1, 4 and 5.
        Assert.Equal({"1", "4", "5"}, ontvangsten.Select(Function(o) o.Element("MAGAZIJNONTVANGSTKOP").Element("MOK_MAGAZIJNCODE").Value))
        Dim regels = ontvangsten(0).Element("MAGAZIJNONTVANGSTREGELS").Elements("MAGAZIJNONTVANGSTREGEL").ToList()
        Assert.Equal({"A1", "A2"}, Waarden(regels, "MOR_ARTIKELNUMMER"))
        Assert.Equal({"S1"}, regels(0).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
        ' S3 sits on a row without a regel, so it joins A2, the last regel.
        Assert.Equal({"S2", "S3"}, regels(1).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
        ' Receipt 4 has no regel and therefore no regel group.
        Assert.Null(ontvangsten(1).Element("MAGAZIJNONTVANGSTREGELS"))
        ' A5 has no specification, so no details container is made for it.
        Assert.Null(ontvangsten(2).Descendants("MAGAZIJNONTVANGSTREGELDETAILS").FirstOrDefault())
    End Sub

    ''' <summary>Een extra specificatietabblad hoort bij de extra regel van het extra regeltabblad ervoor.</summary>
    <Fact>
    Public Sub Magazijnontvangsten_extra_specificatie_hoort_bij_de_extra_regel_ervoor()
        ' One extra regel tab and one extra specification tab; row 2 leaves the base serial empty.
        Dim scherm = Begin("Magazijnontvangsten", {"Magazijn", "Artikel", "Serie", "ExtraArtikel", "ExtraSerie"},
                           {1, "A1", "S1", "X1", "XS1"}, {2, "A2", Nothing, "X2", "XS2"})
        scherm.VoegExtraTabToe("mgz_ontvangstregelextra")
        scherm.VoegExtraTabToe("mgz_ontvangstspecificatieregelextra")
        Koppel(scherm, "MOK_MAGAZIJNCODE", "Magazijn")
        Koppel(scherm, "MOR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "MORD_SERIENUMMER", "Serie")
        Koppel(scherm, "MOR_ARTIKELNUMMER1", "ExtraArtikel")
        Koppel(scherm, "MORD_SERIENUMMER1", "ExtraSerie")

        Dim regels = ExporteerXml(scherm).Descendants("MAGAZIJNONTVANGSTREGEL").ToList()

        ' Each receipt lists its base regel before its extra regel.
        Assert.Equal({"A1", "X1", "A2", "X2"}, Waarden(regels, "MOR_ARTIKELNUMMER"))
        Assert.Equal({"S1"}, regels(0).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
        ' XS1 sits under the extra regel X1, not under A1.
        Assert.Equal({"XS1"}, regels(1).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
        ' A2 gets no specification because its Serie cell is empty and XS2 belongs to X2.
        Assert.Empty(regels(2).Descendants("MORD_SERIENUMMER"))
        Assert.Equal({"XS2"}, regels(3).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
    End Sub

    ''' <summary>
    ''' Een rij zonder kop met alleen een extra regel of alleen een extra specificatie hoort, zoals bij de
    ''' gewone regel, bij de vorige ontvangst: er komt geen regelgroep voor een ontvangst die niet bestaat.
    ''' </summary>
    <Fact>
    Public Sub Magazijnontvangsten_rij_zonder_kop_met_alleen_extra_tabbladen_hoort_bij_de_vorige_ontvangst()
        ' Only the kop and the extra-tab fields are mapped; row 2 holds only X2 and row 3 only
        ' XS3.
        Dim scherm = Begin("Magazijnontvangsten", {"Magazijn", "ExtraArtikel", "ExtraSerie"},
                           {1, "X1", "XS1"}, {Nothing, "X2", Nothing}, {Nothing, Nothing, "XS3"})
        scherm.VoegExtraTabToe("mgz_ontvangstregelextra")
        scherm.VoegExtraTabToe("mgz_ontvangstspecificatieregelextra")
        Koppel(scherm, "MOK_MAGAZIJNCODE", "Magazijn")
        Koppel(scherm, "MOR_ARTIKELNUMMER1", "ExtraArtikel")
        Koppel(scherm, "MORD_SERIENUMMER1", "ExtraSerie")

        ' Single confirms that rows 2 and 3 create no new receipt.
        Dim ontvangst = ExporteerXml(scherm).Root.Element("MAGAZIJNONTVANGSTEN").Elements("MAGAZIJNONTVANGST").Single()

        Dim regels = ontvangst.Element("MAGAZIJNONTVANGSTREGELS").Elements("MAGAZIJNONTVANGSTREGEL").ToList()
        ' X2 becomes the second regel of receipt 1.
        Assert.Equal({"X1", "X2"}, Waarden(regels, "MOR_ARTIKELNUMMER"))
        Assert.Equal({"XS1"}, regels(0).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
        ' XS3 attaches to X2, the last regel, rather than to X1.
        Assert.Equal({"XS3"}, regels(1).Descendants("MORD_SERIENUMMER").Select(Function(e) e.Value))
    End Sub

End Class
