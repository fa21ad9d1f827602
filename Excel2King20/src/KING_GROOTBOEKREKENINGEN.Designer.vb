Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data. No piece of this dataset is in the first commit:
'''it is written from its caller (KingGrootboekrekeningen.vb), which names no data column: the columns are inferred
'''from the table names and from sibling tables.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_GROOTBOEKREKENINGEN")>  _
Public Class KING_GROOTBOEKREKENINGEN
    Inherits Global.System.Data.DataSet
    
    Private tableGROOTBOEKREKENINGEN As GROOTBOEKREKENINGENDataTable
    
    Private tableREKENING As REKENINGDataTable
    
    Private relationGROOTBOEKREKENINGEN_REKENING As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property GROOTBOEKREKENINGEN() As GROOTBOEKREKENINGENDataTable
        Get
            Return Me.tableGROOTBOEKREKENINGEN
        End Get
    End Property
    
    Public ReadOnly Property REKENING() As REKENINGDataTable
        Get
            Return Me.tableREKENING
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_GROOTBOEKREKENINGEN = CType(MyBase.Clone,KING_GROOTBOEKREKENINGEN)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tableGROOTBOEKREKENINGEN = CType(MyBase.Tables("GROOTBOEKREKENINGEN"),GROOTBOEKREKENINGENDataTable)
        If (Not (Me.tableGROOTBOEKREKENINGEN) Is Nothing) Then
            Me.tableGROOTBOEKREKENINGEN.InitVars
        End If
        Me.tableREKENING = CType(MyBase.Tables("REKENING"),REKENINGDataTable)
        If (Not (Me.tableREKENING) Is Nothing) Then
            Me.tableREKENING.InitVars
        End If
        Me.relationGROOTBOEKREKENINGEN_REKENING = Me.Relations("GROOTBOEKREKENINGEN_REKENING")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "KING_GROOTBOEKREKENINGEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGROOTBOEKREKENINGEN = New GROOTBOEKREKENINGENDataTable()
        MyBase.Tables.Add(Me.tableGROOTBOEKREKENINGEN)
        Me.tableREKENING = New REKENINGDataTable()
        MyBase.Tables.Add(Me.tableREKENING)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("GROOTBOEKREKENINGEN_REKENING", New Global.System.Data.DataColumn() {Me.tableGROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableREKENING.GROOTBOEKREKENINGEN_IdColumn})
        Me.tableREKENING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationGROOTBOEKREKENINGEN_REKENING = New Global.System.Data.DataRelation("GROOTBOEKREKENINGEN_REKENING", New Global.System.Data.DataColumn() {Me.tableGROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableREKENING.GROOTBOEKREKENINGEN_IdColumn}, false)
        Me.relationGROOTBOEKREKENINGEN_REKENING.Nested = true
        Me.Relations.Add(Me.relationGROOTBOEKREKENINGEN_REKENING)
    End Sub
    
    Public Delegate Sub GROOTBOEKREKENINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As GROOTBOEKREKENINGENRowChangeEvent)
    
    Public Delegate Sub REKENINGRowChangeEventHandler(ByVal sender As Object, ByVal e As REKENINGRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class GROOTBOEKREKENINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of GROOTBOEKREKENINGENRow)
        
        Private columnGROOTBOEKREKENINGEN_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "GROOTBOEKREKENINGEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property GROOTBOEKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROOTBOEKREKENINGEN_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As GROOTBOEKREKENINGENRow
            Get
                Return CType(Me.Rows(index),GROOTBOEKREKENINGENRow)
            End Get
        End Property
        
        Public Event GROOTBOEKREKENINGENRowChanging As GROOTBOEKREKENINGENRowChangeEventHandler
        
        Public Event GROOTBOEKREKENINGENRowChanged As GROOTBOEKREKENINGENRowChangeEventHandler
        
        Public Overloads Sub AddGROOTBOEKREKENINGENRow(ByVal row As GROOTBOEKREKENINGENRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewGROOTBOEKREKENINGENRow() As GROOTBOEKREKENINGENRow
            Return CType(Me.NewRow,GROOTBOEKREKENINGENRow)
        End Function
        
        Public Sub RemoveGROOTBOEKREKENINGENRow(ByVal row As GROOTBOEKREKENINGENRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GROOTBOEKREKENINGENDataTable = CType(MyBase.Clone,GROOTBOEKREKENINGENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GROOTBOEKREKENINGENDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnGROOTBOEKREKENINGEN_Id = MyBase.Columns("GROOTBOEKREKENINGEN_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnGROOTBOEKREKENINGEN_Id = New Global.System.Data.DataColumn("GROOTBOEKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnGROOTBOEKREKENINGEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGROOTBOEKREKENINGEN_Id}, true))
            Me.columnGROOTBOEKREKENINGEN_Id.AutoIncrement = true
            Me.columnGROOTBOEKREKENINGEN_Id.AllowDBNull = false
            Me.columnGROOTBOEKREKENINGEN_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GROOTBOEKREKENINGENRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GROOTBOEKREKENINGENRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GROOTBOEKREKENINGENRowChangedEvent) Is Nothing) Then
                RaiseEvent GROOTBOEKREKENINGENRowChanged(Me, New GROOTBOEKREKENINGENRowChangeEvent(CType(e.Row,GROOTBOEKREKENINGENRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GROOTBOEKREKENINGENRowChangingEvent) Is Nothing) Then
                RaiseEvent GROOTBOEKREKENINGENRowChanging(Me, New GROOTBOEKREKENINGENRowChangeEvent(CType(e.Row,GROOTBOEKREKENINGENRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class REKENINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of REKENINGRow)
        
        Private columnREK_NUMMER As Global.System.Data.DataColumn
        
        Private columnREK_ZOEKCODE As Global.System.Data.DataColumn
        
        Private columnREK_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnGROOTBOEKREKENINGEN_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "REKENING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property GROOTBOEKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROOTBOEKREKENINGEN_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As REKENINGRow
            Get
                Return CType(Me.Rows(index),REKENINGRow)
            End Get
        End Property
        
        Public Event REKENINGRowChanging As REKENINGRowChangeEventHandler
        
        Public Event REKENINGRowChanged As REKENINGRowChangeEventHandler
        
        Public Overloads Sub AddREKENINGRow(ByVal row As REKENINGRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewREKENINGRow() As REKENINGRow
            Return CType(Me.NewRow,REKENINGRow)
        End Function
        
        Public Sub RemoveREKENINGRow(ByVal row As REKENINGRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As REKENINGDataTable = CType(MyBase.Clone,REKENINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New REKENINGDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnREK_NUMMER = MyBase.Columns("REK_NUMMER")
            Me.columnREK_ZOEKCODE = MyBase.Columns("REK_ZOEKCODE")
            Me.columnREK_OMSCHRIJVING = MyBase.Columns("REK_OMSCHRIJVING")
            Me.columnGROOTBOEKREKENINGEN_Id = MyBase.Columns("GROOTBOEKREKENINGEN_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnREK_NUMMER = New Global.System.Data.DataColumn("REK_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREK_NUMMER)
            Me.columnREK_ZOEKCODE = New Global.System.Data.DataColumn("REK_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREK_ZOEKCODE)
            Me.columnREK_OMSCHRIJVING = New Global.System.Data.DataColumn("REK_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREK_OMSCHRIJVING)
            Me.columnGROOTBOEKREKENINGEN_Id = New Global.System.Data.DataColumn("GROOTBOEKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnGROOTBOEKREKENINGEN_Id)
            Me.columnREK_NUMMER.AllowDBNull = false
            Me.columnREK_NUMMER.MaxLength = 28
            Me.columnREK_ZOEKCODE.MaxLength = 10
            Me.columnREK_OMSCHRIJVING.MaxLength = 40
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New REKENINGRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(REKENINGRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.REKENINGRowChangedEvent) Is Nothing) Then
                RaiseEvent REKENINGRowChanged(Me, New REKENINGRowChangeEvent(CType(e.Row,REKENINGRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.REKENINGRowChangingEvent) Is Nothing) Then
                RaiseEvent REKENINGRowChanging(Me, New REKENINGRowChangeEvent(CType(e.Row,REKENINGRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GROOTBOEKREKENINGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableGROOTBOEKREKENINGEN As GROOTBOEKREKENINGENDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGROOTBOEKREKENINGEN = CType(Me.Table,GROOTBOEKREKENINGENDataTable)
        End Sub
        
        Public Property GROOTBOEKREKENINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableGROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableGROOTBOEKREKENINGEN.GROOTBOEKREKENINGEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class REKENINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableREKENING As REKENINGDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREKENING = CType(Me.Table,REKENINGDataTable)
        End Sub
        
        Public Property GROOTBOEKREKENINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableREKENING.GROOTBOEKREKENINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GROOTBOEKREKENINGEN_Id' in table 'REKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREKENING.GROOTBOEKREKENINGEN_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class GROOTBOEKREKENINGENRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GROOTBOEKREKENINGENRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As GROOTBOEKREKENINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As GROOTBOEKREKENINGENRow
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
    Public Class REKENINGRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REKENINGRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As REKENINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As REKENINGRow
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
