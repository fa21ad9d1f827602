Option Strict Off
Option Explicit On

Partial Public Class KING_JOURNAAL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOURNAALREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOURNAALREGELRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_VOLGNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_VOLGNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_REKENINGNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_REKENINGNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_BOEKDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_BOEKDATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_BOEKZIJDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_BOEKZIJDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_VALUTACODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_VALUTACODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_VALUTABEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_VALUTABEDRAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_OMSCHRIJVING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_FACTUURNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_FACTUURNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_FACTUURDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_FACTUURDATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_VERVALDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_VERVALDATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_BETALINGSKENMERKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_BETALINGSKENMERK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_AANTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_AANTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_ARCHIEFSTUK_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_ARCHIEFSTUK_NUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_ARCHIEFSTUK_EXTERN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_ARCHIEFSTUK_EXTERN_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_OPENSTAANDE_POST_GEFIATTEERDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_OPENSTAANDE_POST_GEFIATTEERD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOURNAALREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOURNAALREGEL_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOURNAALREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOURNAALREGELS_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOURNAALREGELRow
            Get
                Return CType(Me.Rows(index),JOURNAALREGELRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOURNAALREGELRowChanging As JOURNAALREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOURNAALREGELRowChanged As JOURNAALREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOURNAALREGELRowDeleting As JOURNAALREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOURNAALREGELRowDeleted As JOURNAALREGELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOURNAALREGELRow(ByVal row As JOURNAALREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOURNAALREGELRow(ByVal JR_VOLGNUMMER As Long, ByVal JR_REKENINGNUMMER As String, ByVal JR_BOEKDATUM As Date, ByVal JR_BOEKZIJDE As String, ByVal JR_VALUTACODE As String, ByVal JR_VALUTABEDRAG As Decimal, ByVal JR_OMSCHRIJVING As String, ByVal JR_FACTUURNUMMER As String, ByVal JR_FACTUURDATUM As Date, ByVal JR_VERVALDATUM As Date, ByVal JR_BETALINGSKENMERK As String, ByVal JR_AANTAL As Decimal, ByVal JR_ARCHIEFSTUK_NUMMER As String, ByVal JR_ARCHIEFSTUK_EXTERN_ID As String, ByVal JR_OPENSTAANDE_POST_GEFIATTEERD As String, ByVal JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR As String, ByVal JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP As Date, ByVal parentJOURNAALREGELSRowByJOURNAALREGELS_JOURNAALREGEL As JOURNAALREGELSRow) As JOURNAALREGELRow
            Dim rowJOURNAALREGELRow As JOURNAALREGELRow = CType(Me.NewRow,JOURNAALREGELRow)
            Dim columnValuesArray() As Object = New Object() {JR_VOLGNUMMER, JR_REKENINGNUMMER, JR_BOEKDATUM, JR_BOEKZIJDE, JR_VALUTACODE, JR_VALUTABEDRAG, JR_OMSCHRIJVING, JR_FACTUURNUMMER, JR_FACTUURDATUM, JR_VERVALDATUM, JR_BETALINGSKENMERK, JR_AANTAL, JR_ARCHIEFSTUK_NUMMER, JR_ARCHIEFSTUK_EXTERN_ID, JR_OPENSTAANDE_POST_GEFIATTEERD, JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR, JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP, Nothing, Nothing}
            If (Not (parentJOURNAALREGELSRowByJOURNAALREGELS_JOURNAALREGEL) Is Nothing) Then
                columnValuesArray(18) = parentJOURNAALREGELSRowByJOURNAALREGELS_JOURNAALREGEL(0)
            End If
            rowJOURNAALREGELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOURNAALREGELRow)
            Return rowJOURNAALREGELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOURNAALREGELDataTable = CType(MyBase.Clone,JOURNAALREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOURNAALREGELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJR_VOLGNUMMER = MyBase.Columns("JR_VOLGNUMMER")
            Me.columnJR_REKENINGNUMMER = MyBase.Columns("JR_REKENINGNUMMER")
            Me.columnJR_BOEKDATUM = MyBase.Columns("JR_BOEKDATUM")
            Me.columnJR_BOEKZIJDE = MyBase.Columns("JR_BOEKZIJDE")
            Me.columnJR_VALUTACODE = MyBase.Columns("JR_VALUTACODE")
            Me.columnJR_VALUTABEDRAG = MyBase.Columns("JR_VALUTABEDRAG")
            Me.columnJR_OMSCHRIJVING = MyBase.Columns("JR_OMSCHRIJVING")
            Me.columnJR_FACTUURNUMMER = MyBase.Columns("JR_FACTUURNUMMER")
            Me.columnJR_FACTUURDATUM = MyBase.Columns("JR_FACTUURDATUM")
            Me.columnJR_VERVALDATUM = MyBase.Columns("JR_VERVALDATUM")
            Me.columnJR_BETALINGSKENMERK = MyBase.Columns("JR_BETALINGSKENMERK")
            Me.columnJR_AANTAL = MyBase.Columns("JR_AANTAL")
            Me.columnJR_ARCHIEFSTUK_NUMMER = MyBase.Columns("JR_ARCHIEFSTUK_NUMMER")
            Me.columnJR_ARCHIEFSTUK_EXTERN_ID = MyBase.Columns("JR_ARCHIEFSTUK_EXTERN_ID")
            Me.columnJR_OPENSTAANDE_POST_GEFIATTEERD = MyBase.Columns("JR_OPENSTAANDE_POST_GEFIATTEERD")
            Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR = MyBase.Columns("JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR")
            Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP = MyBase.Columns("JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP")
            Me.columnJOURNAALREGEL_Id = MyBase.Columns("JOURNAALREGEL_Id")
            Me.columnJOURNAALREGELS_Id = MyBase.Columns("JOURNAALREGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJR_VOLGNUMMER = New Global.System.Data.DataColumn("JR_VOLGNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_VOLGNUMMER)
            Me.columnJR_REKENINGNUMMER = New Global.System.Data.DataColumn("JR_REKENINGNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_REKENINGNUMMER)
            Me.columnJR_BOEKDATUM = New Global.System.Data.DataColumn("JR_BOEKDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_BOEKDATUM)
            Me.columnJR_BOEKZIJDE = New Global.System.Data.DataColumn("JR_BOEKZIJDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_BOEKZIJDE)
            Me.columnJR_VALUTACODE = New Global.System.Data.DataColumn("JR_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_VALUTACODE)
            Me.columnJR_VALUTABEDRAG = New Global.System.Data.DataColumn("JR_VALUTABEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_VALUTABEDRAG)
            Me.columnJR_OMSCHRIJVING = New Global.System.Data.DataColumn("JR_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_OMSCHRIJVING)
            Me.columnJR_FACTUURNUMMER = New Global.System.Data.DataColumn("JR_FACTUURNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_FACTUURNUMMER)
            Me.columnJR_FACTUURDATUM = New Global.System.Data.DataColumn("JR_FACTUURDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_FACTUURDATUM)
            Me.columnJR_VERVALDATUM = New Global.System.Data.DataColumn("JR_VERVALDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_VERVALDATUM)
            Me.columnJR_BETALINGSKENMERK = New Global.System.Data.DataColumn("JR_BETALINGSKENMERK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_BETALINGSKENMERK)
            Me.columnJR_AANTAL = New Global.System.Data.DataColumn("JR_AANTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_AANTAL)
            Me.columnJR_ARCHIEFSTUK_NUMMER = New Global.System.Data.DataColumn("JR_ARCHIEFSTUK_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_ARCHIEFSTUK_NUMMER)
            Me.columnJR_ARCHIEFSTUK_EXTERN_ID = New Global.System.Data.DataColumn("JR_ARCHIEFSTUK_EXTERN_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_ARCHIEFSTUK_EXTERN_ID)
            Me.columnJR_OPENSTAANDE_POST_GEFIATTEERD = New Global.System.Data.DataColumn("JR_OPENSTAANDE_POST_GEFIATTEERD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_OPENSTAANDE_POST_GEFIATTEERD)
            Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR = New Global.System.Data.DataColumn("JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR)
            Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP = New Global.System.Data.DataColumn("JR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_OP)
            Me.columnJOURNAALREGEL_Id = New Global.System.Data.DataColumn("JOURNAALREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnJOURNAALREGEL_Id)
            Me.columnJOURNAALREGELS_Id = New Global.System.Data.DataColumn("JOURNAALREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnJOURNAALREGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJOURNAALREGEL_Id}, true))
            Me.columnJR_REKENINGNUMMER.AllowDBNull = false
            Me.columnJR_REKENINGNUMMER.MaxLength = 28
            Me.columnJR_BOEKZIJDE.AllowDBNull = false
            Me.columnJR_VALUTACODE.AllowDBNull = false
            Me.columnJR_VALUTACODE.MaxLength = 3
            Me.columnJR_VALUTABEDRAG.AllowDBNull = false
            Me.columnJR_OMSCHRIJVING.MaxLength = 40
            Me.columnJR_FACTUURNUMMER.MaxLength = 40
            Me.columnJR_BETALINGSKENMERK.MaxLength = 24
            Me.columnJR_ARCHIEFSTUK_NUMMER.MaxLength = 20
            Me.columnJR_ARCHIEFSTUK_EXTERN_ID.MaxLength = 20
            Me.columnJR_OPENSTAANDE_POST_FIATTERING_GEWIJZIGD_DOOR.MaxLength = 40
            Me.columnJOURNAALREGEL_Id.AutoIncrement = true
            Me.columnJOURNAALREGEL_Id.AllowDBNull = false
            Me.columnJOURNAALREGEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOURNAALREGELRow() As JOURNAALREGELRow
            Return CType(Me.NewRow,JOURNAALREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOURNAALREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOURNAALREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOURNAALREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent JOURNAALREGELRowChanged(Me, New JOURNAALREGELRowChangeEvent(CType(e.Row,JOURNAALREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOURNAALREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent JOURNAALREGELRowChanging(Me, New JOURNAALREGELRowChangeEvent(CType(e.Row,JOURNAALREGELRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
