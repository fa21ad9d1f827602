Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_PARTIJEN"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_PARTIJEN
    Inherits Global.System.Data.DataSet
    
    Private tableARTIKELEN As ARTIKELENDataTable
    
    Private tableARTIKEL As ARTIKELDataTable
    
    Private tablePARTIJEN As PARTIJENDataTable
    
    Private tablePARTIJ As PARTIJDataTable
    
    Private tablePARTIJ_FACTUURTEKSTEN As PARTIJ_FACTUURTEKSTENDataTable
    
    Private tablePARTIJ_FACTUURTEKST As PARTIJ_FACTUURTEKSTDataTable
    
    Private relationARTIKELEN_ARTIKEL As Global.System.Data.DataRelation
    
    Private relationARTIKEL_PARTIJEN As Global.System.Data.DataRelation
    
    Private relationPARTIJEN_PARTIJ As Global.System.Data.DataRelation
    
    Private relationPARTIJ_PARTIJ_FACTUURTEKSTEN As Global.System.Data.DataRelation
    
    Private relationPARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ARTIKELEN")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELENDataTable(ds.Tables("ARTIKELEN")))
            End If
            If (Not (ds.Tables("ARTIKEL")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELDataTable(ds.Tables("ARTIKEL")))
            End If
            If (Not (ds.Tables("PARTIJEN")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJENDataTable(ds.Tables("PARTIJEN")))
            End If
            If (Not (ds.Tables("PARTIJ")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJDataTable(ds.Tables("PARTIJ")))
            End If
            If (Not (ds.Tables("PARTIJ_FACTUURTEKSTEN")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJ_FACTUURTEKSTENDataTable(ds.Tables("PARTIJ_FACTUURTEKSTEN")))
            End If
            If (Not (ds.Tables("PARTIJ_FACTUURTEKST")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJ_FACTUURTEKSTDataTable(ds.Tables("PARTIJ_FACTUURTEKST")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARTIKELEN() As ARTIKELENDataTable
        Get
            Return Me.tableARTIKELEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ARTIKEL() As ARTIKELDataTable
        Get
            Return Me.tableARTIKEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARTIJEN() As PARTIJENDataTable
        Get
            Return Me.tablePARTIJEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARTIJ() As PARTIJDataTable
        Get
            Return Me.tablePARTIJ
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARTIJ_FACTUURTEKSTEN() As PARTIJ_FACTUURTEKSTENDataTable
        Get
            Return Me.tablePARTIJ_FACTUURTEKSTEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARTIJ_FACTUURTEKST() As PARTIJ_FACTUURTEKSTDataTable
        Get
            Return Me.tablePARTIJ_FACTUURTEKST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_PARTIJEN = CType(MyBase.Clone,KING_PARTIJEN)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ARTIKELEN")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELENDataTable(ds.Tables("ARTIKELEN")))
            End If
            If (Not (ds.Tables("ARTIKEL")) Is Nothing) Then
                MyBase.Tables.Add(New ARTIKELDataTable(ds.Tables("ARTIKEL")))
            End If
            If (Not (ds.Tables("PARTIJEN")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJENDataTable(ds.Tables("PARTIJEN")))
            End If
            If (Not (ds.Tables("PARTIJ")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJDataTable(ds.Tables("PARTIJ")))
            End If
            If (Not (ds.Tables("PARTIJ_FACTUURTEKSTEN")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJ_FACTUURTEKSTENDataTable(ds.Tables("PARTIJ_FACTUURTEKSTEN")))
            End If
            If (Not (ds.Tables("PARTIJ_FACTUURTEKST")) Is Nothing) Then
                MyBase.Tables.Add(New PARTIJ_FACTUURTEKSTDataTable(ds.Tables("PARTIJ_FACTUURTEKST")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableARTIKELEN = CType(MyBase.Tables("ARTIKELEN"),ARTIKELENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTIKELEN) Is Nothing) Then
                Me.tableARTIKELEN.InitVars
            End If
        End If
        Me.tableARTIKEL = CType(MyBase.Tables("ARTIKEL"),ARTIKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARTIKEL) Is Nothing) Then
                Me.tableARTIKEL.InitVars
            End If
        End If
        Me.tablePARTIJEN = CType(MyBase.Tables("PARTIJEN"),PARTIJENDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTIJEN) Is Nothing) Then
                Me.tablePARTIJEN.InitVars
            End If
        End If
        Me.tablePARTIJ = CType(MyBase.Tables("PARTIJ"),PARTIJDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTIJ) Is Nothing) Then
                Me.tablePARTIJ.InitVars
            End If
        End If
        Me.tablePARTIJ_FACTUURTEKSTEN = CType(MyBase.Tables("PARTIJ_FACTUURTEKSTEN"),PARTIJ_FACTUURTEKSTENDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTIJ_FACTUURTEKSTEN) Is Nothing) Then
                Me.tablePARTIJ_FACTUURTEKSTEN.InitVars
            End If
        End If
        Me.tablePARTIJ_FACTUURTEKST = CType(MyBase.Tables("PARTIJ_FACTUURTEKST"),PARTIJ_FACTUURTEKSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTIJ_FACTUURTEKST) Is Nothing) Then
                Me.tablePARTIJ_FACTUURTEKST.InitVars
            End If
        End If
        Me.relationARTIKELEN_ARTIKEL = Me.Relations("ARTIKELEN_ARTIKEL")
        Me.relationARTIKEL_PARTIJEN = Me.Relations("ARTIKEL_PARTIJEN")
        Me.relationPARTIJEN_PARTIJ = Me.Relations("PARTIJEN_PARTIJ")
        Me.relationPARTIJ_PARTIJ_FACTUURTEKSTEN = Me.Relations("PARTIJ_PARTIJ_FACTUURTEKSTEN")
        Me.relationPARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST = Me.Relations("PARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_PARTIJEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableARTIKELEN = New ARTIKELENDataTable()
        MyBase.Tables.Add(Me.tableARTIKELEN)
        Me.tableARTIKEL = New ARTIKELDataTable()
        MyBase.Tables.Add(Me.tableARTIKEL)
        Me.tablePARTIJEN = New PARTIJENDataTable()
        MyBase.Tables.Add(Me.tablePARTIJEN)
        Me.tablePARTIJ = New PARTIJDataTable()
        MyBase.Tables.Add(Me.tablePARTIJ)
        Me.tablePARTIJ_FACTUURTEKSTEN = New PARTIJ_FACTUURTEKSTENDataTable()
        MyBase.Tables.Add(Me.tablePARTIJ_FACTUURTEKSTEN)
        Me.tablePARTIJ_FACTUURTEKST = New PARTIJ_FACTUURTEKSTDataTable()
        MyBase.Tables.Add(Me.tablePARTIJ_FACTUURTEKST)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKELEN_ARTIKEL", New Global.System.Data.DataColumn() {Me.tableARTIKELEN.ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKELEN_IdColumn})
        Me.tableARTIKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ARTIKEL_PARTIJEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJEN.ARTIKEL_IdColumn})
        Me.tablePARTIJEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PARTIJEN_PARTIJ", New Global.System.Data.DataColumn() {Me.tablePARTIJEN.PARTIJEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ.PARTIJEN_IdColumn})
        Me.tablePARTIJ.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PARTIJ_PARTIJ_FACTUURTEKSTEN", New Global.System.Data.DataColumn() {Me.tablePARTIJ.PARTIJ_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKSTEN.PARTIJ_IdColumn})
        Me.tablePARTIJ_FACTUURTEKSTEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST", New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKSTEN.PARTIJ_FACTUURTEKSTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKST.PARTIJ_FACTUURTEKSTEN_IdColumn})
        Me.tablePARTIJ_FACTUURTEKST.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationARTIKELEN_ARTIKEL = New Global.System.Data.DataRelation("ARTIKELEN_ARTIKEL", New Global.System.Data.DataColumn() {Me.tableARTIKELEN.ARTIKELEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKELEN_IdColumn}, false)
        Me.relationARTIKELEN_ARTIKEL.Nested = true
        Me.Relations.Add(Me.relationARTIKELEN_ARTIKEL)
        Me.relationARTIKEL_PARTIJEN = New Global.System.Data.DataRelation("ARTIKEL_PARTIJEN", New Global.System.Data.DataColumn() {Me.tableARTIKEL.ARTIKEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJEN.ARTIKEL_IdColumn}, false)
        Me.relationARTIKEL_PARTIJEN.Nested = true
        Me.Relations.Add(Me.relationARTIKEL_PARTIJEN)
        Me.relationPARTIJEN_PARTIJ = New Global.System.Data.DataRelation("PARTIJEN_PARTIJ", New Global.System.Data.DataColumn() {Me.tablePARTIJEN.PARTIJEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ.PARTIJEN_IdColumn}, false)
        Me.relationPARTIJEN_PARTIJ.Nested = true
        Me.Relations.Add(Me.relationPARTIJEN_PARTIJ)
        Me.relationPARTIJ_PARTIJ_FACTUURTEKSTEN = New Global.System.Data.DataRelation("PARTIJ_PARTIJ_FACTUURTEKSTEN", New Global.System.Data.DataColumn() {Me.tablePARTIJ.PARTIJ_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKSTEN.PARTIJ_IdColumn}, false)
        Me.relationPARTIJ_PARTIJ_FACTUURTEKSTEN.Nested = true
        Me.Relations.Add(Me.relationPARTIJ_PARTIJ_FACTUURTEKSTEN)
        Me.relationPARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST = New Global.System.Data.DataRelation("PARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST", New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKSTEN.PARTIJ_FACTUURTEKSTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePARTIJ_FACTUURTEKST.PARTIJ_FACTUURTEKSTEN_IdColumn}, false)
        Me.relationPARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST.Nested = true
        Me.Relations.Add(Me.relationPARTIJ_FACTUURTEKSTEN_PARTIJ_FACTUURTEKST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeARTIKELEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeARTIKEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePARTIJEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePARTIJ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePARTIJ_FACTUURTEKSTEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePARTIJ_FACTUURTEKST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As KING_PARTIJEN = New KING_PARTIJEN()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ARTIKELENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKELENRow)
        
        Private columnARTIKELEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTIKELEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property ARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKELEN_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ARTIKELENRow
            Get
                Return CType(Me.Rows(index),ARTIKELENRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKELENRowChanging As ARTIKELENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKELENRowChanged As ARTIKELENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKELENRowDeleting As ARTIKELENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ARTIKELENRowDeleted As ARTIKELENRowChangeEventHandler
        
    End Class
    
End Class
