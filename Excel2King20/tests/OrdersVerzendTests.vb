''' <summary>
''' Tests the Orders and Verzendgegevens exports, which nest several XML levels per sheet row:
''' header, address, colli and lines under each ORDER, and orders with their colli under each
''' PAKBON. Tests often add extra tabs first, so that suffixed fields such as ORR_ARTIKELNUMMER1
''' exist to be mapped, and then check where each value lands. A row without a header value is
''' expected to extend the previous order or packing slip, and an empty mapped cell to produce no
''' element. The two helpers below read orders, and the article numbers of their lines, from the
''' exported document.
''' </summary>
Public Class OrdersVerzendTests

    ''' <summary>
    ''' Returns the ORDER elements in document order; an export without ORDERS makes the second call
    ''' fail on Nothing.
    ''' </summary>
    Private Shared Function Orders(ByVal xml As XDocument) As List(Of XElement)
        Return xml.Root.Element("ORDERS").Elements("ORDER").ToList()
    End Function

    ''' <summary>
    ''' The null-conditional keeps a line without an article number as Nothing, so positions still
    ''' line up; an order without ORDERREGELS fails here, which is why that case is checked
    ''' directly.
    ''' </summary>
    Private Shared Function Regels(ByVal order As XElement) As List(Of String)
        Return order.Element("ORDERREGELS").Elements("ORDERREGEL").Select(Function(r) r.Element("ORR_ARTIKELNUMMER")?.Value).ToList()
    End Function

    <Fact>
    Public Sub Orders_export_nest_kop_adres_colli_en_regels_onder_hun_order()
        ' Row 2 has no name and no colli, so its order must get neither ORK_VERZENDADRES nor
        ' ORDERCOLLI, while 4.5 is written with a point.
        Dim scherm = Begin("Orders", {"Ordernr", "Debiteur", "Naam", "Artikel", "Aantal", "Colli"},
                           {1001, 5, "Jansen", "A1", 2, 3},
                           {1002, 6, Nothing, "B1", 4.5, Nothing})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORK_DEBITEURNUMMER", "Debiteur")
        Koppel(scherm, "ORK_VERZ_ADR_NAAM1", "Naam")
        Koppel(scherm, "ORR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "ORR_AANTALBESTELD", "Aantal")
        ' The extra tab must exist before COLLO_AANTAL1 can be mapped; the suffix 1 marks its
        ' first colli tab, yet the XML element is plain COLLO_AANTAL.
        scherm.VoegExtraTabToe("order_ordercolliextra")
        Koppel(scherm, "COLLO_AANTAL1", "Colli")

        Dim orders = OrdersVerzendTests.Orders(ExporteerXml(scherm))

        Assert.Equal(2, orders.Count)
        Dim kop = orders(0).Element("ORDERKOP")
        Assert.Equal("1001", kop.Element("ORK_ORDERNUMMER").Value)
        Assert.Equal("5", kop.Element("ORK_DEBITEURNUMMER").Value)
        ' ORK_VERZ_ADR_NAAM1 is written as ADR_NAAM1 inside a nested ORK_VERZENDADRES element.
        Assert.Equal("Jansen", kop.Element("ORK_VERZENDADRES").Element("ADR_NAAM1").Value)
        Assert.Equal("3", orders(0).Element("ORDERCOLLI").Element("ORDERCOLLO").Element("COLLO_AANTAL").Value)
        Assert.Equal({"A1"}, Regels(orders(0)))
        Assert.Equal("2", orders(0).Element("ORDERREGELS").Element("ORDERREGEL").Element("ORR_AANTALBESTELD").Value)
        Assert.Equal("1002", orders(1).Element("ORDERKOP").Element("ORK_ORDERNUMMER").Value)
        Assert.Null(orders(1).Element("ORDERKOP").Element("ORK_VERZENDADRES"))
        Assert.Null(orders(1).Element("ORDERCOLLI"))
        Assert.Equal("4.5", orders(1).Element("ORDERREGELS").Element("ORDERREGEL").Element("ORR_AANTALBESTELD").Value)
    End Sub

    <Fact>
    Public Sub Orders_verwijdermarkering_1_zet_action_delete_alleen_bij_gevulde_kop()
        ' The markers are the number 1, the text "1" and the text "0", and only a 1 counts. Row 3
        ' has no order number, so its header marker is ignored and its line C1 joins order 1002.
        Dim scherm = Begin("Orders", {"Ordernr", "Weg", "Artikel", "RegelWeg"},
                           {1001, 1, "A1", "1"},
                           {1002, "0", "B1", Nothing},
                           {Nothing, "1", "C1", "0"})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "VERWIJDERORDER", "Weg")
        Koppel(scherm, "ORR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "VERWIJDERORDERREGEL", "RegelWeg")

        Dim orders = OrdersVerzendTests.Orders(ExporteerXml(scherm))

        ' The marker becomes an action attribute on ORDER and is not written as an element of the
        ' header.
        Assert.Equal("delete", orders(0).Attribute("action")?.Value)
        Assert.Null(orders(1).Attribute("action"))
        Assert.Null(orders(0).Element("ORDERKOP").Element("VERWIJDERORDER"))
        Dim regels = orders.SelectMany(Function(o) o.Descendants("ORDERREGEL")).ToList()
        ' The lines come in the order A1, B1, C1: only A1 carries "1", B1 is empty and C1 has "0".
        Assert.Equal({"delete", Nothing, Nothing}, regels.Select(Function(r) r.Attribute("action")?.Value))
    End Sub

    <Fact>
    Public Sub Orders_vrije_rubriek_neemt_naam_uit_kolom_en_zet_getal_en_datum_om()
        ' The part of each column name after the ORK_VRIJERUBRIEK_ prefix becomes the field name,
        ' here GEWICHT and LEVERING.
        Dim scherm = Begin("Orders", {"Ordernr", "ORK_VRIJERUBRIEK_GEWICHT", "ORK_VRIJERUBRIEK_LEVERING"},
                           {1001, "12,5", "2024-03-05 14:30"})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORK_VRIJERUBRIEK", "ORK_VRIJERUBRIEK_GEWICHT")
        Vink(scherm, "ORK_CHCK_VRIJERUBRIEK_GETAL")
        scherm.VoegExtraTabToe("order_vrijerubriekenextra")
        Koppel(scherm, "ORK_VRIJERUBRIEK1", "ORK_VRIJERUBRIEK_LEVERING")
        Vink(scherm, "ORK_CHCK_VRIJERUBRIEK_DATUM1")

        Dim rubrieken = OrdersVerzendTests.Orders(ExporteerXml(scherm))(0).Element("ORDERKOP").Element("ORK_VRIJERUBRIEKEN").Elements("ORK_VRIJERUBRIEK").ToList()

        Assert.Equal({"GEWICHT", "LEVERING"}, rubrieken.Select(Function(r) r.Element("ORK_VRIJERUBRIEK_NAAM").Value))
        ' The number checkbox must turn 12,5 into 12.5, and the date checkbox on the extra tab
        ' must keep only the date part of the date with time.
        Assert.Equal({"12.5", "2024-03-05"}, rubrieken.Select(Function(r) r.Element("ORK_VRIJERUBRIEK_WAARDE").Value))
    End Sub

    <Fact>
    Public Sub Orders_regel_zonder_kop_komt_onder_de_vorige_order_en_kop_zonder_regels_krijgt_geen_ORDERREGELS()
        ' Row 2 has no order number, so A2 joins order 1001; row 3 is order 1002 without any line.
        Dim scherm = Begin("Orders", {"Ordernr", "Artikel"}, {1001, "A1"}, {Nothing, "A2"}, {1002, Nothing})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORR_ARTIKELNUMMER", "Artikel")

        Dim orders = OrdersVerzendTests.Orders(ExporteerXml(scherm))

        Assert.Equal(2, orders.Count)
        ' Both lines share one ORDERREGELS block instead of getting one block per row.
        Assert.Single(orders(0).Elements("ORDERREGELS"))
        Assert.Equal({"A1", "A2"}, Regels(orders(0)))
        Assert.Null(orders(1).Element("ORDERREGELS"))
    End Sub

    ' Het extra detail na twee regelparen hoort bij de laatste extra regel die de rij vulde, ook als het
    ' tweede paar leeg bleef.
    <Fact>
    Public Sub Orders_extra_regelparen_schrijven_alleen_gevulde_regels_en_extra_detail_komt_bij_de_laatste()
        ' Trace: row 1 fills A1 and extra pair 1 with A2 and leaves pair 2 empty, so S2 goes under
        ' A2; row 2 fills B1 and only pair 2 with B3, so S3 goes under B3. Main lines get no
        ' serial.
        Dim scherm = Begin("Orders", {"Ordernr", "Art", "Art2", "Art3", "Serie"}, {1001, "A1", "A2", Nothing, "S2"}, {1002, "B1", Nothing, "B3", "S3"})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORR_ARTIKELNUMMER", "Art")
        scherm.VoegExtraTabToe("order_orderregelsextra")
        scherm.VoegExtraTabToe("order_orderregelsextra")
        ' Field suffixes count per tab kind: the two line tabs give ORR_ARTIKELNUMMER1 and 2, and
        ' the detail tab gives ORRD_SERIENUMMER1.
        scherm.VoegExtraTabToe("order_orderregeldetailsextra")
        Koppel(scherm, "ORR_ARTIKELNUMMER1", "Art2")
        Koppel(scherm, "ORR_ARTIKELNUMMER2", "Art3")
        Koppel(scherm, "ORRD_SERIENUMMER1", "Serie")

        Dim orders = OrdersVerzendTests.Orders(ExporteerXml(scherm))

        Assert.Equal({"A1", "A2"}, Regels(orders(0)))
        Assert.Equal({"B1", "B3"}, Regels(orders(1)))
        ' SingleOrDefault also makes the test fail if any line received more than one serial
        ' number.
        Dim series = orders.SelectMany(Function(o) o.Descendants("ORDERREGEL")).Select(Function(r) r.Descendants("ORRD_SERIENUMMER").SingleOrDefault()?.Value)
        Assert.Equal({Nothing, "S2", Nothing, "S3"}, series)
    End Sub

    <Fact>
    Public Sub Orders_extra_regelpaar_heeft_een_menu_item_en_komt_na_opslaan_en_laden_eenmaal_terug()
        Dim scherm = Begin("Orders", {"Ordernr", "Art2"}, {1001, "A2"})
        ' Configurations are written to a fresh folder, given without a trailing separator.
        scherm.SaveConfigLocation = NieuweMap().TrimEnd(IO.Path.DirectorySeparatorChar)
        ' Before the extra tab is added, the menu must not yet list ORD_Orderregels2.
        Assert.DoesNotContain("ORD_Orderregels2", scherm.mnuExtraTab.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        scherm.VoegExtraTabToe("order_orderregelsextra")
        Koppel(scherm, "ORR_ARTIKELNUMMER1", "Art2")
        scherm.SaveConfig("Regels")

        ' Loading must succeed and restore both the tabs and the mapping of ORR_ARTIKELNUMMER1.
        Assert.True(scherm.LoadConfig(0))

        Dim extra = scherm.comboboxTabControl.TabPages.Cast(Of TabPage).Select(Function(t) t.Name).Where(Function(n) n.Contains("extra"))
        ' One added line tab yields a pair of tab pages, and after loading each of the two appears
        ' once, not twice.
        Assert.Equal({"order_orderregelsextra1", "order_orderregels2extra1"}, extra)
        Assert.Equal({"A2"}, Regels(Orders(ExporteerXml(scherm))(0)))
    End Sub

    <Fact>
    Public Sub Verzendgegevens_export_nest_orders_en_colli_onder_hun_pakbon()
        ' Row 1 holds main order 1001 with its collo and extra order 1003 with its own; row 2
        ' leaves the extra tabs empty, so pakbon 502 gets one order.
        Dim scherm = Begin("Verzendgegevens", {"Uitlev", "Soort", "Ordernr", "Gewicht", "Code", "Ordernr2", "Gewicht2"},
                           {501, "P", 1001, 2.5, "TT1", 1003, 1.25},
                           {502, "P", 1002, 3, "TT2", Nothing, Nothing})
        Koppel(scherm, "UITLEVERNUMMER", "Uitlev")
        Koppel(scherm, "UITLEVERSOORT", "Soort")
        Koppel(scherm, "ORDERNUMMER", "Ordernr")
        Koppel(scherm, "COLLO_GEWICHT", "Gewicht")
        Koppel(scherm, "COLLO_TRACKTRACE_CODE", "Code")
        scherm.VoegExtraTabToe("verz_orderextra")
        scherm.VoegExtraTabToe("verz_ordercolloextra")
        Koppel(scherm, "ORDERNUMMER1", "Ordernr2")
        ' COLLO_GEWICHT1 is on the extra collo tab and must go under extra order 1003, the last
        ' order the row added.
        Koppel(scherm, "COLLO_GEWICHT1", "Gewicht2")

        Dim pakbonnen = ExporteerXml(scherm).Root.Element("PAKBONNEN").Elements("PAKBON").ToList()

        Assert.Equal(2, pakbonnen.Count)
        Assert.Equal("501", pakbonnen(0).Element("UITLEVERNUMMER").Value)
        Assert.Equal("P", pakbonnen(0).Element("UITLEVERSOORT").Value)
        ' FK_GID is never mapped, so it must be absent.
        Assert.Null(pakbonnen(0).Element("FK_GID"))
        Dim orders = pakbonnen(0).Element("ORDERS").Elements("ORDER").ToList()
        Assert.Equal({"1001", "1003"}, orders.Select(Function(o) o.Element("ORDERNUMMER").Value))
        Dim collo = orders(0).Element("ORDERCOLLI").Element("ORDERCOLLO")
        Assert.Equal("2.5", collo.Element("COLLO_GEWICHT").Value)
        Assert.Equal("TT1", collo.Element("COLLO_TRACKTRACE_CODE").Value)
        Assert.Equal("1.25", orders(1).Element("ORDERCOLLI").Element("ORDERCOLLO").Element("COLLO_GEWICHT").Value)
        Dim order2 = pakbonnen(1).Element("ORDERS").Elements("ORDER").Single()
        Assert.Equal("1002", order2.Element("ORDERNUMMER").Value)
        Assert.Equal("3", order2.Element("ORDERCOLLI").Element("ORDERCOLLO").Element("COLLO_GEWICHT").Value)
    End Sub

    ' Het tweede extra ordertabblad (Ordernr3) blijft overal leeg: de extra collo komt bij de laatste
    ' order die de rij wel toevoegde (503: de hoofdorder).
    <Fact>
    Public Sub Verzendgegevens_extra_order_en_collo_zonder_hoofdorder_komen_eenmaal_onder_hun_pakbon_of_de_vorige()
        ' Trace: row 1 has only extra order 1003 with 1.25; row 2 opens pakbon 502 with 1002; row
        ' 3 has no delivery number, so 1004 and 0.5 join pakbon 502.
        Dim scherm = Begin("Verzendgegevens", {"Uitlev", "Ordernr", "Gewicht", "Ordernr2", "Gewicht2", "Ordernr3"},
                           {501, Nothing, Nothing, 1003, 1.25, Nothing},
                           {502, 1002, 3, Nothing, Nothing, Nothing},
                           {Nothing, Nothing, Nothing, 1004, 0.5, Nothing},
                           {503, 1005, Nothing, Nothing, 0.75, Nothing})
        Koppel(scherm, "UITLEVERNUMMER", "Uitlev")
        Koppel(scherm, "ORDERNUMMER", "Ordernr")
        Koppel(scherm, "COLLO_GEWICHT", "Gewicht")
        scherm.VoegExtraTabToe("verz_orderextra")
        scherm.VoegExtraTabToe("verz_orderextra")
        scherm.VoegExtraTabToe("verz_ordercolloextra")
        Koppel(scherm, "ORDERNUMMER1", "Ordernr2")
        Koppel(scherm, "ORDERNUMMER2", "Ordernr3")
        Koppel(scherm, "COLLO_GEWICHT1", "Gewicht2")

        Dim pakbonnen = ExporteerXml(scherm).Root.Element("PAKBONNEN").Elements("PAKBON").ToList()

        Dim order1 = pakbonnen(0).Element("ORDERS").Elements("ORDER").Single()
        Assert.Equal("1003", order1.Element("ORDERNUMMER").Value)
        ' Single on ORDERCOLLI and ORDERCOLLO fails if the collo had been added twice.
        Assert.Equal("1.25", order1.Elements("ORDERCOLLI").Single().Elements("ORDERCOLLO").Single().Element("COLLO_GEWICHT").Value)
        Dim orders2 = pakbonnen(1).Element("ORDERS").Elements("ORDER").ToList()
        ' There are only three packing slips, because row 3 adds to pakbon 502.
        Assert.Equal(3, pakbonnen.Count)
        Assert.Equal({"1002", "1004"}, orders2.Select(Function(o) o.Element("ORDERNUMMER").Value))
        Assert.Equal({"3", "0.5"}, orders2.Select(Function(o) o.Element("ORDERCOLLI").Element("ORDERCOLLO").Element("COLLO_GEWICHT").Value))
        Dim order3 = pakbonnen(2).Element("ORDERS").Elements("ORDER").Single()
        Assert.Equal("1005", order3.Element("ORDERNUMMER").Value)
        Assert.Equal("0.75", order3.Elements("ORDERCOLLI").Single().Elements("ORDERCOLLO").Single().Element("COLLO_GEWICHT").Value)
    End Sub

    ' Een rij zonder kop met alleen extra tabbladen vult de vorige order (en de vorige order van de pakbon) aan.
    <Fact>
    Public Sub Rij_zonder_kop_met_alleen_extra_tabbladen_vult_de_vorige_order_aan()
        ' Row 2 has neither an order number nor main-tab values, only extra line A2 and extra
        ' collo 2, and both must be appended to order 1001.
        Dim scherm = Begin("Orders", {"Ordernr", "Artikel", "Colli", "Artikel2", "Colli2"}, {1001, "A1", 1, Nothing, Nothing}, {Nothing, Nothing, Nothing, "A2", 2})
        Koppel(scherm, "ORK_ORDERNUMMER", "Ordernr")
        Koppel(scherm, "ORR_ARTIKELNUMMER", "Artikel")
        Koppel(scherm, "COLLO_AANTAL", "Colli")
        scherm.VoegExtraTabToe("order_orderregelsextra")
        scherm.VoegExtraTabToe("order_ordercolliextra")
        Koppel(scherm, "ORR_ARTIKELNUMMER1", "Artikel2")
        Koppel(scherm, "COLLO_AANTAL1", "Colli2")

        ' Single shows that row 2 started no second order.
        Dim order = Orders(ExporteerXml(scherm)).Single()

        Assert.Equal({"A1", "A2"}, Regels(order))
        Assert.Equal({"1", "2"}, order.Element("ORDERCOLLI").Elements("ORDERCOLLO").Select(Function(c) c.Element("COLLO_AANTAL").Value))

        ' The same rule for shipping: row 2 has only the extra weight 0.5, which must join the
        ' colli of order 1002 under pakbon 501.
        Dim verzend = Begin("Verzendgegevens", {"Uitlev", "Ordernr", "Gewicht", "Gewicht2"}, {501, 1002, 3, Nothing}, {Nothing, Nothing, Nothing, 0.5})
        Koppel(verzend, "UITLEVERNUMMER", "Uitlev")
        Koppel(verzend, "ORDERNUMMER", "Ordernr")
        Koppel(verzend, "COLLO_GEWICHT", "Gewicht")
        verzend.VoegExtraTabToe("verz_ordercolloextra")
        Koppel(verzend, "COLLO_GEWICHT1", "Gewicht2")

        ' Single on ORDERCOLLI ensures the extra collo joins the existing block rather than
        ' opening a second one.
        Dim colli = ExporteerXml(verzend).Root.Element("PAKBONNEN").Elements("PAKBON").Single().Descendants("ORDERCOLLI").Single()

        Assert.Equal({"3", "0.5"}, colli.Elements("ORDERCOLLO").Select(Function(c) c.Element("COLLO_GEWICHT").Value))
    End Sub

End Class
