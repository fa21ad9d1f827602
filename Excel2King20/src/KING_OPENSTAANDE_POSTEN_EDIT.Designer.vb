Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data. No piece of this dataset is in the first commit:
'''it is written from its caller (KingOpenstaandePostEdit.vb), which names no data column: the columns are inferred
'''from the table names and from sibling tables.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_OPENSTAANDE_POSTEN_EDIT")>  _
Public Class KING_OPENSTAANDE_POSTEN_EDIT
    Inherits Global.System.Data.DataSet
    
    Private tableOPENSTAANDE_POSTEN As OPENSTAANDE_POSTENDataTable
    
    Private tableOPENSTAANDE_POST As OPENSTAANDE_POSTDataTable
    
    Private relationOPENSTAANDE_POSTEN_OPENSTAANDE_POST As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property OPENSTAANDE_POSTEN() As OPENSTAANDE_POSTENDataTable
        Get
            Return Me.tableOPENSTAANDE_POSTEN
        End Get
    End Property
    
    Public ReadOnly Property OPENSTAANDE_POST() As OPENSTAANDE_POSTDataTable
        Get
            Return Me.tableOPENSTAANDE_POST
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_OPENSTAANDE_POSTEN_EDIT = CType(MyBase.Clone,KING_OPENSTAANDE_POSTEN_EDIT)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableOPENSTAANDE_POSTEN = CType(MyBase.Tables("OPENSTAANDE_POSTEN"),OPENSTAANDE_POSTENDataTable)
        If (Not (Me.tableOPENSTAANDE_POSTEN) Is Nothing) Then
            Me.tableOPENSTAANDE_POSTEN.InitVars
        End If
        Me.tableOPENSTAANDE_POST = CType(MyBase.Tables("OPENSTAANDE_POST"),OPENSTAANDE_POSTDataTable)
        If (Not (Me.tableOPENSTAANDE_POST) Is Nothing) Then
            Me.tableOPENSTAANDE_POST.InitVars
        End If
        Me.relationOPENSTAANDE_POSTEN_OPENSTAANDE_POST = Me.Relations("OPENSTAANDE_POSTEN_OPENSTAANDE_POST")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "KING_OPENSTAANDE_POSTEN_EDIT"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableOPENSTAANDE_POSTEN = New OPENSTAANDE_POSTENDataTable()
        MyBase.Tables.Add(Me.tableOPENSTAANDE_POSTEN)
        Me.tableOPENSTAANDE_POST = New OPENSTAANDE_POSTDataTable()
        MyBase.Tables.Add(Me.tableOPENSTAANDE_POST)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("OPENSTAANDE_POSTEN_OPENSTAANDE_POST", New Global.System.Data.DataColumn() {Me.tableOPENSTAANDE_POSTEN.OPENSTAANDE_POSTEN_IDColumn}, New Global.System.Data.DataColumn() {Me.tableOPENSTAANDE_POST.OPENSTAANDE_POSTEN_IDColumn})
        Me.tableOPENSTAANDE_POST.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationOPENSTAANDE_POSTEN_OPENSTAANDE_POST = New Global.System.Data.DataRelation("OPENSTAANDE_POSTEN_OPENSTAANDE_POST", New Global.System.Data.DataColumn() {Me.tableOPENSTAANDE_POSTEN.OPENSTAANDE_POSTEN_IDColumn}, New Global.System.Data.DataColumn() {Me.tableOPENSTAANDE_POST.OPENSTAANDE_POSTEN_IDColumn}, false)
        Me.relationOPENSTAANDE_POSTEN_OPENSTAANDE_POST.Nested = true
        Me.Relations.Add(Me.relationOPENSTAANDE_POSTEN_OPENSTAANDE_POST)
    End Sub
    
    Public Delegate Sub OPENSTAANDE_POSTENRowChangeEventHandler(ByVal sender As Object, ByVal e As OPENSTAANDE_POSTENRowChangeEvent)
    
    Public Delegate Sub OPENSTAANDE_POSTRowChangeEventHandler(ByVal sender As Object, ByVal e As OPENSTAANDE_POSTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class OPENSTAANDE_POSTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of OPENSTAANDE_POSTENRow)
        
        Private columnOPENSTAANDE_POSTEN_ID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OPENSTAANDE_POSTEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property OPENSTAANDE_POSTEN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPENSTAANDE_POSTEN_ID
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPENSTAANDE_POSTENRow
            Get
                Return CType(Me.Rows(index),OPENSTAANDE_POSTENRow)
            End Get
        End Property
        
        Public Event OPENSTAANDE_POSTENRowChanging As OPENSTAANDE_POSTENRowChangeEventHandler
        
        Public Event OPENSTAANDE_POSTENRowChanged As OPENSTAANDE_POSTENRowChangeEventHandler
        
        Public Overloads Sub AddOPENSTAANDE_POSTENRow(ByVal row As OPENSTAANDE_POSTENRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewOPENSTAANDE_POSTENRow() As OPENSTAANDE_POSTENRow
            Return CType(Me.NewRow,OPENSTAANDE_POSTENRow)
        End Function
        
        Public Sub RemoveOPENSTAANDE_POSTENRow(ByVal row As OPENSTAANDE_POSTENRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPENSTAANDE_POSTENDataTable = CType(MyBase.Clone,OPENSTAANDE_POSTENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPENSTAANDE_POSTENDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnOPENSTAANDE_POSTEN_ID = MyBase.Columns("OPENSTAANDE_POSTEN_ID")
        End Sub
        
        Private Sub InitClass()
            Me.columnOPENSTAANDE_POSTEN_ID = New Global.System.Data.DataColumn("OPENSTAANDE_POSTEN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnOPENSTAANDE_POSTEN_ID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOPENSTAANDE_POSTEN_ID}, true))
            Me.columnOPENSTAANDE_POSTEN_ID.AutoIncrement = true
            Me.columnOPENSTAANDE_POSTEN_ID.AllowDBNull = false
            Me.columnOPENSTAANDE_POSTEN_ID.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OPENSTAANDE_POSTENRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OPENSTAANDE_POSTENRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OPENSTAANDE_POSTENRowChangedEvent) Is Nothing) Then
                RaiseEvent OPENSTAANDE_POSTENRowChanged(Me, New OPENSTAANDE_POSTENRowChangeEvent(CType(e.Row,OPENSTAANDE_POSTENRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OPENSTAANDE_POSTENRowChangingEvent) Is Nothing) Then
                RaiseEvent OPENSTAANDE_POSTENRowChanging(Me, New OPENSTAANDE_POSTENRowChangeEvent(CType(e.Row,OPENSTAANDE_POSTENRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class OPENSTAANDE_POSTDataTable
        Inherits Global.System.Data.TypedTableBase(Of OPENSTAANDE_POSTRow)
        
        Private columnOSP_REKENINGNUMMER As Global.System.Data.DataColumn
        
        Private columnOSP_FACTUURNUMMER As Global.System.Data.DataColumn
        
        Private columnOSP_VERVALDATUM As Global.System.Data.DataColumn
        
        Private columnOSP_BETALINGSKENMERK As Global.System.Data.DataColumn
        
        Private columnOSP_GEFIATTEERD As Global.System.Data.DataColumn
        
        Private columnOPENSTAANDE_POSTEN_ID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OPENSTAANDE_POST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property OPENSTAANDE_POSTEN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPENSTAANDE_POSTEN_ID
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPENSTAANDE_POSTRow
            Get
                Return CType(Me.Rows(index),OPENSTAANDE_POSTRow)
            End Get
        End Property
        
        Public Event OPENSTAANDE_POSTRowChanging As OPENSTAANDE_POSTRowChangeEventHandler
        
        Public Event OPENSTAANDE_POSTRowChanged As OPENSTAANDE_POSTRowChangeEventHandler
        
        Public Overloads Sub AddOPENSTAANDE_POSTRow(ByVal row As OPENSTAANDE_POSTRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewOPENSTAANDE_POSTRow() As OPENSTAANDE_POSTRow
            Return CType(Me.NewRow,OPENSTAANDE_POSTRow)
        End Function
        
        Public Sub RemoveOPENSTAANDE_POSTRow(ByVal row As OPENSTAANDE_POSTRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPENSTAANDE_POSTDataTable = CType(MyBase.Clone,OPENSTAANDE_POSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPENSTAANDE_POSTDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnOSP_REKENINGNUMMER = MyBase.Columns("OSP_REKENINGNUMMER")
            Me.columnOSP_FACTUURNUMMER = MyBase.Columns("OSP_FACTUURNUMMER")
            Me.columnOSP_VERVALDATUM = MyBase.Columns("OSP_VERVALDATUM")
            Me.columnOSP_BETALINGSKENMERK = MyBase.Columns("OSP_BETALINGSKENMERK")
            Me.columnOSP_GEFIATTEERD = MyBase.Columns("OSP_GEFIATTEERD")
            Me.columnOPENSTAANDE_POSTEN_ID = MyBase.Columns("OPENSTAANDE_POSTEN_ID")
        End Sub
        
        Private Sub InitClass()
            Me.columnOSP_REKENINGNUMMER = New Global.System.Data.DataColumn("OSP_REKENINGNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSP_REKENINGNUMMER)
            Me.columnOSP_FACTUURNUMMER = New Global.System.Data.DataColumn("OSP_FACTUURNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSP_FACTUURNUMMER)
            Me.columnOSP_VERVALDATUM = New Global.System.Data.DataColumn("OSP_VERVALDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSP_VERVALDATUM)
            Me.columnOSP_BETALINGSKENMERK = New Global.System.Data.DataColumn("OSP_BETALINGSKENMERK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSP_BETALINGSKENMERK)
            Me.columnOSP_GEFIATTEERD = New Global.System.Data.DataColumn("OSP_GEFIATTEERD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOSP_GEFIATTEERD)
            Me.columnOPENSTAANDE_POSTEN_ID = New Global.System.Data.DataColumn("OPENSTAANDE_POSTEN_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnOPENSTAANDE_POSTEN_ID)
            Me.columnOSP_REKENINGNUMMER.MaxLength = 28
            Me.columnOSP_FACTUURNUMMER.MaxLength = 40
            Me.columnOSP_BETALINGSKENMERK.MaxLength = 24
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OPENSTAANDE_POSTRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OPENSTAANDE_POSTRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OPENSTAANDE_POSTRowChangedEvent) Is Nothing) Then
                RaiseEvent OPENSTAANDE_POSTRowChanged(Me, New OPENSTAANDE_POSTRowChangeEvent(CType(e.Row,OPENSTAANDE_POSTRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OPENSTAANDE_POSTRowChangingEvent) Is Nothing) Then
                RaiseEvent OPENSTAANDE_POSTRowChanging(Me, New OPENSTAANDE_POSTRowChangeEvent(CType(e.Row,OPENSTAANDE_POSTRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OPENSTAANDE_POSTENRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPENSTAANDE_POSTEN As OPENSTAANDE_POSTENDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPENSTAANDE_POSTEN = CType(Me.Table,OPENSTAANDE_POSTENDataTable)
        End Sub
        
        Public Property OPENSTAANDE_POSTEN_ID() As Integer
            Get
                Return CType(Me(Me.tableOPENSTAANDE_POSTEN.OPENSTAANDE_POSTEN_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableOPENSTAANDE_POSTEN.OPENSTAANDE_POSTEN_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OPENSTAANDE_POSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPENSTAANDE_POST As OPENSTAANDE_POSTDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPENSTAANDE_POST = CType(Me.Table,OPENSTAANDE_POSTDataTable)
        End Sub
        
        Public Property OPENSTAANDE_POSTEN_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOPENSTAANDE_POST.OPENSTAANDE_POSTEN_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPENSTAANDE_POSTEN_ID' in table 'OPENSTAANDE_POST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPENSTAANDE_POST.OPENSTAANDE_POSTEN_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class OPENSTAANDE_POSTENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OPENSTAANDE_POSTENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As OPENSTAANDE_POSTENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As OPENSTAANDE_POSTENRow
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
    Public Class OPENSTAANDE_POSTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OPENSTAANDE_POSTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As OPENSTAANDE_POSTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As OPENSTAANDE_POSTRow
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
