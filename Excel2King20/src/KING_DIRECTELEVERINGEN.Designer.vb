'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_DIRECTELEVERINGEN"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    Private tableDIRECTELEVERINGEN As DIRECTELEVERINGENDataTable
    
    Private tableDIRECTELEVERING As DIRECTELEVERINGDataTable
    
    Private tableDIRECTELEVERINGKOP As DIRECTELEVERINGKOPDataTable
    
    Private tableDIRECTELEVERINGREGELS As DIRECTELEVERINGREGELSDataTable
    
    Private tableDIRECTELEVERINGREGEL As DIRECTELEVERINGREGELDataTable
    
    Private tableDIRECTELEVERINGREGELDETAILS As DIRECTELEVERINGREGELDETAILSDataTable
    
    Private tableDIRECTELEVERINGREGELDETAIL As DIRECTELEVERINGREGELDETAILDataTable
    
    Private relationDIRECTELEVERINGEN_DIRECTELEVERING As Global.System.Data.DataRelation
    
    Private relationDIRECTELEVERING_DIRECTELEVERINGKOP As Global.System.Data.DataRelation
    
    Private relationDIRECTELEVERING_DIRECTELEVERINGREGELS As Global.System.Data.DataRelation
    
    Private relationDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL As Global.System.Data.DataRelation
    
    Private relationDIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS As Global.System.Data.DataRelation
    
    Private relationDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DIRECTELEVERINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGENDataTable(ds.Tables("DIRECTELEVERINGEN")))
            End If
            If (Not (ds.Tables("DIRECTELEVERING")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGDataTable(ds.Tables("DIRECTELEVERING")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGKOP")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGKOPDataTable(ds.Tables("DIRECTELEVERINGKOP")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELSDataTable(ds.Tables("DIRECTELEVERINGREGELS")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDataTable(ds.Tables("DIRECTELEVERINGREGEL")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELDETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDETAILSDataTable(ds.Tables("DIRECTELEVERINGREGELDETAILS")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDETAILDataTable(ds.Tables("DIRECTELEVERINGREGELDETAIL")))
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
    Public ReadOnly Property DIRECTELEVERINGEN() As DIRECTELEVERINGENDataTable
        Get
            Return Me.tableDIRECTELEVERINGEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERING() As DIRECTELEVERINGDataTable
        Get
            Return Me.tableDIRECTELEVERING
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERINGKOP() As DIRECTELEVERINGKOPDataTable
        Get
            Return Me.tableDIRECTELEVERINGKOP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERINGREGELS() As DIRECTELEVERINGREGELSDataTable
        Get
            Return Me.tableDIRECTELEVERINGREGELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERINGREGEL() As DIRECTELEVERINGREGELDataTable
        Get
            Return Me.tableDIRECTELEVERINGREGEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERINGREGELDETAILS() As DIRECTELEVERINGREGELDETAILSDataTable
        Get
            Return Me.tableDIRECTELEVERINGREGELDETAILS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIRECTELEVERINGREGELDETAIL() As DIRECTELEVERINGREGELDETAILDataTable
        Get
            Return Me.tableDIRECTELEVERINGREGELDETAIL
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
        Dim cln As KING_DIRECTELEVERINGEN = CType(MyBase.Clone,KING_DIRECTELEVERINGEN)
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
            If (Not (ds.Tables("DIRECTELEVERINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGENDataTable(ds.Tables("DIRECTELEVERINGEN")))
            End If
            If (Not (ds.Tables("DIRECTELEVERING")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGDataTable(ds.Tables("DIRECTELEVERING")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGKOP")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGKOPDataTable(ds.Tables("DIRECTELEVERINGKOP")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELSDataTable(ds.Tables("DIRECTELEVERINGREGELS")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDataTable(ds.Tables("DIRECTELEVERINGREGEL")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELDETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDETAILSDataTable(ds.Tables("DIRECTELEVERINGREGELDETAILS")))
            End If
            If (Not (ds.Tables("DIRECTELEVERINGREGELDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New DIRECTELEVERINGREGELDETAILDataTable(ds.Tables("DIRECTELEVERINGREGELDETAIL")))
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
        Me.tableDIRECTELEVERINGEN = CType(MyBase.Tables("DIRECTELEVERINGEN"),DIRECTELEVERINGENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGEN) Is Nothing) Then
                Me.tableDIRECTELEVERINGEN.InitVars
            End If
        End If
        Me.tableDIRECTELEVERING = CType(MyBase.Tables("DIRECTELEVERING"),DIRECTELEVERINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERING) Is Nothing) Then
                Me.tableDIRECTELEVERING.InitVars
            End If
        End If
        Me.tableDIRECTELEVERINGKOP = CType(MyBase.Tables("DIRECTELEVERINGKOP"),DIRECTELEVERINGKOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGKOP) Is Nothing) Then
                Me.tableDIRECTELEVERINGKOP.InitVars
            End If
        End If
        Me.tableDIRECTELEVERINGREGELS = CType(MyBase.Tables("DIRECTELEVERINGREGELS"),DIRECTELEVERINGREGELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGREGELS) Is Nothing) Then
                Me.tableDIRECTELEVERINGREGELS.InitVars
            End If
        End If
        Me.tableDIRECTELEVERINGREGEL = CType(MyBase.Tables("DIRECTELEVERINGREGEL"),DIRECTELEVERINGREGELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGREGEL) Is Nothing) Then
                Me.tableDIRECTELEVERINGREGEL.InitVars
            End If
        End If
        Me.tableDIRECTELEVERINGREGELDETAILS = CType(MyBase.Tables("DIRECTELEVERINGREGELDETAILS"),DIRECTELEVERINGREGELDETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGREGELDETAILS) Is Nothing) Then
                Me.tableDIRECTELEVERINGREGELDETAILS.InitVars
            End If
        End If
        Me.tableDIRECTELEVERINGREGELDETAIL = CType(MyBase.Tables("DIRECTELEVERINGREGELDETAIL"),DIRECTELEVERINGREGELDETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIRECTELEVERINGREGELDETAIL) Is Nothing) Then
                Me.tableDIRECTELEVERINGREGELDETAIL.InitVars
            End If
        End If
        Me.relationDIRECTELEVERINGEN_DIRECTELEVERING = Me.Relations("DIRECTELEVERINGEN_DIRECTELEVERING")
        Me.relationDIRECTELEVERING_DIRECTELEVERINGKOP = Me.Relations("DIRECTELEVERING_DIRECTELEVERINGKOP")
        Me.relationDIRECTELEVERING_DIRECTELEVERINGREGELS = Me.Relations("DIRECTELEVERING_DIRECTELEVERINGREGELS")
        Me.relationDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL = Me.Relations("DIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL")
        Me.relationDIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS = Me.Relations("DIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS")
        Me.relationDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL = Me.Relations("DIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_DIRECTELEVERINGEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDIRECTELEVERINGEN = New DIRECTELEVERINGENDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGEN)
        Me.tableDIRECTELEVERING = New DIRECTELEVERINGDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERING)
        Me.tableDIRECTELEVERINGKOP = New DIRECTELEVERINGKOPDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGKOP)
        Me.tableDIRECTELEVERINGREGELS = New DIRECTELEVERINGREGELSDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGREGELS)
        Me.tableDIRECTELEVERINGREGEL = New DIRECTELEVERINGREGELDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGREGEL)
        Me.tableDIRECTELEVERINGREGELDETAILS = New DIRECTELEVERINGREGELDETAILSDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGREGELDETAILS)
        Me.tableDIRECTELEVERINGREGELDETAIL = New DIRECTELEVERINGREGELDETAILDataTable()
        MyBase.Tables.Add(Me.tableDIRECTELEVERINGREGELDETAIL)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERINGEN_DIRECTELEVERING", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGEN.DIRECTELEVERINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn})
        Me.tableDIRECTELEVERING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERING_DIRECTELEVERINGKOP", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn})
        Me.tableDIRECTELEVERINGKOP.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERING_DIRECTELEVERINGREGELS", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn})
        Me.tableDIRECTELEVERINGREGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERINGREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGELS_IdColumn})
        Me.tableDIRECTELEVERINGREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGEL_IdColumn})
        Me.tableDIRECTELEVERINGREGELDETAILS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("DIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAIL.DIRECTELEVERINGREGELDETAILS_IdColumn})
        Me.tableDIRECTELEVERINGREGELDETAIL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationDIRECTELEVERINGEN_DIRECTELEVERING = New Global.System.Data.DataRelation("DIRECTELEVERINGEN_DIRECTELEVERING", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGEN.DIRECTELEVERINGEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn}, false)
        Me.relationDIRECTELEVERINGEN_DIRECTELEVERING.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERINGEN_DIRECTELEVERING)
        Me.relationDIRECTELEVERING_DIRECTELEVERINGKOP = New Global.System.Data.DataRelation("DIRECTELEVERING_DIRECTELEVERINGKOP", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn}, false)
        Me.relationDIRECTELEVERING_DIRECTELEVERINGKOP.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERING_DIRECTELEVERINGKOP)
        Me.relationDIRECTELEVERING_DIRECTELEVERINGREGELS = New Global.System.Data.DataRelation("DIRECTELEVERING_DIRECTELEVERINGREGELS", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn}, false)
        Me.relationDIRECTELEVERING_DIRECTELEVERINGREGELS.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERING_DIRECTELEVERINGREGELS)
        Me.relationDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL = New Global.System.Data.DataRelation("DIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERINGREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGELS_IdColumn}, false)
        Me.relationDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL)
        Me.relationDIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS = New Global.System.Data.DataRelation("DIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGEL_IdColumn}, false)
        Me.relationDIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERINGREGEL_DIRECTELEVERINGREGELDETAILS)
        Me.relationDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL = New Global.System.Data.DataRelation("DIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIRECTELEVERINGREGELDETAIL.DIRECTELEVERINGREGELDETAILS_IdColumn}, false)
        Me.relationDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL.Nested = true
        Me.Relations.Add(Me.relationDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIRECTELEVERINGEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIRECTELEVERING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIRECTELEVERINGKOP() As Boolean
        Return false
    End Function
    
End Class
