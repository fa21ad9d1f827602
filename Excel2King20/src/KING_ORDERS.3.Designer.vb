Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDERKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERKOPRow)
        
        Private columnORK_ORDERNUMMER As Global.System.Data.DataColumn
        
        Private columnORK_EXTERNORDERNUMMER As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEURNUMMER As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEUREANCODE As Global.System.Data.DataColumn
        
        Private columnORK_CONTACTPERSOON As Global.System.Data.DataColumn
        
        Private columnORK_VERTEGENWOORDIGER As Global.System.Data.DataColumn
        
        Private columnORK_REFERENTIE As Global.System.Data.DataColumn
        
        Private columnORK_ORDERDATUM As Global.System.Data.DataColumn
        
        Private columnORK_LEVERDATUM As Global.System.Data.DataColumn
        
        Private columnORK_INKOOPCOMBINATIE As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEURNUMMERFACTUUR As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEUREANCODEFACTUUR As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEURNUMMEROMZET As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEUREANCODEOMZET As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEURNUMMERPRIJZEN As Global.System.Data.DataColumn
        
        Private columnORK_DEBITEUREANCODEPRIJZEN As Global.System.Data.DataColumn
        
        Private columnORK_FACTUURADRESSOORT As Global.System.Data.DataColumn
        
        Private columnORK_FACTUURADRESEANCODE As Global.System.Data.DataColumn
        
        Private columnORK_VERZENDADRESSOORT As Global.System.Data.DataColumn
        
        Private columnORK_VERZENDADRESNUMMER As Global.System.Data.DataColumn
        
        Private columnORK_VERZENDADRESEANCODE As Global.System.Data.DataColumn
        
        Private columnORK_EINDBESTEMMINGSOORT As Global.System.Data.DataColumn
        
        Private columnORK_EINDBESTEMMINGADRESNUMMER As Global.System.Data.DataColumn
        
        Private columnORK_EINDBESTEMMINGADRESEANCODE As Global.System.Data.DataColumn
        
        Private columnORK_PRIJZENINEXBTW As Global.System.Data.DataColumn
        
        Private columnORK_VERZAMELLIJST As Global.System.Data.DataColumn
        
        Private columnORK_DEELLEVERING_TOEGESTAAN As Global.System.Data.DataColumn
        
        Private columnORK_APARTEFACTUUR As Global.System.Data.DataColumn
        
        Private columnORK_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnORK_MAGAZIJN As Global.System.Data.DataColumn
        
        Private columnORK_VALUTACODE As Global.System.Data.DataColumn
        
        Private columnORK_BETALINGSCONDITIE As Global.System.Data.DataColumn
        
        Private columnORK_LEVERINGSCONDITIE As Global.System.Data.DataColumn
        
        Private columnORK_KOSTENPLAATS As Global.System.Data.DataColumn
        
        Private columnORK_KOSTENDRAGER As Global.System.Data.DataColumn
        
        Private columnORK_INCASSOREKENING As Global.System.Data.DataColumn
        
        Private columnORK_EDIORDER As Global.System.Data.DataColumn
        
        Private columnORK_EDIBUFFER As Global.System.Data.DataColumn
        
        Private columnORK_MEENEMENINCBSAANGIFTE As Global.System.Data.DataColumn
        
        Private columnORK_CBSGOEDERENSTROOM As Global.System.Data.DataColumn
        
        Private columnORK_CBSSTATISCHSTELSEL As Global.System.Data.DataColumn
        
        Private columnORK_CBSLANDBESTEMMING As Global.System.Data.DataColumn
        
        Private columnORK_CBSVERKEERSGEBIED As Global.System.Data.DataColumn
        
        Private columnORK_CBSVERVOERSWIJZE As Global.System.Data.DataColumn
        
        Private columnORK_CBSCONTAINERVERVOER As Global.System.Data.DataColumn
        
        Private columnORK_GOEDGEKEURD As Global.System.Data.DataColumn
        
        Private columnORK_VRIJVOORVERZAMELLIJST As Global.System.Data.DataColumn
        
        Private columnORK_VERZAMELLIJSTAFGEDRUKT As Global.System.Data.DataColumn
        
        Private columnORK_VERZAMELLIJSTVERWERKT As Global.System.Data.DataColumn
        
        Private columnORK_VRIJVOORLEVERING As Global.System.Data.DataColumn
        
        Private columnORK_VRIJVOORFACTURERING As Global.System.Data.DataColumn
        
        Private columnORK_OPMERKING As Global.System.Data.DataColumn
        
        Private columnORK_ISABCLEVERING As Global.System.Data.DataColumn
        
        Private columnORK_VERVOERDER As Global.System.Data.DataColumn
        
        Private columnORK_WEBWINKEL_ID As Global.System.Data.DataColumn
        
        Private columnORDERKOP_Id As Global.System.Data.DataColumn
        
        Private columnORDER_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERKOPRowDeleting As ORDERKOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERKOPRowDeleted As ORDERKOPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddORDERKOPRow(ByVal row As ORDERKOPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddORDERKOPRow( _
                    ByVal ORK_ORDERNUMMER As Long,  _
                    ByVal ORK_EXTERNORDERNUMMER As String,  _
                    ByVal ORK_DEBITEURNUMMER As Long,  _
                    ByVal ORK_DEBITEUREANCODE As String,  _
                    ByVal ORK_CONTACTPERSOON As Long,  _
                    ByVal ORK_VERTEGENWOORDIGER As Long,  _
                    ByVal ORK_REFERENTIE As String,  _
                    ByVal ORK_ORDERDATUM As Date,  _
                    ByVal ORK_LEVERDATUM As Date,  _
                    ByVal ORK_INKOOPCOMBINATIE As String,  _
                    ByVal ORK_DEBITEURNUMMERFACTUUR As Long,  _
                    ByVal ORK_DEBITEUREANCODEFACTUUR As String,  _
                    ByVal ORK_DEBITEURNUMMEROMZET As Long,  _
                    ByVal ORK_DEBITEUREANCODEOMZET As String,  _
                    ByVal ORK_DEBITEURNUMMERPRIJZEN As Long,  _
                    ByVal ORK_DEBITEUREANCODEPRIJZEN As String,  _
                    ByVal ORK_FACTUURADRESSOORT As String,  _
                    ByVal ORK_FACTUURADRESEANCODE As String,  _
                    ByVal ORK_VERZENDADRESSOORT As String,  _
                    ByVal ORK_VERZENDADRESNUMMER As Long,  _
                    ByVal ORK_VERZENDADRESEANCODE As String,  _
                    ByVal ORK_EINDBESTEMMINGSOORT As String,  _
                    ByVal ORK_EINDBESTEMMINGADRESNUMMER As Long,  _
                    ByVal ORK_EINDBESTEMMINGADRESEANCODE As String,  _
                    ByVal ORK_PRIJZENINEXBTW As String,  _
                    ByVal ORK_VERZAMELLIJST As String,  _
                    ByVal ORK_DEELLEVERING_TOEGESTAAN As String,  _
                    ByVal ORK_APARTEFACTUUR As String,  _
                    ByVal ORK_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal ORK_MAGAZIJN As Long,  _
                    ByVal ORK_VALUTACODE As String,  _
                    ByVal ORK_BETALINGSCONDITIE As Long,  _
                    ByVal ORK_LEVERINGSCONDITIE As Long,  _
                    ByVal ORK_KOSTENPLAATS As Long,  _
                    ByVal ORK_KOSTENDRAGER As Long,  _
                    ByVal ORK_INCASSOREKENING As String,  _
                    ByVal ORK_EDIORDER As String,  _
                    ByVal ORK_EDIBUFFER As String,  _
                    ByVal ORK_MEENEMENINCBSAANGIFTE As String,  _
                    ByVal ORK_CBSGOEDERENSTROOM As String,  _
                    ByVal ORK_CBSSTATISCHSTELSEL As String,  _
                    ByVal ORK_CBSLANDBESTEMMING As String,  _
                    ByVal ORK_CBSVERKEERSGEBIED As String,  _
                    ByVal ORK_CBSVERVOERSWIJZE As String,  _
                    ByVal ORK_CBSCONTAINERVERVOER As String,  _
                    ByVal ORK_GOEDGEKEURD As String,  _
                    ByVal ORK_VRIJVOORVERZAMELLIJST As String,  _
                    ByVal ORK_VERZAMELLIJSTAFGEDRUKT As String,  _
                    ByVal ORK_VERZAMELLIJSTVERWERKT As String,  _
                    ByVal ORK_VRIJVOORLEVERING As String,  _
                    ByVal ORK_VRIJVOORFACTURERING As String,  _
                    ByVal ORK_OPMERKING As String,  _
                    ByVal ORK_ISABCLEVERING As String,  _
                    ByVal ORK_VERVOERDER As String,  _
                    ByVal ORK_WEBWINKEL_ID As String,  _
                    ByVal parentORDERRowByORDER_ORDERKOP As ORDERRow) As ORDERKOPRow
            Dim rowORDERKOPRow As ORDERKOPRow = CType(Me.NewRow,ORDERKOPRow)
            Dim columnValuesArray() As Object = New Object() {ORK_ORDERNUMMER, ORK_EXTERNORDERNUMMER, ORK_DEBITEURNUMMER, ORK_DEBITEUREANCODE, ORK_CONTACTPERSOON, ORK_VERTEGENWOORDIGER, ORK_REFERENTIE, ORK_ORDERDATUM, ORK_LEVERDATUM, ORK_INKOOPCOMBINATIE, ORK_DEBITEURNUMMERFACTUUR, ORK_DEBITEUREANCODEFACTUUR, ORK_DEBITEURNUMMEROMZET, ORK_DEBITEUREANCODEOMZET, ORK_DEBITEURNUMMERPRIJZEN, ORK_DEBITEUREANCODEPRIJZEN, ORK_FACTUURADRESSOORT, ORK_FACTUURADRESEANCODE, ORK_VERZENDADRESSOORT, ORK_VERZENDADRESNUMMER, ORK_VERZENDADRESEANCODE, ORK_EINDBESTEMMINGSOORT, ORK_EINDBESTEMMINGADRESNUMMER, ORK_EINDBESTEMMINGADRESEANCODE, ORK_PRIJZENINEXBTW, ORK_VERZAMELLIJST, ORK_DEELLEVERING_TOEGESTAAN, ORK_APARTEFACTUUR, ORK_KORTINGSPERCENTAGE, ORK_MAGAZIJN, ORK_VALUTACODE, ORK_BETALINGSCONDITIE, ORK_LEVERINGSCONDITIE, ORK_KOSTENPLAATS, ORK_KOSTENDRAGER, ORK_INCASSOREKENING, ORK_EDIORDER, ORK_EDIBUFFER, ORK_MEENEMENINCBSAANGIFTE, ORK_CBSGOEDERENSTROOM, ORK_CBSSTATISCHSTELSEL, ORK_CBSLANDBESTEMMING, ORK_CBSVERKEERSGEBIED, ORK_CBSVERVOERSWIJZE, ORK_CBSCONTAINERVERVOER, ORK_GOEDGEKEURD, ORK_VRIJVOORVERZAMELLIJST, ORK_VERZAMELLIJSTAFGEDRUKT, ORK_VERZAMELLIJSTVERWERKT, ORK_VRIJVOORLEVERING, ORK_VRIJVOORFACTURERING, ORK_OPMERKING, ORK_ISABCLEVERING, ORK_VERVOERDER, ORK_WEBWINKEL_ID, Nothing, Nothing}
            If (Not (parentORDERRowByORDER_ORDERKOP) Is Nothing) Then
                columnValuesArray(56) = parentORDERRowByORDER_ORDERKOP(1)
            End If
            rowORDERKOPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDERKOPRow)
            Return rowORDERKOPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDERKOPDataTable = CType(MyBase.Clone,ORDERKOPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDERKOPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnORK_ORDERNUMMER = MyBase.Columns("ORK_ORDERNUMMER")
            Me.columnORK_EXTERNORDERNUMMER = MyBase.Columns("ORK_EXTERNORDERNUMMER")
            Me.columnORK_DEBITEURNUMMER = MyBase.Columns("ORK_DEBITEURNUMMER")
            Me.columnORK_DEBITEUREANCODE = MyBase.Columns("ORK_DEBITEUREANCODE")
            Me.columnORK_CONTACTPERSOON = MyBase.Columns("ORK_CONTACTPERSOON")
            Me.columnORK_VERTEGENWOORDIGER = MyBase.Columns("ORK_VERTEGENWOORDIGER")
            Me.columnORK_REFERENTIE = MyBase.Columns("ORK_REFERENTIE")
            Me.columnORK_ORDERDATUM = MyBase.Columns("ORK_ORDERDATUM")
            Me.columnORK_LEVERDATUM = MyBase.Columns("ORK_LEVERDATUM")
            Me.columnORK_INKOOPCOMBINATIE = MyBase.Columns("ORK_INKOOPCOMBINATIE")
            Me.columnORK_DEBITEURNUMMERFACTUUR = MyBase.Columns("ORK_DEBITEURNUMMERFACTUUR")
            Me.columnORK_DEBITEUREANCODEFACTUUR = MyBase.Columns("ORK_DEBITEUREANCODEFACTUUR")
            Me.columnORK_DEBITEURNUMMEROMZET = MyBase.Columns("ORK_DEBITEURNUMMEROMZET")
            Me.columnORK_DEBITEUREANCODEOMZET = MyBase.Columns("ORK_DEBITEUREANCODEOMZET")
            Me.columnORK_DEBITEURNUMMERPRIJZEN = MyBase.Columns("ORK_DEBITEURNUMMERPRIJZEN")
            Me.columnORK_DEBITEUREANCODEPRIJZEN = MyBase.Columns("ORK_DEBITEUREANCODEPRIJZEN")
            Me.columnORK_FACTUURADRESSOORT = MyBase.Columns("ORK_FACTUURADRESSOORT")
            Me.columnORK_FACTUURADRESEANCODE = MyBase.Columns("ORK_FACTUURADRESEANCODE")
            Me.columnORK_VERZENDADRESSOORT = MyBase.Columns("ORK_VERZENDADRESSOORT")
            Me.columnORK_VERZENDADRESNUMMER = MyBase.Columns("ORK_VERZENDADRESNUMMER")
            Me.columnORK_VERZENDADRESEANCODE = MyBase.Columns("ORK_VERZENDADRESEANCODE")
            Me.columnORK_EINDBESTEMMINGSOORT = MyBase.Columns("ORK_EINDBESTEMMINGSOORT")
            Me.columnORK_EINDBESTEMMINGADRESNUMMER = MyBase.Columns("ORK_EINDBESTEMMINGADRESNUMMER")
            Me.columnORK_EINDBESTEMMINGADRESEANCODE = MyBase.Columns("ORK_EINDBESTEMMINGADRESEANCODE")
            Me.columnORK_PRIJZENINEXBTW = MyBase.Columns("ORK_PRIJZENINEXBTW")
            Me.columnORK_VERZAMELLIJST = MyBase.Columns("ORK_VERZAMELLIJST")
            Me.columnORK_DEELLEVERING_TOEGESTAAN = MyBase.Columns("ORK_DEELLEVERING_TOEGESTAAN")
            Me.columnORK_APARTEFACTUUR = MyBase.Columns("ORK_APARTEFACTUUR")
            Me.columnORK_KORTINGSPERCENTAGE = MyBase.Columns("ORK_KORTINGSPERCENTAGE")
            Me.columnORK_MAGAZIJN = MyBase.Columns("ORK_MAGAZIJN")
            Me.columnORK_VALUTACODE = MyBase.Columns("ORK_VALUTACODE")
            Me.columnORK_BETALINGSCONDITIE = MyBase.Columns("ORK_BETALINGSCONDITIE")
            Me.columnORK_LEVERINGSCONDITIE = MyBase.Columns("ORK_LEVERINGSCONDITIE")
            Me.columnORK_KOSTENPLAATS = MyBase.Columns("ORK_KOSTENPLAATS")
            Me.columnORK_KOSTENDRAGER = MyBase.Columns("ORK_KOSTENDRAGER")
            Me.columnORK_INCASSOREKENING = MyBase.Columns("ORK_INCASSOREKENING")
            Me.columnORK_EDIORDER = MyBase.Columns("ORK_EDIORDER")
            Me.columnORK_EDIBUFFER = MyBase.Columns("ORK_EDIBUFFER")
            Me.columnORK_MEENEMENINCBSAANGIFTE = MyBase.Columns("ORK_MEENEMENINCBSAANGIFTE")
            Me.columnORK_CBSGOEDERENSTROOM = MyBase.Columns("ORK_CBSGOEDERENSTROOM")
            Me.columnORK_CBSSTATISCHSTELSEL = MyBase.Columns("ORK_CBSSTATISCHSTELSEL")
            Me.columnORK_CBSLANDBESTEMMING = MyBase.Columns("ORK_CBSLANDBESTEMMING")
            Me.columnORK_CBSVERKEERSGEBIED = MyBase.Columns("ORK_CBSVERKEERSGEBIED")
            Me.columnORK_CBSVERVOERSWIJZE = MyBase.Columns("ORK_CBSVERVOERSWIJZE")
            Me.columnORK_CBSCONTAINERVERVOER = MyBase.Columns("ORK_CBSCONTAINERVERVOER")
            Me.columnORK_GOEDGEKEURD = MyBase.Columns("ORK_GOEDGEKEURD")
            Me.columnORK_VRIJVOORVERZAMELLIJST = MyBase.Columns("ORK_VRIJVOORVERZAMELLIJST")
            Me.columnORK_VERZAMELLIJSTAFGEDRUKT = MyBase.Columns("ORK_VERZAMELLIJSTAFGEDRUKT")
            Me.columnORK_VERZAMELLIJSTVERWERKT = MyBase.Columns("ORK_VERZAMELLIJSTVERWERKT")
            Me.columnORK_VRIJVOORLEVERING = MyBase.Columns("ORK_VRIJVOORLEVERING")
            Me.columnORK_VRIJVOORFACTURERING = MyBase.Columns("ORK_VRIJVOORFACTURERING")
            Me.columnORK_OPMERKING = MyBase.Columns("ORK_OPMERKING")
            Me.columnORK_ISABCLEVERING = MyBase.Columns("ORK_ISABCLEVERING")
            Me.columnORK_VERVOERDER = MyBase.Columns("ORK_VERVOERDER")
            Me.columnORK_WEBWINKEL_ID = MyBase.Columns("ORK_WEBWINKEL_ID")
            Me.columnORDERKOP_Id = MyBase.Columns("ORDERKOP_Id")
            Me.columnORDER_Id = MyBase.Columns("ORDER_Id")
        End Sub
        
    End Class
    
End Class
