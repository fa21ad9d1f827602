Option Strict Off
Option Explicit On

Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DIRECTELEVERINGREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGREGELRow)
        
        Private columnDLR_SOORT As Global.System.Data.DataColumn
        
        Private columnDLR_ARTIKELNUMMER As Global.System.Data.DataColumn
        
        Private columnDLR_ARTIKELEANCODE As Global.System.Data.DataColumn
        
        Private columnDLR_ARTIKELNUMMERLEVERANCIER As Global.System.Data.DataColumn
        
        Private columnDLR_BESTELNUMMER As Global.System.Data.DataColumn
        
        Private columnDLR_BESTELREGELNUMMER As Global.System.Data.DataColumn
        
        Private columnDLR_PARTIJNUMMER As Global.System.Data.DataColumn
        
        Private columnDLR_INKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnDLR_VOORRAADEENHEDENININKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnDLR_AANTALONTVANGEN As Global.System.Data.DataColumn
        
        Private columnDLR_INKOOPPRIJSPER As Global.System.Data.DataColumn
        
        Private columnDLR_PRIJS As Global.System.Data.DataColumn
        
        Private columnDLR_KORTINGSBEDRAG As Global.System.Data.DataColumn
        
        Private columnDLR_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnDLR_BTWCODE As Global.System.Data.DataColumn
        
        Private columnDLR_AANTALCORRECTIE As Global.System.Data.DataColumn
        
        Private columnDLR_OPMERKING As Global.System.Data.DataColumn
        
        Private columnDIRECTELEVERINGREGEL_Id As Global.System.Data.DataColumn
        
        Private columnDIRECTELEVERINGREGELS_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_VOORRAADEENHEDENININKOOPEENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_VOORRAADEENHEDENININKOOPEENHEID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_AANTALONTVANGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_AANTALONTVANGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_INKOOPPRIJSPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_INKOOPPRIJSPER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_PRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_PRIJS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_KORTINGSBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_KORTINGSBEDRAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_KORTINGSPERCENTAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_BTWCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_BTWCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_AANTALCORRECTIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_AANTALCORRECTIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLR_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_OPMERKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIRECTELEVERINGREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGREGEL_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIRECTELEVERINGREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGREGELS_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIRECTELEVERINGREGELRow
            Get
                Return CType(Me.Rows(index),DIRECTELEVERINGREGELRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELRowChanging As DIRECTELEVERINGREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELRowChanged As DIRECTELEVERINGREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELRowDeleting As DIRECTELEVERINGREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELRowDeleted As DIRECTELEVERINGREGELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDIRECTELEVERINGREGELRow(ByVal row As DIRECTELEVERINGREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDIRECTELEVERINGREGELRow( _
                    ByVal DLR_SOORT As String,  _
                    ByVal DLR_ARTIKELNUMMER As String,  _
                    ByVal DLR_ARTIKELEANCODE As String,  _
                    ByVal DLR_ARTIKELNUMMERLEVERANCIER As String,  _
                    ByVal DLR_BESTELNUMMER As Long,  _
                    ByVal DLR_BESTELREGELNUMMER As Long,  _
                    ByVal DLR_PARTIJNUMMER As String,  _
                    ByVal DLR_INKOOPEENHEID As String,  _
                    ByVal DLR_VOORRAADEENHEDENININKOOPEENHEID As Decimal,  _
                    ByVal DLR_AANTALONTVANGEN As Decimal,  _
                    ByVal DLR_INKOOPPRIJSPER As String,  _
                    ByVal DLR_PRIJS As Decimal,  _
                    ByVal DLR_KORTINGSBEDRAG As Decimal,  _
                    ByVal DLR_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal DLR_BTWCODE As Long,  _
                    ByVal DLR_AANTALCORRECTIE As Decimal,  _
                    ByVal DLR_OPMERKING As String,  _
                    ByVal parentDIRECTELEVERINGREGELSRowByDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL As DIRECTELEVERINGREGELSRow) As DIRECTELEVERINGREGELRow
            Dim rowDIRECTELEVERINGREGELRow As DIRECTELEVERINGREGELRow = CType(Me.NewRow,DIRECTELEVERINGREGELRow)
            Dim columnValuesArray() As Object = New Object() {DLR_SOORT, DLR_ARTIKELNUMMER, DLR_ARTIKELEANCODE, DLR_ARTIKELNUMMERLEVERANCIER, DLR_BESTELNUMMER, DLR_BESTELREGELNUMMER, DLR_PARTIJNUMMER, DLR_INKOOPEENHEID, DLR_VOORRAADEENHEDENININKOOPEENHEID, DLR_AANTALONTVANGEN, DLR_INKOOPPRIJSPER, DLR_PRIJS, DLR_KORTINGSBEDRAG, DLR_KORTINGSPERCENTAGE, DLR_BTWCODE, DLR_AANTALCORRECTIE, DLR_OPMERKING, Nothing, Nothing}
            If (Not (parentDIRECTELEVERINGREGELSRowByDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL) Is Nothing) Then
                columnValuesArray(18) = parentDIRECTELEVERINGREGELSRowByDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL(0)
            End If
            rowDIRECTELEVERINGREGELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIRECTELEVERINGREGELRow)
            Return rowDIRECTELEVERINGREGELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIRECTELEVERINGREGELDataTable = CType(MyBase.Clone,DIRECTELEVERINGREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIRECTELEVERINGREGELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDLR_SOORT = MyBase.Columns("DLR_SOORT")
            Me.columnDLR_ARTIKELNUMMER = MyBase.Columns("DLR_ARTIKELNUMMER")
            Me.columnDLR_ARTIKELEANCODE = MyBase.Columns("DLR_ARTIKELEANCODE")
            Me.columnDLR_ARTIKELNUMMERLEVERANCIER = MyBase.Columns("DLR_ARTIKELNUMMERLEVERANCIER")
            Me.columnDLR_BESTELNUMMER = MyBase.Columns("DLR_BESTELNUMMER")
            Me.columnDLR_BESTELREGELNUMMER = MyBase.Columns("DLR_BESTELREGELNUMMER")
            Me.columnDLR_PARTIJNUMMER = MyBase.Columns("DLR_PARTIJNUMMER")
            Me.columnDLR_INKOOPEENHEID = MyBase.Columns("DLR_INKOOPEENHEID")
            Me.columnDLR_VOORRAADEENHEDENININKOOPEENHEID = MyBase.Columns("DLR_VOORRAADEENHEDENININKOOPEENHEID")
            Me.columnDLR_AANTALONTVANGEN = MyBase.Columns("DLR_AANTALONTVANGEN")
            Me.columnDLR_INKOOPPRIJSPER = MyBase.Columns("DLR_INKOOPPRIJSPER")
            Me.columnDLR_PRIJS = MyBase.Columns("DLR_PRIJS")
            Me.columnDLR_KORTINGSBEDRAG = MyBase.Columns("DLR_KORTINGSBEDRAG")
            Me.columnDLR_KORTINGSPERCENTAGE = MyBase.Columns("DLR_KORTINGSPERCENTAGE")
            Me.columnDLR_BTWCODE = MyBase.Columns("DLR_BTWCODE")
            Me.columnDLR_AANTALCORRECTIE = MyBase.Columns("DLR_AANTALCORRECTIE")
            Me.columnDLR_OPMERKING = MyBase.Columns("DLR_OPMERKING")
            Me.columnDIRECTELEVERINGREGEL_Id = MyBase.Columns("DIRECTELEVERINGREGEL_Id")
            Me.columnDIRECTELEVERINGREGELS_Id = MyBase.Columns("DIRECTELEVERINGREGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDLR_SOORT = New Global.System.Data.DataColumn("DLR_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_SOORT)
            Me.columnDLR_ARTIKELNUMMER = New Global.System.Data.DataColumn("DLR_ARTIKELNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_ARTIKELNUMMER)
            Me.columnDLR_ARTIKELEANCODE = New Global.System.Data.DataColumn("DLR_ARTIKELEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_ARTIKELEANCODE)
            Me.columnDLR_ARTIKELNUMMERLEVERANCIER = New Global.System.Data.DataColumn("DLR_ARTIKELNUMMERLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_ARTIKELNUMMERLEVERANCIER)
            Me.columnDLR_BESTELNUMMER = New Global.System.Data.DataColumn("DLR_BESTELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_BESTELNUMMER)
            Me.columnDLR_BESTELREGELNUMMER = New Global.System.Data.DataColumn("DLR_BESTELREGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_BESTELREGELNUMMER)
            Me.columnDLR_PARTIJNUMMER = New Global.System.Data.DataColumn("DLR_PARTIJNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_PARTIJNUMMER)
            Me.columnDLR_INKOOPEENHEID = New Global.System.Data.DataColumn("DLR_INKOOPEENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_INKOOPEENHEID)
            Me.columnDLR_VOORRAADEENHEDENININKOOPEENHEID = New Global.System.Data.DataColumn("DLR_VOORRAADEENHEDENININKOOPEENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_VOORRAADEENHEDENININKOOPEENHEID)
            Me.columnDLR_AANTALONTVANGEN = New Global.System.Data.DataColumn("DLR_AANTALONTVANGEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_AANTALONTVANGEN)
            Me.columnDLR_INKOOPPRIJSPER = New Global.System.Data.DataColumn("DLR_INKOOPPRIJSPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_INKOOPPRIJSPER)
            Me.columnDLR_PRIJS = New Global.System.Data.DataColumn("DLR_PRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_PRIJS)
            Me.columnDLR_KORTINGSBEDRAG = New Global.System.Data.DataColumn("DLR_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_KORTINGSBEDRAG)
            Me.columnDLR_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("DLR_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_KORTINGSPERCENTAGE)
            Me.columnDLR_BTWCODE = New Global.System.Data.DataColumn("DLR_BTWCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_BTWCODE)
            Me.columnDLR_AANTALCORRECTIE = New Global.System.Data.DataColumn("DLR_AANTALCORRECTIE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_AANTALCORRECTIE)
            Me.columnDLR_OPMERKING = New Global.System.Data.DataColumn("DLR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLR_OPMERKING)
            Me.columnDIRECTELEVERINGREGEL_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGREGEL_Id)
            Me.columnDIRECTELEVERINGREGELS_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGREGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDIRECTELEVERINGREGEL_Id}, true))
            Me.columnDLR_SOORT.MaxLength = 3
            Me.columnDLR_ARTIKELNUMMER.MaxLength = 20
            Me.columnDLR_ARTIKELEANCODE.MaxLength = 14
            Me.columnDLR_ARTIKELNUMMERLEVERANCIER.MaxLength = 20
            Me.columnDLR_PARTIJNUMMER.MaxLength = 20
            Me.columnDLR_INKOOPEENHEID.MaxLength = 20
            Me.columnDIRECTELEVERINGREGEL_Id.AutoIncrement = true
            Me.columnDIRECTELEVERINGREGEL_Id.AllowDBNull = false
            Me.columnDIRECTELEVERINGREGEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIRECTELEVERINGREGELRow() As DIRECTELEVERINGREGELRow
            Return CType(Me.NewRow,DIRECTELEVERINGREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIRECTELEVERINGREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELRowChanged(Me, New DIRECTELEVERINGREGELRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIRECTELEVERINGREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELRowChanging(Me, New DIRECTELEVERINGREGELRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIRECTELEVERINGREGELRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELRowDeleted(Me, New DIRECTELEVERINGREGELRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIRECTELEVERINGREGELRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELRowDeleting(Me, New DIRECTELEVERINGREGELRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIRECTELEVERINGREGELRow(ByVal row As DIRECTELEVERINGREGELRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
