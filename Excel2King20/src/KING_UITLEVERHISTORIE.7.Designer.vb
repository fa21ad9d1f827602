Option Strict Off
Option Explicit On

' Rest of KING_UITLEVERHISTORIE (the pieces in KING_UITLEVERHISTORIE*.Designer.vb), written in the style of
' the generated code: the members of ORDERCOLLI and ORDERCOLLO that no piece holds, and the change-event
' classes of all six tables.
Partial Public Class KING_UITLEVERHISTORIE
    Inherits Global.System.Data.DataSet

    Partial Public Class ORDERCOLLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERCOLLIRow)

        Public Event ORDERCOLLIRowChanging As ORDERCOLLIRowChangeEventHandler

        Public Event ORDERCOLLIRowChanged As ORDERCOLLIRowChangeEventHandler

        Public Event ORDERCOLLIRowDeleting As ORDERCOLLIRowChangeEventHandler

        Public Event ORDERCOLLIRowDeleted As ORDERCOLLIRowChangeEventHandler

        Public Overloads Sub AddORDERCOLLIRow(ByVal row As ORDERCOLLIRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORDERCOLLI_Id = MyBase.Columns("ORDERCOLLI_Id")
            Me.columnORDER_Id = MyBase.Columns("ORDER_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORDERCOLLI_Id = New Global.System.Data.DataColumn("ORDERCOLLI_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERCOLLI_Id)
            Me.columnORDER_Id = New Global.System.Data.DataColumn("ORDER_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDER_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERCOLLI_Id}, true))
            Me.columnORDERCOLLI_Id.AutoIncrement = true
            Me.columnORDERCOLLI_Id.AllowDBNull = false
            Me.columnORDERCOLLI_Id.Unique = true
        End Sub

        Public Function NewORDERCOLLIRow() As ORDERCOLLIRow
            Return CType(Me.NewRow,ORDERCOLLIRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERCOLLIRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERCOLLIRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERCOLLIRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLIRowChanged(Me, New ORDERCOLLIRowChangeEvent(CType(e.Row,ORDERCOLLIRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERCOLLIRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLIRowChanging(Me, New ORDERCOLLIRowChangeEvent(CType(e.Row,ORDERCOLLIRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERCOLLIRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLIRowDeleted(Me, New ORDERCOLLIRowChangeEvent(CType(e.Row,ORDERCOLLIRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERCOLLIRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLIRowDeleting(Me, New ORDERCOLLIRowChangeEvent(CType(e.Row,ORDERCOLLIRow), e.Action))
            End If
        End Sub

        Public Sub RemoveORDERCOLLIRow(ByVal row As ORDERCOLLIRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERCOLLODataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERCOLLORow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERCOLLO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property COLLO_REGELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_REGELNUMMER
            End Get
        End Property

        Public ReadOnly Property COLLO_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_TYPE
            End Get
        End Property

        Public ReadOnly Property COLLO_TYPE_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_TYPE_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property COLLO_CODE_BIJ_VERVOERDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_CODE_BIJ_VERVOERDER
            End Get
        End Property

        Public ReadOnly Property COLLO_AANTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_AANTAL
            End Get
        End Property

        Public ReadOnly Property COLLO_GEWICHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_GEWICHT
            End Get
        End Property

        Public ReadOnly Property COLLO_VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_VOLUME
            End Get
        End Property

        Public ReadOnly Property COLLO_HOOGTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_HOOGTE
            End Get
        End Property

        Public ReadOnly Property COLLO_BREEDTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_BREEDTE
            End Get
        End Property

        Public ReadOnly Property COLLO_DIEPTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_DIEPTE
            End Get
        End Property

        Public ReadOnly Property COLLO_LENGTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_LENGTE
            End Get
        End Property

        Public ReadOnly Property COLLO_LENGTE_EENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_LENGTE_EENHEID
            End Get
        End Property

        Public ReadOnly Property COLLO_TRACKTRACE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_TRACKTRACE_CODE
            End Get
        End Property

        Public ReadOnly Property COLLO_TRACKTRACE_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_TRACKTRACE_URL
            End Get
        End Property

        Public ReadOnly Property COLLO_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLLO_OPMERKING
            End Get
        End Property

        Public ReadOnly Property ORDERCOLLI_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERCOLLI_Id
            End Get
        End Property

        Public Event ORDERCOLLORowChanging As ORDERCOLLORowChangeEventHandler
    End Class

    Public Delegate Sub PAKBONNENRowChangeEventHandler(ByVal sender As Object, ByVal e As PAKBONNENRowChangeEvent)

    Public Class PAKBONNENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PAKBONNENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PAKBONNENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PAKBONNENRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub PAKBONRowChangeEventHandler(ByVal sender As Object, ByVal e As PAKBONRowChangeEvent)

    Public Class PAKBONRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PAKBONRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PAKBONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PAKBONRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERSRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERSRowChangeEvent)

    Public Class ORDERSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERRowChangeEvent)

    Public Class ORDERRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERCOLLIRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERCOLLIRowChangeEvent)

    Public Class ORDERCOLLIRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERCOLLIRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERCOLLIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERCOLLIRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERCOLLORowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERCOLLORowChangeEvent)

    Public Class ORDERCOLLORowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERCOLLORow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERCOLLORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERCOLLORow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
