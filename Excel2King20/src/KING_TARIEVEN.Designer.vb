Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_TARIEVEN"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_TARIEVEN
    Inherits Global.System.Data.DataSet
    
    Private tableTARIEVEN As TARIEVENDataTable
    
    Private tableTARIEF As TARIEFDataTable
    
    Private tableTAR_WEBWINKELS As TAR_WEBWINKELSDataTable
    
    Private tableTAR_WEBWINKEL As TAR_WEBWINKELDataTable
    
    Private tableTAR_TAALOMSCHRIJVINGEN As TAR_TAALOMSCHRIJVINGENDataTable
    
    Private tableTAR_TAALOMSCHRIJVING As TAR_TAALOMSCHRIJVINGDataTable
    
    Private tableTAR_PROJECT_GEGEVENS As TAR_PROJECT_GEGEVENSDataTable
    
    Private relationTARIEVEN_TARIEF As Global.System.Data.DataRelation
    
    Private relationTARIEF_TAR_WEBWINKELS As Global.System.Data.DataRelation
    
    Private relationTAR_WEBWINKELS_TAR_WEBWINKEL As Global.System.Data.DataRelation
    
    Private relationTARIEF_TAR_TAALOMSCHRIJVINGEN As Global.System.Data.DataRelation
    
    Private relationTAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING As Global.System.Data.DataRelation
    
    Private relationTARIEF_TAR_PROJECT_GEGEVENS As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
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
            If (Not (ds.Tables("TARIEVEN")) Is Nothing) Then
                MyBase.Tables.Add(New TARIEVENDataTable(ds.Tables("TARIEVEN")))
            End If
            If (Not (ds.Tables("TARIEF")) Is Nothing) Then
                MyBase.Tables.Add(New TARIEFDataTable(ds.Tables("TARIEF")))
            End If
            If (Not (ds.Tables("TAR_WEBWINKELS")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_WEBWINKELSDataTable(ds.Tables("TAR_WEBWINKELS")))
            End If
            If (Not (ds.Tables("TAR_WEBWINKEL")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_WEBWINKELDataTable(ds.Tables("TAR_WEBWINKEL")))
            End If
            If (Not (ds.Tables("TAR_TAALOMSCHRIJVINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_TAALOMSCHRIJVINGENDataTable(ds.Tables("TAR_TAALOMSCHRIJVINGEN")))
            End If
            If (Not (ds.Tables("TAR_TAALOMSCHRIJVING")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_TAALOMSCHRIJVINGDataTable(ds.Tables("TAR_TAALOMSCHRIJVING")))
            End If
            If (Not (ds.Tables("TAR_PROJECT_GEGEVENS")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_PROJECT_GEGEVENSDataTable(ds.Tables("TAR_PROJECT_GEGEVENS")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TARIEVEN() As TARIEVENDataTable
        Get
            Return Me.tableTARIEVEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TARIEF() As TARIEFDataTable
        Get
            Return Me.tableTARIEF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAR_WEBWINKELS() As TAR_WEBWINKELSDataTable
        Get
            Return Me.tableTAR_WEBWINKELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAR_WEBWINKEL() As TAR_WEBWINKELDataTable
        Get
            Return Me.tableTAR_WEBWINKEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAR_TAALOMSCHRIJVINGEN() As TAR_TAALOMSCHRIJVINGENDataTable
        Get
            Return Me.tableTAR_TAALOMSCHRIJVINGEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAR_TAALOMSCHRIJVING() As TAR_TAALOMSCHRIJVINGDataTable
        Get
            Return Me.tableTAR_TAALOMSCHRIJVING
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.Browsable(false), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TAR_PROJECT_GEGEVENS() As TAR_PROJECT_GEGEVENSDataTable
        Get
            Return Me.tableTAR_PROJECT_GEGEVENS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(true), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_TARIEVEN = CType(MyBase.Clone,KING_TARIEVEN)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TARIEVEN")) Is Nothing) Then
                MyBase.Tables.Add(New TARIEVENDataTable(ds.Tables("TARIEVEN")))
            End If
            If (Not (ds.Tables("TARIEF")) Is Nothing) Then
                MyBase.Tables.Add(New TARIEFDataTable(ds.Tables("TARIEF")))
            End If
            If (Not (ds.Tables("TAR_WEBWINKELS")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_WEBWINKELSDataTable(ds.Tables("TAR_WEBWINKELS")))
            End If
            If (Not (ds.Tables("TAR_WEBWINKEL")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_WEBWINKELDataTable(ds.Tables("TAR_WEBWINKEL")))
            End If
            If (Not (ds.Tables("TAR_TAALOMSCHRIJVINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_TAALOMSCHRIJVINGENDataTable(ds.Tables("TAR_TAALOMSCHRIJVINGEN")))
            End If
            If (Not (ds.Tables("TAR_TAALOMSCHRIJVING")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_TAALOMSCHRIJVINGDataTable(ds.Tables("TAR_TAALOMSCHRIJVING")))
            End If
            If (Not (ds.Tables("TAR_PROJECT_GEGEVENS")) Is Nothing) Then
                MyBase.Tables.Add(New TAR_PROJECT_GEGEVENSDataTable(ds.Tables("TAR_PROJECT_GEGEVENS")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTARIEVEN = CType(MyBase.Tables("TARIEVEN"),TARIEVENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTARIEVEN) Is Nothing) Then
                Me.tableTARIEVEN.InitVars
            End If
        End If
        Me.tableTARIEF = CType(MyBase.Tables("TARIEF"),TARIEFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTARIEF) Is Nothing) Then
                Me.tableTARIEF.InitVars
            End If
        End If
        Me.tableTAR_WEBWINKELS = CType(MyBase.Tables("TAR_WEBWINKELS"),TAR_WEBWINKELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAR_WEBWINKELS) Is Nothing) Then
                Me.tableTAR_WEBWINKELS.InitVars
            End If
        End If
        Me.tableTAR_WEBWINKEL = CType(MyBase.Tables("TAR_WEBWINKEL"),TAR_WEBWINKELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAR_WEBWINKEL) Is Nothing) Then
                Me.tableTAR_WEBWINKEL.InitVars
            End If
        End If
        Me.tableTAR_TAALOMSCHRIJVINGEN = CType(MyBase.Tables("TAR_TAALOMSCHRIJVINGEN"),TAR_TAALOMSCHRIJVINGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAR_TAALOMSCHRIJVINGEN) Is Nothing) Then
                Me.tableTAR_TAALOMSCHRIJVINGEN.InitVars
            End If
        End If
        Me.tableTAR_TAALOMSCHRIJVING = CType(MyBase.Tables("TAR_TAALOMSCHRIJVING"),TAR_TAALOMSCHRIJVINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAR_TAALOMSCHRIJVING) Is Nothing) Then
                Me.tableTAR_TAALOMSCHRIJVING.InitVars
            End If
        End If
        Me.tableTAR_PROJECT_GEGEVENS = CType(MyBase.Tables("TAR_PROJECT_GEGEVENS"),TAR_PROJECT_GEGEVENSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAR_PROJECT_GEGEVENS) Is Nothing) Then
                Me.tableTAR_PROJECT_GEGEVENS.InitVars
            End If
        End If
        Me.relationTARIEVEN_TARIEF = Me.Relations("TARIEVEN_TARIEF")
        Me.relationTARIEF_TAR_WEBWINKELS = Me.Relations("TARIEF_TAR_WEBWINKELS")
        Me.relationTAR_WEBWINKELS_TAR_WEBWINKEL = Me.Relations("TAR_WEBWINKELS_TAR_WEBWINKEL")
        Me.relationTARIEF_TAR_TAALOMSCHRIJVINGEN = Me.Relations("TARIEF_TAR_TAALOMSCHRIJVINGEN")
        Me.relationTAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING = Me.Relations("TAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING")
        Me.relationTARIEF_TAR_PROJECT_GEGEVENS = Me.Relations("TARIEF_TAR_PROJECT_GEGEVENS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "KING_TARIEVEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTARIEVEN = New TARIEVENDataTable()
        MyBase.Tables.Add(Me.tableTARIEVEN)
        Me.tableTARIEF = New TARIEFDataTable()
        MyBase.Tables.Add(Me.tableTARIEF)
        Me.tableTAR_WEBWINKELS = New TAR_WEBWINKELSDataTable()
        MyBase.Tables.Add(Me.tableTAR_WEBWINKELS)
        Me.tableTAR_WEBWINKEL = New TAR_WEBWINKELDataTable()
        MyBase.Tables.Add(Me.tableTAR_WEBWINKEL)
        Me.tableTAR_TAALOMSCHRIJVINGEN = New TAR_TAALOMSCHRIJVINGENDataTable()
        MyBase.Tables.Add(Me.tableTAR_TAALOMSCHRIJVINGEN)
        Me.tableTAR_TAALOMSCHRIJVING = New TAR_TAALOMSCHRIJVINGDataTable()
        MyBase.Tables.Add(Me.tableTAR_TAALOMSCHRIJVING)
        Me.tableTAR_PROJECT_GEGEVENS = New TAR_PROJECT_GEGEVENSDataTable()
        MyBase.Tables.Add(Me.tableTAR_PROJECT_GEGEVENS)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("TARIEVEN_TARIEF", New Global.System.Data.DataColumn() {Me.tableTARIEVEN.TARIEVEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEVEN_IdColumn})
        Me.tableTARIEF.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("TARIEF_TAR_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKELS.TARIEF_IdColumn})
        Me.tableTAR_WEBWINKELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("TAR_WEBWINKELS_TAR_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKELS.TAR_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKEL.TAR_WEBWINKELS_IdColumn})
        Me.tableTAR_WEBWINKEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("TARIEF_TAR_TAALOMSCHRIJVINGEN", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVINGEN.TARIEF_IdColumn})
        Me.tableTAR_TAALOMSCHRIJVINGEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("TAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING", New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_IdColumn})
        Me.tableTAR_TAALOMSCHRIJVING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("TARIEF_TAR_PROJECT_GEGEVENS", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_PROJECT_GEGEVENS.TARIEF_IdColumn})
        Me.tableTAR_PROJECT_GEGEVENS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationTARIEVEN_TARIEF = New Global.System.Data.DataRelation("TARIEVEN_TARIEF", New Global.System.Data.DataColumn() {Me.tableTARIEVEN.TARIEVEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEVEN_IdColumn}, false)
        Me.relationTARIEVEN_TARIEF.Nested = true
        Me.Relations.Add(Me.relationTARIEVEN_TARIEF)
        Me.relationTARIEF_TAR_WEBWINKELS = New Global.System.Data.DataRelation("TARIEF_TAR_WEBWINKELS", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKELS.TARIEF_IdColumn}, false)
        Me.relationTARIEF_TAR_WEBWINKELS.Nested = true
        Me.Relations.Add(Me.relationTARIEF_TAR_WEBWINKELS)
        Me.relationTAR_WEBWINKELS_TAR_WEBWINKEL = New Global.System.Data.DataRelation("TAR_WEBWINKELS_TAR_WEBWINKEL", New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKELS.TAR_WEBWINKELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_WEBWINKEL.TAR_WEBWINKELS_IdColumn}, false)
        Me.relationTAR_WEBWINKELS_TAR_WEBWINKEL.Nested = true
        Me.Relations.Add(Me.relationTAR_WEBWINKELS_TAR_WEBWINKEL)
        Me.relationTARIEF_TAR_TAALOMSCHRIJVINGEN = New Global.System.Data.DataRelation("TARIEF_TAR_TAALOMSCHRIJVINGEN", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVINGEN.TARIEF_IdColumn}, false)
        Me.relationTARIEF_TAR_TAALOMSCHRIJVINGEN.Nested = true
        Me.Relations.Add(Me.relationTARIEF_TAR_TAALOMSCHRIJVINGEN)
        Me.relationTAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING = New Global.System.Data.DataRelation("TAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING", New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_IdColumn}, false)
        Me.relationTAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING.Nested = true
        Me.Relations.Add(Me.relationTAR_TAALOMSCHRIJVINGEN_TAR_TAALOMSCHRIJVING)
        Me.relationTARIEF_TAR_PROJECT_GEGEVENS = New Global.System.Data.DataRelation("TARIEF_TAR_PROJECT_GEGEVENS", New Global.System.Data.DataColumn() {Me.tableTARIEF.TARIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableTAR_PROJECT_GEGEVENS.TARIEF_IdColumn}, false)
        Me.relationTARIEF_TAR_PROJECT_GEGEVENS.Nested = true
        Me.Relations.Add(Me.relationTARIEF_TAR_PROJECT_GEGEVENS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTARIEVEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTARIEF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTAR_WEBWINKELS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTAR_WEBWINKEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTAR_TAALOMSCHRIJVINGEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTAR_TAALOMSCHRIJVING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeTAR_PROJECT_GEGEVENS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
