Option Strict Off
Option Explicit On

' The parts of the KING_JOURNAAL typed DataSet that the first commit lacks
' (the DataSet class is in KING_JOURNAAL.Designer.vb, the other pieces in KING_JOURNAAL.2-7), in the
' style of the generated code, with the members those pieces and KingJournaal.vb use.
Partial Public Class KING_JOURNAAL

    Public Delegate Sub BOEKINGSGANGENRowChangeEventHandler(ByVal sender As Object, ByVal e As BOEKINGSGANGENRowChangeEvent)

    Public Delegate Sub BOEKINGSGANGRowChangeEventHandler(ByVal sender As Object, ByVal e As BOEKINGSGANGRowChangeEvent)

    Public Delegate Sub JOURNAALPOSTENRowChangeEventHandler(ByVal sender As Object, ByVal e As JOURNAALPOSTENRowChangeEvent)

    Public Delegate Sub JOURNAALPOSTRowChangeEventHandler(ByVal sender As Object, ByVal e As JOURNAALPOSTRowChangeEvent)

    Public Delegate Sub JOURNAALREGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As JOURNAALREGELSRowChangeEvent)

    Public Delegate Sub JOURNAALREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As JOURNAALREGELRowChangeEvent)

    Public Delegate Sub HULPREKENINGRowChangeEventHandler(ByVal sender As Object, ByVal e As HULPREKENINGRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class BOEKINGSGANGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of BOEKINGSGANGENRow)

        Private columnBOEKINGSGANGEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BOEKINGSGANGEN"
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

        Public ReadOnly Property BOEKINGSGANGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOEKINGSGANGEN_Id
            End Get
        End Property

        Public Event BOEKINGSGANGENRowChanging As BOEKINGSGANGENRowChangeEventHandler

        Public Event BOEKINGSGANGENRowChanged As BOEKINGSGANGENRowChangeEventHandler

        Public Event BOEKINGSGANGENRowDeleting As BOEKINGSGANGENRowChangeEventHandler

        Public Event BOEKINGSGANGENRowDeleted As BOEKINGSGANGENRowChangeEventHandler

        Public Overloads Sub AddBOEKINGSGANGENRow(ByVal row As BOEKINGSGANGENRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BOEKINGSGANGENDataTable = CType(MyBase.Clone, BOEKINGSGANGENDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BOEKINGSGANGENDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBOEKINGSGANGEN_Id = MyBase.Columns("BOEKINGSGANGEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnBOEKINGSGANGEN_Id = New Global.System.Data.DataColumn("BOEKINGSGANGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnBOEKINGSGANGEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBOEKINGSGANGEN_Id}, true))
            Me.columnBOEKINGSGANGEN_Id.AutoIncrement = true
            Me.columnBOEKINGSGANGEN_Id.AllowDBNull = false
            Me.columnBOEKINGSGANGEN_Id.Unique = true
        End Sub

        Public Function NewBOEKINGSGANGENRow() As BOEKINGSGANGENRow
            Return CType(Me.NewRow, BOEKINGSGANGENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BOEKINGSGANGENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BOEKINGSGANGENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BOEKINGSGANGENRowChangedEvent) Is Nothing) Then
                RaiseEvent BOEKINGSGANGENRowChanged(Me, New BOEKINGSGANGENRowChangeEvent(CType(e.Row, BOEKINGSGANGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BOEKINGSGANGENRowChangingEvent) Is Nothing) Then
                RaiseEvent BOEKINGSGANGENRowChanging(Me, New BOEKINGSGANGENRowChangeEvent(CType(e.Row, BOEKINGSGANGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BOEKINGSGANGENRowDeletedEvent) Is Nothing) Then
                RaiseEvent BOEKINGSGANGENRowDeleted(Me, New BOEKINGSGANGENRowChangeEvent(CType(e.Row, BOEKINGSGANGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BOEKINGSGANGENRowDeletingEvent) Is Nothing) Then
                RaiseEvent BOEKINGSGANGENRowDeleting(Me, New BOEKINGSGANGENRowChangeEvent(CType(e.Row, BOEKINGSGANGENRow), e.Action))
            End If
        End Sub

        Public Sub RemoveBOEKINGSGANGENRow(ByVal row As BOEKINGSGANGENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class BOEKINGSGANGDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "BOEKINGSGANG"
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

        Public ReadOnly Property BG_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBG_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property BG_DEFINITIEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBG_DEFINITIEF
            End Get
        End Property

        Public ReadOnly Property BOEKINGSGANG_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOEKINGSGANG_Id
            End Get
        End Property

        Public ReadOnly Property BOEKINGSGANGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOEKINGSGANGEN_Id
            End Get
        End Property

        Public Event BOEKINGSGANGRowChanging As BOEKINGSGANGRowChangeEventHandler

        Public Event BOEKINGSGANGRowChanged As BOEKINGSGANGRowChangeEventHandler
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOURNAALREGELRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOURNAALREGEL = CType(Me.Table, JOURNAALREGELDataTable)
        End Sub

        Public Property JOURNAALREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tableJOURNAALREGEL.JOURNAALREGEL_IdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOURNAALREGEL.JOURNAALREGEL_IdColumn) = value
            End Set
        End Property

        Public Property JOURNAALREGELS_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableJOURNAALREGEL.JOURNAALREGELS_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOURNAALREGELS_Id' in table 'JOURNAALREGEL' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOURNAALREGEL.JOURNAALREGELS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class HULPREKENINGRow
        Inherits Global.System.Data.DataRow

        Private tableHULPREKENING As HULPREKENINGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHULPREKENING = CType(Me.Table, HULPREKENINGDataTable)
        End Sub

        Public Property JOURNAALREGEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableHULPREKENING.JOURNAALREGEL_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOURNAALREGEL_Id' in table 'HULPREKENING' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableHULPREKENING.JOURNAALREGEL_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class BOEKINGSGANGENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BOEKINGSGANGENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BOEKINGSGANGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BOEKINGSGANGENRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class BOEKINGSGANGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BOEKINGSGANGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BOEKINGSGANGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BOEKINGSGANGRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class JOURNAALPOSTENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As JOURNAALPOSTENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As JOURNAALPOSTENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As JOURNAALPOSTENRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class JOURNAALPOSTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As JOURNAALPOSTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As JOURNAALPOSTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As JOURNAALPOSTRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class JOURNAALREGELSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As JOURNAALREGELSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As JOURNAALREGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As JOURNAALREGELSRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class JOURNAALREGELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As JOURNAALREGELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As JOURNAALREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As JOURNAALREGELRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class HULPREKENINGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HULPREKENINGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As HULPREKENINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As HULPREKENINGRow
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
