Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data. No piece of this dataset is in the first commit:
'''it is written from its caller (KingKostendragers.vb), which names no data column: the columns are inferred
'''from the table names and from sibling tables.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_KOSTENDRAGERS")>  _
Public Class KING_KOSTENDRAGERS
    Inherits Global.System.Data.DataSet
    
    Private tableKOSTENDRAGERS As KOSTENDRAGERSDataTable
    
    Private tableKOSTENDRAGER As KOSTENDRAGERDataTable
    
    Private relationKOSTENDRAGERS_KOSTENDRAGER As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property KOSTENDRAGERS() As KOSTENDRAGERSDataTable
        Get
            Return Me.tableKOSTENDRAGERS
        End Get
    End Property
    
    Public ReadOnly Property KOSTENDRAGER() As KOSTENDRAGERDataTable
        Get
            Return Me.tableKOSTENDRAGER
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_KOSTENDRAGERS = CType(MyBase.Clone,KING_KOSTENDRAGERS)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableKOSTENDRAGERS = CType(MyBase.Tables("KOSTENDRAGERS"),KOSTENDRAGERSDataTable)
        If (Not (Me.tableKOSTENDRAGERS) Is Nothing) Then
            Me.tableKOSTENDRAGERS.InitVars
        End If
        Me.tableKOSTENDRAGER = CType(MyBase.Tables("KOSTENDRAGER"),KOSTENDRAGERDataTable)
        If (Not (Me.tableKOSTENDRAGER) Is Nothing) Then
            Me.tableKOSTENDRAGER.InitVars
        End If
        Me.relationKOSTENDRAGERS_KOSTENDRAGER = Me.Relations("KOSTENDRAGERS_KOSTENDRAGER")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "KING_KOSTENDRAGERS"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableKOSTENDRAGERS = New KOSTENDRAGERSDataTable()
        MyBase.Tables.Add(Me.tableKOSTENDRAGERS)
        Me.tableKOSTENDRAGER = New KOSTENDRAGERDataTable()
        MyBase.Tables.Add(Me.tableKOSTENDRAGER)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("KOSTENDRAGERS_KOSTENDRAGER", New Global.System.Data.DataColumn() {Me.tableKOSTENDRAGERS.KOSTENDRAGERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableKOSTENDRAGER.KOSTENDRAGERS_IdColumn})
        Me.tableKOSTENDRAGER.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationKOSTENDRAGERS_KOSTENDRAGER = New Global.System.Data.DataRelation("KOSTENDRAGERS_KOSTENDRAGER", New Global.System.Data.DataColumn() {Me.tableKOSTENDRAGERS.KOSTENDRAGERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableKOSTENDRAGER.KOSTENDRAGERS_IdColumn}, false)
        Me.relationKOSTENDRAGERS_KOSTENDRAGER.Nested = true
        Me.Relations.Add(Me.relationKOSTENDRAGERS_KOSTENDRAGER)
    End Sub
    
    Public Delegate Sub KOSTENDRAGERSRowChangeEventHandler(ByVal sender As Object, ByVal e As KOSTENDRAGERSRowChangeEvent)
    
    Public Delegate Sub KOSTENDRAGERRowChangeEventHandler(ByVal sender As Object, ByVal e As KOSTENDRAGERRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class KOSTENDRAGERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOSTENDRAGERSRow)
        
        Private columnKOSTENDRAGERS_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "KOSTENDRAGERS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property KOSTENDRAGERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOSTENDRAGERS_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As KOSTENDRAGERSRow
            Get
                Return CType(Me.Rows(index),KOSTENDRAGERSRow)
            End Get
        End Property
        
        Public Event KOSTENDRAGERSRowChanging As KOSTENDRAGERSRowChangeEventHandler
        
        Public Event KOSTENDRAGERSRowChanged As KOSTENDRAGERSRowChangeEventHandler
        
        Public Overloads Sub AddKOSTENDRAGERSRow(ByVal row As KOSTENDRAGERSRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewKOSTENDRAGERSRow() As KOSTENDRAGERSRow
            Return CType(Me.NewRow,KOSTENDRAGERSRow)
        End Function
        
        Public Sub RemoveKOSTENDRAGERSRow(ByVal row As KOSTENDRAGERSRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KOSTENDRAGERSDataTable = CType(MyBase.Clone,KOSTENDRAGERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KOSTENDRAGERSDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnKOSTENDRAGERS_Id = MyBase.Columns("KOSTENDRAGERS_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnKOSTENDRAGERS_Id = New Global.System.Data.DataColumn("KOSTENDRAGERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnKOSTENDRAGERS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKOSTENDRAGERS_Id}, true))
            Me.columnKOSTENDRAGERS_Id.AutoIncrement = true
            Me.columnKOSTENDRAGERS_Id.AllowDBNull = false
            Me.columnKOSTENDRAGERS_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KOSTENDRAGERSRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KOSTENDRAGERSRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KOSTENDRAGERSRowChangedEvent) Is Nothing) Then
                RaiseEvent KOSTENDRAGERSRowChanged(Me, New KOSTENDRAGERSRowChangeEvent(CType(e.Row,KOSTENDRAGERSRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KOSTENDRAGERSRowChangingEvent) Is Nothing) Then
                RaiseEvent KOSTENDRAGERSRowChanging(Me, New KOSTENDRAGERSRowChangeEvent(CType(e.Row,KOSTENDRAGERSRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class KOSTENDRAGERDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOSTENDRAGERRow)
        
        Private columnKD_NUMMER As Global.System.Data.DataColumn
        
        Private columnKD_ZOEKCODE As Global.System.Data.DataColumn
        
        Private columnKD_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnKOSTENDRAGERS_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "KOSTENDRAGER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property KOSTENDRAGERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOSTENDRAGERS_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As KOSTENDRAGERRow
            Get
                Return CType(Me.Rows(index),KOSTENDRAGERRow)
            End Get
        End Property
        
        Public Event KOSTENDRAGERRowChanging As KOSTENDRAGERRowChangeEventHandler
        
        Public Event KOSTENDRAGERRowChanged As KOSTENDRAGERRowChangeEventHandler
        
        Public Overloads Sub AddKOSTENDRAGERRow(ByVal row As KOSTENDRAGERRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewKOSTENDRAGERRow() As KOSTENDRAGERRow
            Return CType(Me.NewRow,KOSTENDRAGERRow)
        End Function
        
        Public Sub RemoveKOSTENDRAGERRow(ByVal row As KOSTENDRAGERRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KOSTENDRAGERDataTable = CType(MyBase.Clone,KOSTENDRAGERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KOSTENDRAGERDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnKD_NUMMER = MyBase.Columns("KD_NUMMER")
            Me.columnKD_ZOEKCODE = MyBase.Columns("KD_ZOEKCODE")
            Me.columnKD_OMSCHRIJVING = MyBase.Columns("KD_OMSCHRIJVING")
            Me.columnKOSTENDRAGERS_Id = MyBase.Columns("KOSTENDRAGERS_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnKD_NUMMER = New Global.System.Data.DataColumn("KD_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKD_NUMMER)
            Me.columnKD_ZOEKCODE = New Global.System.Data.DataColumn("KD_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKD_ZOEKCODE)
            Me.columnKD_OMSCHRIJVING = New Global.System.Data.DataColumn("KD_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKD_OMSCHRIJVING)
            Me.columnKOSTENDRAGERS_Id = New Global.System.Data.DataColumn("KOSTENDRAGERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnKOSTENDRAGERS_Id)
            Me.columnKD_NUMMER.AllowDBNull = false
            Me.columnKD_NUMMER.MaxLength = 8
            Me.columnKD_ZOEKCODE.MaxLength = 10
            Me.columnKD_OMSCHRIJVING.MaxLength = 40
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KOSTENDRAGERRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KOSTENDRAGERRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KOSTENDRAGERRowChangedEvent) Is Nothing) Then
                RaiseEvent KOSTENDRAGERRowChanged(Me, New KOSTENDRAGERRowChangeEvent(CType(e.Row,KOSTENDRAGERRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KOSTENDRAGERRowChangingEvent) Is Nothing) Then
                RaiseEvent KOSTENDRAGERRowChanging(Me, New KOSTENDRAGERRowChangeEvent(CType(e.Row,KOSTENDRAGERRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KOSTENDRAGERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableKOSTENDRAGERS As KOSTENDRAGERSDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKOSTENDRAGERS = CType(Me.Table,KOSTENDRAGERSDataTable)
        End Sub
        
        Public Property KOSTENDRAGERS_Id() As Integer
            Get
                Return CType(Me(Me.tableKOSTENDRAGERS.KOSTENDRAGERS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableKOSTENDRAGERS.KOSTENDRAGERS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KOSTENDRAGERRow
        Inherits Global.System.Data.DataRow
        
        Private tableKOSTENDRAGER As KOSTENDRAGERDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKOSTENDRAGER = CType(Me.Table,KOSTENDRAGERDataTable)
        End Sub
        
        Public Property KOSTENDRAGERS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKOSTENDRAGER.KOSTENDRAGERS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOSTENDRAGERS_Id' in table 'KOSTENDRAGER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKOSTENDRAGER.KOSTENDRAGERS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class KOSTENDRAGERSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KOSTENDRAGERSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As KOSTENDRAGERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As KOSTENDRAGERSRow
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
    Public Class KOSTENDRAGERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As KOSTENDRAGERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As KOSTENDRAGERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As KOSTENDRAGERRow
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
