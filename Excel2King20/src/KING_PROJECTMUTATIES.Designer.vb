Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data. No piece of this dataset is in the first commit:
'''it is written from its caller (KingProjectMutaties.vb), which names no data column: the columns are inferred
'''from the table names and from sibling tables.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_PROJECTMUTATIES")>  _
Public Class KING_PROJECTMUTATIES
    Inherits Global.System.Data.DataSet
    
    Private tablePROJECTMUTATIES As PROJECTMUTATIESDataTable
    
    Private tablePROJECTMUTATIE As PROJECTMUTATIEDataTable
    
    Private tablePROJECTMUTATIEKOP As PROJECTMUTATIEKOPDataTable
    
    Private tablePROJECTMUTATIEREGELS As PROJECTMUTATIEREGELSDataTable
    
    Private tablePROJECTMUTATIEREGEL As PROJECTMUTATIEREGELDataTable
    
    Private tablePMR_SERIENUMMERS As PMR_SERIENUMMERSDataTable
    
    Private tablePMR_SERIENUMMER As PMR_SERIENUMMERDataTable
    
    Private relationPROJECTMUTATIES_PROJECTMUTATIE As Global.System.Data.DataRelation
    
    Private relationPROJECTMUTATIE_PROJECTMUTATIEKOP As Global.System.Data.DataRelation
    
    Private relationPROJECTMUTATIE_PROJECTMUTATIEREGELS As Global.System.Data.DataRelation
    
    Private relationPROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL As Global.System.Data.DataRelation
    
    Private relationPROJECTMUTATIEREGEL_PMR_SERIENUMMERS As Global.System.Data.DataRelation
    
    Private relationPMR_SERIENUMMERS_PMR_SERIENUMMER As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property PROJECTMUTATIES() As PROJECTMUTATIESDataTable
        Get
            Return Me.tablePROJECTMUTATIES
        End Get
    End Property
    
    Public ReadOnly Property PROJECTMUTATIE() As PROJECTMUTATIEDataTable
        Get
            Return Me.tablePROJECTMUTATIE
        End Get
    End Property
    
    Public ReadOnly Property PROJECTMUTATIEKOP() As PROJECTMUTATIEKOPDataTable
        Get
            Return Me.tablePROJECTMUTATIEKOP
        End Get
    End Property
    
    Public ReadOnly Property PROJECTMUTATIEREGELS() As PROJECTMUTATIEREGELSDataTable
        Get
            Return Me.tablePROJECTMUTATIEREGELS
        End Get
    End Property
    
    Public ReadOnly Property PROJECTMUTATIEREGEL() As PROJECTMUTATIEREGELDataTable
        Get
            Return Me.tablePROJECTMUTATIEREGEL
        End Get
    End Property
    
    Public ReadOnly Property PMR_SERIENUMMERS() As PMR_SERIENUMMERSDataTable
        Get
            Return Me.tablePMR_SERIENUMMERS
        End Get
    End Property
    
    Public ReadOnly Property PMR_SERIENUMMER() As PMR_SERIENUMMERDataTable
        Get
            Return Me.tablePMR_SERIENUMMER
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_PROJECTMUTATIES = CType(MyBase.Clone,KING_PROJECTMUTATIES)
        cln.InitVars
        Return cln
    End Function
    
    Friend Sub InitVars()
        Me.tablePROJECTMUTATIES = CType(MyBase.Tables("PROJECTMUTATIES"),PROJECTMUTATIESDataTable)
        If (Not (Me.tablePROJECTMUTATIES) Is Nothing) Then
            Me.tablePROJECTMUTATIES.InitVars
        End If
        Me.tablePROJECTMUTATIE = CType(MyBase.Tables("PROJECTMUTATIE"),PROJECTMUTATIEDataTable)
        If (Not (Me.tablePROJECTMUTATIE) Is Nothing) Then
            Me.tablePROJECTMUTATIE.InitVars
        End If
        Me.tablePROJECTMUTATIEKOP = CType(MyBase.Tables("PROJECTMUTATIEKOP"),PROJECTMUTATIEKOPDataTable)
        If (Not (Me.tablePROJECTMUTATIEKOP) Is Nothing) Then
            Me.tablePROJECTMUTATIEKOP.InitVars
        End If
        Me.tablePROJECTMUTATIEREGELS = CType(MyBase.Tables("PROJECTMUTATIEREGELS"),PROJECTMUTATIEREGELSDataTable)
        If (Not (Me.tablePROJECTMUTATIEREGELS) Is Nothing) Then
            Me.tablePROJECTMUTATIEREGELS.InitVars
        End If
        Me.tablePROJECTMUTATIEREGEL = CType(MyBase.Tables("PROJECTMUTATIEREGEL"),PROJECTMUTATIEREGELDataTable)
        If (Not (Me.tablePROJECTMUTATIEREGEL) Is Nothing) Then
            Me.tablePROJECTMUTATIEREGEL.InitVars
        End If
        Me.tablePMR_SERIENUMMERS = CType(MyBase.Tables("PMR_SERIENUMMERS"),PMR_SERIENUMMERSDataTable)
        If (Not (Me.tablePMR_SERIENUMMERS) Is Nothing) Then
            Me.tablePMR_SERIENUMMERS.InitVars
        End If
        Me.tablePMR_SERIENUMMER = CType(MyBase.Tables("PMR_SERIENUMMER"),PMR_SERIENUMMERDataTable)
        If (Not (Me.tablePMR_SERIENUMMER) Is Nothing) Then
            Me.tablePMR_SERIENUMMER.InitVars
        End If
        Me.relationPROJECTMUTATIES_PROJECTMUTATIE = Me.Relations("PROJECTMUTATIES_PROJECTMUTATIE")
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEKOP = Me.Relations("PROJECTMUTATIE_PROJECTMUTATIEKOP")
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEREGELS = Me.Relations("PROJECTMUTATIE_PROJECTMUTATIEREGELS")
        Me.relationPROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL = Me.Relations("PROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL")
        Me.relationPROJECTMUTATIEREGEL_PMR_SERIENUMMERS = Me.Relations("PROJECTMUTATIEREGEL_PMR_SERIENUMMERS")
        Me.relationPMR_SERIENUMMERS_PMR_SERIENUMMER = Me.Relations("PMR_SERIENUMMERS_PMR_SERIENUMMER")
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "KING_PROJECTMUTATIES"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePROJECTMUTATIES = New PROJECTMUTATIESDataTable()
        MyBase.Tables.Add(Me.tablePROJECTMUTATIES)
        Me.tablePROJECTMUTATIE = New PROJECTMUTATIEDataTable()
        MyBase.Tables.Add(Me.tablePROJECTMUTATIE)
        Me.tablePROJECTMUTATIEKOP = New PROJECTMUTATIEKOPDataTable()
        MyBase.Tables.Add(Me.tablePROJECTMUTATIEKOP)
        Me.tablePROJECTMUTATIEREGELS = New PROJECTMUTATIEREGELSDataTable()
        MyBase.Tables.Add(Me.tablePROJECTMUTATIEREGELS)
        Me.tablePROJECTMUTATIEREGEL = New PROJECTMUTATIEREGELDataTable()
        MyBase.Tables.Add(Me.tablePROJECTMUTATIEREGEL)
        Me.tablePMR_SERIENUMMERS = New PMR_SERIENUMMERSDataTable()
        MyBase.Tables.Add(Me.tablePMR_SERIENUMMERS)
        Me.tablePMR_SERIENUMMER = New PMR_SERIENUMMERDataTable()
        MyBase.Tables.Add(Me.tablePMR_SERIENUMMER)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("PROJECTMUTATIES_PROJECTMUTATIE", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIES.PROJECTMUTATIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIES_IdColumn})
        Me.tablePROJECTMUTATIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PROJECTMUTATIE_PROJECTMUTATIEKOP", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEKOP.PROJECTMUTATIE_IdColumn})
        Me.tablePROJECTMUTATIEKOP.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PROJECTMUTATIE_PROJECTMUTATIEREGELS", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIE_IdColumn})
        Me.tablePROJECTMUTATIEREGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIEREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGELS_IdColumn})
        Me.tablePROJECTMUTATIEREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PROJECTMUTATIEREGEL_PMR_SERIENUMMERS", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMERS.PROJECTMUTATIEREGEL_IdColumn})
        Me.tablePMR_SERIENUMMERS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PMR_SERIENUMMERS_PMR_SERIENUMMER", New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMERS.PMR_SERIENUMMERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMER.PMR_SERIENUMMERS_IdColumn})
        Me.tablePMR_SERIENUMMER.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationPROJECTMUTATIES_PROJECTMUTATIE = New Global.System.Data.DataRelation("PROJECTMUTATIES_PROJECTMUTATIE", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIES.PROJECTMUTATIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIES_IdColumn}, false)
        Me.relationPROJECTMUTATIES_PROJECTMUTATIE.Nested = true
        Me.Relations.Add(Me.relationPROJECTMUTATIES_PROJECTMUTATIE)
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEKOP = New Global.System.Data.DataRelation("PROJECTMUTATIE_PROJECTMUTATIEKOP", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEKOP.PROJECTMUTATIE_IdColumn}, false)
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEKOP.Nested = true
        Me.Relations.Add(Me.relationPROJECTMUTATIE_PROJECTMUTATIEKOP)
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEREGELS = New Global.System.Data.DataRelation("PROJECTMUTATIE_PROJECTMUTATIEREGELS", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIE_IdColumn}, false)
        Me.relationPROJECTMUTATIE_PROJECTMUTATIEREGELS.Nested = true
        Me.Relations.Add(Me.relationPROJECTMUTATIE_PROJECTMUTATIEREGELS)
        Me.relationPROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL = New Global.System.Data.DataRelation("PROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIEREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGELS_IdColumn}, false)
        Me.relationPROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL.Nested = true
        Me.Relations.Add(Me.relationPROJECTMUTATIEREGELS_PROJECTMUTATIEREGEL)
        Me.relationPROJECTMUTATIEREGEL_PMR_SERIENUMMERS = New Global.System.Data.DataRelation("PROJECTMUTATIEREGEL_PMR_SERIENUMMERS", New Global.System.Data.DataColumn() {Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMERS.PROJECTMUTATIEREGEL_IdColumn}, false)
        Me.relationPROJECTMUTATIEREGEL_PMR_SERIENUMMERS.Nested = true
        Me.Relations.Add(Me.relationPROJECTMUTATIEREGEL_PMR_SERIENUMMERS)
        Me.relationPMR_SERIENUMMERS_PMR_SERIENUMMER = New Global.System.Data.DataRelation("PMR_SERIENUMMERS_PMR_SERIENUMMER", New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMERS.PMR_SERIENUMMERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePMR_SERIENUMMER.PMR_SERIENUMMERS_IdColumn}, false)
        Me.relationPMR_SERIENUMMERS_PMR_SERIENUMMER.Nested = true
        Me.Relations.Add(Me.relationPMR_SERIENUMMERS_PMR_SERIENUMMER)
    End Sub
    
    Public Delegate Sub PROJECTMUTATIESRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTMUTATIESRowChangeEvent)
    
    Public Delegate Sub PROJECTMUTATIERowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTMUTATIERowChangeEvent)
    
    Public Delegate Sub PROJECTMUTATIEKOPRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTMUTATIEKOPRowChangeEvent)
    
    Public Delegate Sub PROJECTMUTATIEREGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTMUTATIEREGELSRowChangeEvent)
    
    Public Delegate Sub PROJECTMUTATIEREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTMUTATIEREGELRowChangeEvent)
    
    Public Delegate Sub PMR_SERIENUMMERSRowChangeEventHandler(ByVal sender As Object, ByVal e As PMR_SERIENUMMERSRowChangeEvent)
    
    Public Delegate Sub PMR_SERIENUMMERRowChangeEventHandler(ByVal sender As Object, ByVal e As PMR_SERIENUMMERRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PROJECTMUTATIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTMUTATIESRow)
        
        Private columnPROJECTMUTATIES_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTMUTATIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PROJECTMUTATIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIES_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTMUTATIESRow
            Get
                Return CType(Me.Rows(index),PROJECTMUTATIESRow)
            End Get
        End Property
        
        Public Event PROJECTMUTATIESRowChanging As PROJECTMUTATIESRowChangeEventHandler
        
        Public Event PROJECTMUTATIESRowChanged As PROJECTMUTATIESRowChangeEventHandler
        
        Public Overloads Sub AddPROJECTMUTATIESRow(ByVal row As PROJECTMUTATIESRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPROJECTMUTATIESRow() As PROJECTMUTATIESRow
            Return CType(Me.NewRow,PROJECTMUTATIESRow)
        End Function
        
        Public Sub RemovePROJECTMUTATIESRow(ByVal row As PROJECTMUTATIESRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTMUTATIESDataTable = CType(MyBase.Clone,PROJECTMUTATIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTMUTATIESDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPROJECTMUTATIES_Id = MyBase.Columns("PROJECTMUTATIES_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPROJECTMUTATIES_Id = New Global.System.Data.DataColumn("PROJECTMUTATIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIES_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROJECTMUTATIES_Id}, true))
            Me.columnPROJECTMUTATIES_Id.AutoIncrement = true
            Me.columnPROJECTMUTATIES_Id.AllowDBNull = false
            Me.columnPROJECTMUTATIES_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTMUTATIESRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTMUTATIESRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTMUTATIESRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIESRowChanged(Me, New PROJECTMUTATIESRowChangeEvent(CType(e.Row,PROJECTMUTATIESRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTMUTATIESRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIESRowChanging(Me, New PROJECTMUTATIESRowChangeEvent(CType(e.Row,PROJECTMUTATIESRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PROJECTMUTATIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTMUTATIERow)
        
        Private columnPROJECTMUTATIE_Id As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIES_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTMUTATIE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PROJECTMUTATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIE_Id
            End Get
        End Property
        
        Public ReadOnly Property PROJECTMUTATIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIES_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTMUTATIERow
            Get
                Return CType(Me.Rows(index),PROJECTMUTATIERow)
            End Get
        End Property
        
        Public Event PROJECTMUTATIERowChanging As PROJECTMUTATIERowChangeEventHandler
        
        Public Event PROJECTMUTATIERowChanged As PROJECTMUTATIERowChangeEventHandler
        
        Public Overloads Sub AddPROJECTMUTATIERow(ByVal row As PROJECTMUTATIERow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPROJECTMUTATIERow() As PROJECTMUTATIERow
            Return CType(Me.NewRow,PROJECTMUTATIERow)
        End Function
        
        Public Sub RemovePROJECTMUTATIERow(ByVal row As PROJECTMUTATIERow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTMUTATIEDataTable = CType(MyBase.Clone,PROJECTMUTATIEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTMUTATIEDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPROJECTMUTATIE_Id = MyBase.Columns("PROJECTMUTATIE_Id")
            Me.columnPROJECTMUTATIES_Id = MyBase.Columns("PROJECTMUTATIES_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPROJECTMUTATIE_Id = New Global.System.Data.DataColumn("PROJECTMUTATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIE_Id)
            Me.columnPROJECTMUTATIES_Id = New Global.System.Data.DataColumn("PROJECTMUTATIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIES_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROJECTMUTATIE_Id}, true))
            Me.columnPROJECTMUTATIE_Id.AutoIncrement = true
            Me.columnPROJECTMUTATIE_Id.AllowDBNull = false
            Me.columnPROJECTMUTATIE_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTMUTATIERow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTMUTATIERow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTMUTATIERowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIERowChanged(Me, New PROJECTMUTATIERowChangeEvent(CType(e.Row,PROJECTMUTATIERow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTMUTATIERowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIERowChanging(Me, New PROJECTMUTATIERowChangeEvent(CType(e.Row,PROJECTMUTATIERow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PROJECTMUTATIEKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTMUTATIEKOPRow)
        
        Private columnPMK_PROJECTNUMMER As Global.System.Data.DataColumn
        
        Private columnPMK_DATUM As Global.System.Data.DataColumn
        
        Private columnPMK_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIE_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTMUTATIEKOP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PROJECTMUTATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIE_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTMUTATIEKOPRow
            Get
                Return CType(Me.Rows(index),PROJECTMUTATIEKOPRow)
            End Get
        End Property
        
        Public Event PROJECTMUTATIEKOPRowChanging As PROJECTMUTATIEKOPRowChangeEventHandler
        
        Public Event PROJECTMUTATIEKOPRowChanged As PROJECTMUTATIEKOPRowChangeEventHandler
        
        Public Overloads Sub AddPROJECTMUTATIEKOPRow(ByVal row As PROJECTMUTATIEKOPRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPROJECTMUTATIEKOPRow() As PROJECTMUTATIEKOPRow
            Return CType(Me.NewRow,PROJECTMUTATIEKOPRow)
        End Function
        
        Public Sub RemovePROJECTMUTATIEKOPRow(ByVal row As PROJECTMUTATIEKOPRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTMUTATIEKOPDataTable = CType(MyBase.Clone,PROJECTMUTATIEKOPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTMUTATIEKOPDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMK_PROJECTNUMMER = MyBase.Columns("PMK_PROJECTNUMMER")
            Me.columnPMK_DATUM = MyBase.Columns("PMK_DATUM")
            Me.columnPMK_OMSCHRIJVING = MyBase.Columns("PMK_OMSCHRIJVING")
            Me.columnPROJECTMUTATIE_Id = MyBase.Columns("PROJECTMUTATIE_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMK_PROJECTNUMMER = New Global.System.Data.DataColumn("PMK_PROJECTNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMK_PROJECTNUMMER)
            Me.columnPMK_DATUM = New Global.System.Data.DataColumn("PMK_DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMK_DATUM)
            Me.columnPMK_OMSCHRIJVING = New Global.System.Data.DataColumn("PMK_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMK_OMSCHRIJVING)
            Me.columnPROJECTMUTATIE_Id = New Global.System.Data.DataColumn("PROJECTMUTATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIE_Id)
            Me.columnPMK_OMSCHRIJVING.MaxLength = 40
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTMUTATIEKOPRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTMUTATIEKOPRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTMUTATIEKOPRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEKOPRowChanged(Me, New PROJECTMUTATIEKOPRowChangeEvent(CType(e.Row,PROJECTMUTATIEKOPRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTMUTATIEKOPRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEKOPRowChanging(Me, New PROJECTMUTATIEKOPRowChangeEvent(CType(e.Row,PROJECTMUTATIEKOPRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PROJECTMUTATIEREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTMUTATIEREGELSRow)
        
        Private columnPROJECTMUTATIEREGELS_Id As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIE_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTMUTATIEREGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PROJECTMUTATIEREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIEREGELS_Id
            End Get
        End Property
        
        Public ReadOnly Property PROJECTMUTATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIE_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTMUTATIEREGELSRow
            Get
                Return CType(Me.Rows(index),PROJECTMUTATIEREGELSRow)
            End Get
        End Property
        
        Public Event PROJECTMUTATIEREGELSRowChanging As PROJECTMUTATIEREGELSRowChangeEventHandler
        
        Public Event PROJECTMUTATIEREGELSRowChanged As PROJECTMUTATIEREGELSRowChangeEventHandler
        
        Public Overloads Sub AddPROJECTMUTATIEREGELSRow(ByVal row As PROJECTMUTATIEREGELSRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPROJECTMUTATIEREGELSRow() As PROJECTMUTATIEREGELSRow
            Return CType(Me.NewRow,PROJECTMUTATIEREGELSRow)
        End Function
        
        Public Sub RemovePROJECTMUTATIEREGELSRow(ByVal row As PROJECTMUTATIEREGELSRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTMUTATIEREGELSDataTable = CType(MyBase.Clone,PROJECTMUTATIEREGELSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTMUTATIEREGELSDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPROJECTMUTATIEREGELS_Id = MyBase.Columns("PROJECTMUTATIEREGELS_Id")
            Me.columnPROJECTMUTATIE_Id = MyBase.Columns("PROJECTMUTATIE_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPROJECTMUTATIEREGELS_Id = New Global.System.Data.DataColumn("PROJECTMUTATIEREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIEREGELS_Id)
            Me.columnPROJECTMUTATIE_Id = New Global.System.Data.DataColumn("PROJECTMUTATIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIE_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROJECTMUTATIEREGELS_Id}, true))
            Me.columnPROJECTMUTATIEREGELS_Id.AutoIncrement = true
            Me.columnPROJECTMUTATIEREGELS_Id.AllowDBNull = false
            Me.columnPROJECTMUTATIEREGELS_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTMUTATIEREGELSRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTMUTATIEREGELSRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTMUTATIEREGELSRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEREGELSRowChanged(Me, New PROJECTMUTATIEREGELSRowChangeEvent(CType(e.Row,PROJECTMUTATIEREGELSRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTMUTATIEREGELSRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEREGELSRowChanging(Me, New PROJECTMUTATIEREGELSRowChangeEvent(CType(e.Row,PROJECTMUTATIEREGELSRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PROJECTMUTATIEREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of PROJECTMUTATIEREGELRow)
        
        Private columnPMR_ARTIKEL As Global.System.Data.DataColumn
        
        Private columnPMR_AANTAL As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIEREGEL_Id As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIEREGELS_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTMUTATIEREGEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PROJECTMUTATIEREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIEREGEL_Id
            End Get
        End Property
        
        Public ReadOnly Property PROJECTMUTATIEREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIEREGELS_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTMUTATIEREGELRow
            Get
                Return CType(Me.Rows(index),PROJECTMUTATIEREGELRow)
            End Get
        End Property
        
        Public Event PROJECTMUTATIEREGELRowChanging As PROJECTMUTATIEREGELRowChangeEventHandler
        
        Public Event PROJECTMUTATIEREGELRowChanged As PROJECTMUTATIEREGELRowChangeEventHandler
        
        Public Overloads Sub AddPROJECTMUTATIEREGELRow(ByVal row As PROJECTMUTATIEREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPROJECTMUTATIEREGELRow() As PROJECTMUTATIEREGELRow
            Return CType(Me.NewRow,PROJECTMUTATIEREGELRow)
        End Function
        
        Public Sub RemovePROJECTMUTATIEREGELRow(ByVal row As PROJECTMUTATIEREGELRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECTMUTATIEREGELDataTable = CType(MyBase.Clone,PROJECTMUTATIEREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECTMUTATIEREGELDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMR_ARTIKEL = MyBase.Columns("PMR_ARTIKEL")
            Me.columnPMR_AANTAL = MyBase.Columns("PMR_AANTAL")
            Me.columnPROJECTMUTATIEREGEL_Id = MyBase.Columns("PROJECTMUTATIEREGEL_Id")
            Me.columnPROJECTMUTATIEREGELS_Id = MyBase.Columns("PROJECTMUTATIEREGELS_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMR_ARTIKEL = New Global.System.Data.DataColumn("PMR_ARTIKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMR_ARTIKEL)
            Me.columnPMR_AANTAL = New Global.System.Data.DataColumn("PMR_AANTAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMR_AANTAL)
            Me.columnPROJECTMUTATIEREGEL_Id = New Global.System.Data.DataColumn("PROJECTMUTATIEREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIEREGEL_Id)
            Me.columnPROJECTMUTATIEREGELS_Id = New Global.System.Data.DataColumn("PROJECTMUTATIEREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIEREGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPROJECTMUTATIEREGEL_Id}, true))
            Me.columnPMR_ARTIKEL.MaxLength = 20
            Me.columnPROJECTMUTATIEREGEL_Id.AutoIncrement = true
            Me.columnPROJECTMUTATIEREGEL_Id.AllowDBNull = false
            Me.columnPROJECTMUTATIEREGEL_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECTMUTATIEREGELRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECTMUTATIEREGELRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECTMUTATIEREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEREGELRowChanged(Me, New PROJECTMUTATIEREGELRowChangeEvent(CType(e.Row,PROJECTMUTATIEREGELRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECTMUTATIEREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECTMUTATIEREGELRowChanging(Me, New PROJECTMUTATIEREGELRowChangeEvent(CType(e.Row,PROJECTMUTATIEREGELRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PMR_SERIENUMMERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of PMR_SERIENUMMERSRow)
        
        Private columnPMR_SERIENUMMERS_Id As Global.System.Data.DataColumn
        
        Private columnPROJECTMUTATIEREGEL_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PMR_SERIENUMMERS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PMR_SERIENUMMERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMR_SERIENUMMERS_Id
            End Get
        End Property
        
        Public ReadOnly Property PROJECTMUTATIEREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROJECTMUTATIEREGEL_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PMR_SERIENUMMERSRow
            Get
                Return CType(Me.Rows(index),PMR_SERIENUMMERSRow)
            End Get
        End Property
        
        Public Event PMR_SERIENUMMERSRowChanging As PMR_SERIENUMMERSRowChangeEventHandler
        
        Public Event PMR_SERIENUMMERSRowChanged As PMR_SERIENUMMERSRowChangeEventHandler
        
        Public Overloads Sub AddPMR_SERIENUMMERSRow(ByVal row As PMR_SERIENUMMERSRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPMR_SERIENUMMERSRow() As PMR_SERIENUMMERSRow
            Return CType(Me.NewRow,PMR_SERIENUMMERSRow)
        End Function
        
        Public Sub RemovePMR_SERIENUMMERSRow(ByVal row As PMR_SERIENUMMERSRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PMR_SERIENUMMERSDataTable = CType(MyBase.Clone,PMR_SERIENUMMERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PMR_SERIENUMMERSDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMR_SERIENUMMERS_Id = MyBase.Columns("PMR_SERIENUMMERS_Id")
            Me.columnPROJECTMUTATIEREGEL_Id = MyBase.Columns("PROJECTMUTATIEREGEL_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMR_SERIENUMMERS_Id = New Global.System.Data.DataColumn("PMR_SERIENUMMERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPMR_SERIENUMMERS_Id)
            Me.columnPROJECTMUTATIEREGEL_Id = New Global.System.Data.DataColumn("PROJECTMUTATIEREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPROJECTMUTATIEREGEL_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPMR_SERIENUMMERS_Id}, true))
            Me.columnPMR_SERIENUMMERS_Id.AutoIncrement = true
            Me.columnPMR_SERIENUMMERS_Id.AllowDBNull = false
            Me.columnPMR_SERIENUMMERS_Id.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PMR_SERIENUMMERSRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PMR_SERIENUMMERSRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PMR_SERIENUMMERSRowChangedEvent) Is Nothing) Then
                RaiseEvent PMR_SERIENUMMERSRowChanged(Me, New PMR_SERIENUMMERSRowChangeEvent(CType(e.Row,PMR_SERIENUMMERSRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PMR_SERIENUMMERSRowChangingEvent) Is Nothing) Then
                RaiseEvent PMR_SERIENUMMERSRowChanging(Me, New PMR_SERIENUMMERSRowChangeEvent(CType(e.Row,PMR_SERIENUMMERSRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class PMR_SERIENUMMERDataTable
        Inherits Global.System.Data.TypedTableBase(Of PMR_SERIENUMMERRow)
        
        Private columnPMRS_SERIENUMMER As Global.System.Data.DataColumn
        
        Private columnPMR_SERIENUMMERS_Id As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PMR_SERIENUMMER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property PMR_SERIENUMMERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMR_SERIENUMMERS_Id
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PMR_SERIENUMMERRow
            Get
                Return CType(Me.Rows(index),PMR_SERIENUMMERRow)
            End Get
        End Property
        
        Public Event PMR_SERIENUMMERRowChanging As PMR_SERIENUMMERRowChangeEventHandler
        
        Public Event PMR_SERIENUMMERRowChanged As PMR_SERIENUMMERRowChangeEventHandler
        
        Public Overloads Sub AddPMR_SERIENUMMERRow(ByVal row As PMR_SERIENUMMERRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function NewPMR_SERIENUMMERRow() As PMR_SERIENUMMERRow
            Return CType(Me.NewRow,PMR_SERIENUMMERRow)
        End Function
        
        Public Sub RemovePMR_SERIENUMMERRow(ByVal row As PMR_SERIENUMMERRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PMR_SERIENUMMERDataTable = CType(MyBase.Clone,PMR_SERIENUMMERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PMR_SERIENUMMERDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMRS_SERIENUMMER = MyBase.Columns("PMRS_SERIENUMMER")
            Me.columnPMR_SERIENUMMERS_Id = MyBase.Columns("PMR_SERIENUMMERS_Id")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMRS_SERIENUMMER = New Global.System.Data.DataColumn("PMRS_SERIENUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMRS_SERIENUMMER)
            Me.columnPMR_SERIENUMMERS_Id = New Global.System.Data.DataColumn("PMR_SERIENUMMERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPMR_SERIENUMMERS_Id)
            Me.columnPMRS_SERIENUMMER.MaxLength = 20
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PMR_SERIENUMMERRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PMR_SERIENUMMERRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PMR_SERIENUMMERRowChangedEvent) Is Nothing) Then
                RaiseEvent PMR_SERIENUMMERRowChanged(Me, New PMR_SERIENUMMERRowChangeEvent(CType(e.Row,PMR_SERIENUMMERRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PMR_SERIENUMMERRowChangingEvent) Is Nothing) Then
                RaiseEvent PMR_SERIENUMMERRowChanging(Me, New PMR_SERIENUMMERRowChangeEvent(CType(e.Row,PMR_SERIENUMMERRow), e.Action))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PROJECTMUTATIESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTMUTATIES As PROJECTMUTATIESDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECTMUTATIES = CType(Me.Table,PROJECTMUTATIESDataTable)
        End Sub
        
        Public Property PROJECTMUTATIES_Id() As Integer
            Get
                Return CType(Me(Me.tablePROJECTMUTATIES.PROJECTMUTATIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECTMUTATIES.PROJECTMUTATIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PROJECTMUTATIERow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTMUTATIE As PROJECTMUTATIEDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECTMUTATIE = CType(Me.Table,PROJECTMUTATIEDataTable)
        End Sub
        
        Public Property PROJECTMUTATIE_Id() As Integer
            Get
                Return CType(Me(Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECTMUTATIE.PROJECTMUTATIE_IdColumn) = value
            End Set
        End Property
        
        Public Property PROJECTMUTATIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECTMUTATIE.PROJECTMUTATIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECTMUTATIES_Id' in table 'PROJECTMUTATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECTMUTATIE.PROJECTMUTATIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PROJECTMUTATIEKOPRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTMUTATIEKOP As PROJECTMUTATIEKOPDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECTMUTATIEKOP = CType(Me.Table,PROJECTMUTATIEKOPDataTable)
        End Sub
        
        Public Property PROJECTMUTATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECTMUTATIEKOP.PROJECTMUTATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECTMUTATIE_Id' in table 'PROJECTMUTATIEKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECTMUTATIEKOP.PROJECTMUTATIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PROJECTMUTATIEREGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTMUTATIEREGELS As PROJECTMUTATIEREGELSDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECTMUTATIEREGELS = CType(Me.Table,PROJECTMUTATIEREGELSDataTable)
        End Sub
        
        Public Property PROJECTMUTATIEREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIEREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIEREGELS_IdColumn) = value
            End Set
        End Property
        
        Public Property PROJECTMUTATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECTMUTATIE_Id' in table 'PROJECTMUTATIEREGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECTMUTATIEREGELS.PROJECTMUTATIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PROJECTMUTATIEREGELRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTMUTATIEREGEL As PROJECTMUTATIEREGELDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECTMUTATIEREGEL = CType(Me.Table,PROJECTMUTATIEREGELDataTable)
        End Sub
        
        Public Property PROJECTMUTATIEREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGEL_IdColumn) = value
            End Set
        End Property
        
        Public Property PROJECTMUTATIEREGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECTMUTATIEREGELS_Id' in table 'PROJECTMUTATIEREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECTMUTATIEREGEL.PROJECTMUTATIEREGELS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PMR_SERIENUMMERSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePMR_SERIENUMMERS As PMR_SERIENUMMERSDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePMR_SERIENUMMERS = CType(Me.Table,PMR_SERIENUMMERSDataTable)
        End Sub
        
        Public Property PMR_SERIENUMMERS_Id() As Integer
            Get
                Return CType(Me(Me.tablePMR_SERIENUMMERS.PMR_SERIENUMMERS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePMR_SERIENUMMERS.PMR_SERIENUMMERS_IdColumn) = value
            End Set
        End Property
        
        Public Property PROJECTMUTATIEREGEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePMR_SERIENUMMERS.PROJECTMUTATIEREGEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROJECTMUTATIEREGEL_Id' in table 'PMR_SERIENUMMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePMR_SERIENUMMERS.PROJECTMUTATIEREGEL_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PMR_SERIENUMMERRow
        Inherits Global.System.Data.DataRow
        
        Private tablePMR_SERIENUMMER As PMR_SERIENUMMERDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePMR_SERIENUMMER = CType(Me.Table,PMR_SERIENUMMERDataTable)
        End Sub
        
        Public Property PMR_SERIENUMMERS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePMR_SERIENUMMER.PMR_SERIENUMMERS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMR_SERIENUMMERS_Id' in table 'PMR_SERIENUMMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePMR_SERIENUMMER.PMR_SERIENUMMERS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class PROJECTMUTATIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROJECTMUTATIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PROJECTMUTATIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PROJECTMUTATIESRow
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
    Public Class PROJECTMUTATIERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROJECTMUTATIERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PROJECTMUTATIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PROJECTMUTATIERow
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
    Public Class PROJECTMUTATIEKOPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROJECTMUTATIEKOPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PROJECTMUTATIEKOPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PROJECTMUTATIEKOPRow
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
    Public Class PROJECTMUTATIEREGELSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROJECTMUTATIEREGELSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PROJECTMUTATIEREGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PROJECTMUTATIEREGELSRow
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
    Public Class PROJECTMUTATIEREGELRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROJECTMUTATIEREGELRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PROJECTMUTATIEREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PROJECTMUTATIEREGELRow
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
    Public Class PMR_SERIENUMMERSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PMR_SERIENUMMERSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PMR_SERIENUMMERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PMR_SERIENUMMERSRow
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
    Public Class PMR_SERIENUMMERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PMR_SERIENUMMERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As PMR_SERIENUMMERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PMR_SERIENUMMERRow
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
