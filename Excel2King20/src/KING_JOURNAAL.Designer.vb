<System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("KING_JOURNAAL"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Serializable()> _
Partial Public Class KING_JOURNAAL
    Inherits System.Data.DataSet

    Private tableBOEKINGSGANGEN As BOEKINGSGANGENDataTable

    Private tableBOEKINGSGANG As BOEKINGSGANGDataTable

    Private tableJOURNAALPOSTEN As JOURNAALPOSTENDataTable

    Private tableJOURNAALPOST As JOURNAALPOSTDataTable

    Private tableJOURNAALREGELS As JOURNAALREGELSDataTable

    Private tableJOURNAALREGEL As JOURNAALREGELDataTable

    Private tableHULPREKENING As HULPREKENINGDataTable

    Private relationBOEKINGSGANGEN_BOEKINGSGANG As System.Data.DataRelation

    Private relationBOEKINGSGANG_JOURNAALPOSTEN As System.Data.DataRelation

    Private relationJOURNAALPOSTEN_JOURNAALPOST As System.Data.DataRelation

    Private relationJOURNAALPOST_JOURNAALREGELS As System.Data.DataRelation

    Private relationJOURNAALREGELS_JOURNAALREGEL As System.Data.DataRelation

    Private relationJOURNAALREGEL_HULPREKENING As System.Data.DataRelation

    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("BOEKINGSGANGEN")) Is Nothing) Then
                MyBase.Tables.Add(New BOEKINGSGANGENDataTable(ds.Tables("BOEKINGSGANGEN")))
            End If
            If (Not (ds.Tables("BOEKINGSGANG")) Is Nothing) Then
                MyBase.Tables.Add(New BOEKINGSGANGDataTable(ds.Tables("BOEKINGSGANG")))
            End If
            If (Not (ds.Tables("JOURNAALPOSTEN")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALPOSTENDataTable(ds.Tables("JOURNAALPOSTEN")))
            End If
            If (Not (ds.Tables("JOURNAALPOST")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALPOSTDataTable(ds.Tables("JOURNAALPOST")))
            End If
            If (Not (ds.Tables("JOURNAALREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALREGELSDataTable(ds.Tables("JOURNAALREGELS")))
            End If
            If (Not (ds.Tables("JOURNAALREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALREGELDataTable(ds.Tables("JOURNAALREGEL")))
            End If
            If (Not (ds.Tables("HULPREKENING")) Is Nothing) Then
                MyBase.Tables.Add(New HULPREKENINGDataTable(ds.Tables("HULPREKENING")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BOEKINGSGANGEN() As BOEKINGSGANGENDataTable
        Get
            Return Me.tableBOEKINGSGANGEN
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property BOEKINGSGANG() As BOEKINGSGANGDataTable
        Get
            Return Me.tableBOEKINGSGANG
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JOURNAALPOSTEN() As JOURNAALPOSTENDataTable
        Get
            Return Me.tableJOURNAALPOSTEN
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JOURNAALPOST() As JOURNAALPOSTDataTable
        Get
            Return Me.tableJOURNAALPOST
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JOURNAALREGELS() As JOURNAALREGELSDataTable
        Get
            Return Me.tableJOURNAALREGELS
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property JOURNAALREGEL() As JOURNAALREGELDataTable
        Get
            Return Me.tableJOURNAALREGEL
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property HULPREKENING() As HULPREKENINGDataTable
        Get
            Return Me.tableHULPREKENING
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As KING_JOURNAAL = CType(MyBase.Clone, KING_JOURNAAL)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("BOEKINGSGANGEN")) Is Nothing) Then
                MyBase.Tables.Add(New BOEKINGSGANGENDataTable(ds.Tables("BOEKINGSGANGEN")))
            End If
            If (Not (ds.Tables("BOEKINGSGANG")) Is Nothing) Then
                MyBase.Tables.Add(New BOEKINGSGANGDataTable(ds.Tables("BOEKINGSGANG")))
            End If
            If (Not (ds.Tables("JOURNAALPOSTEN")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALPOSTENDataTable(ds.Tables("JOURNAALPOSTEN")))
            End If
            If (Not (ds.Tables("JOURNAALPOST")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALPOSTDataTable(ds.Tables("JOURNAALPOST")))
            End If
            If (Not (ds.Tables("JOURNAALREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALREGELSDataTable(ds.Tables("JOURNAALREGELS")))
            End If
            If (Not (ds.Tables("JOURNAALREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New JOURNAALREGELDataTable(ds.Tables("JOURNAALREGEL")))
            End If
            If (Not (ds.Tables("HULPREKENING")) Is Nothing) Then
                MyBase.Tables.Add(New HULPREKENINGDataTable(ds.Tables("HULPREKENING")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBOEKINGSGANGEN = CType(MyBase.Tables("BOEKINGSGANGEN"), BOEKINGSGANGENDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBOEKINGSGANGEN) Is Nothing) Then
                Me.tableBOEKINGSGANGEN.InitVars()
            End If
        End If
        Me.tableBOEKINGSGANG = CType(MyBase.Tables("BOEKINGSGANG"), BOEKINGSGANGDataTable)
        If (initTable = True) Then
            If (Not (Me.tableBOEKINGSGANG) Is Nothing) Then
                Me.tableBOEKINGSGANG.InitVars()
            End If
        End If
        Me.tableJOURNAALPOSTEN = CType(MyBase.Tables("JOURNAALPOSTEN"), JOURNAALPOSTENDataTable)
        If (initTable = True) Then
            If (Not (Me.tableJOURNAALPOSTEN) Is Nothing) Then
                Me.tableJOURNAALPOSTEN.InitVars()
            End If
        End If
        Me.tableJOURNAALPOST = CType(MyBase.Tables("JOURNAALPOST"), JOURNAALPOSTDataTable)
        If (initTable = True) Then
            If (Not (Me.tableJOURNAALPOST) Is Nothing) Then
                Me.tableJOURNAALPOST.InitVars()
            End If
        End If
        Me.tableJOURNAALREGELS = CType(MyBase.Tables("JOURNAALREGELS"), JOURNAALREGELSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableJOURNAALREGELS) Is Nothing) Then
                Me.tableJOURNAALREGELS.InitVars()
            End If
        End If
        Me.tableJOURNAALREGEL = CType(MyBase.Tables("JOURNAALREGEL"), JOURNAALREGELDataTable)
        If (initTable = True) Then
            If (Not (Me.tableJOURNAALREGEL) Is Nothing) Then
                Me.tableJOURNAALREGEL.InitVars()
            End If
        End If
        Me.tableHULPREKENING = CType(MyBase.Tables("HULPREKENING"), HULPREKENINGDataTable)
        If (initTable = True) Then
            If (Not (Me.tableHULPREKENING) Is Nothing) Then
                Me.tableHULPREKENING.InitVars()
            End If
        End If
        Me.relationBOEKINGSGANGEN_BOEKINGSGANG = Me.Relations("BOEKINGSGANGEN_BOEKINGSGANG")
        Me.relationBOEKINGSGANG_JOURNAALPOSTEN = Me.Relations("BOEKINGSGANG_JOURNAALPOSTEN")
        Me.relationJOURNAALPOSTEN_JOURNAALPOST = Me.Relations("JOURNAALPOSTEN_JOURNAALPOST")
        Me.relationJOURNAALPOST_JOURNAALREGELS = Me.Relations("JOURNAALPOST_JOURNAALREGELS")
        Me.relationJOURNAALREGELS_JOURNAALREGEL = Me.Relations("JOURNAALREGELS_JOURNAALREGEL")
        Me.relationJOURNAALREGEL_HULPREKENING = Me.Relations("JOURNAALREGEL_HULPREKENING")
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "KING_JOURNAAL"
        Me.Prefix = ""
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBOEKINGSGANGEN = New BOEKINGSGANGENDataTable
        MyBase.Tables.Add(Me.tableBOEKINGSGANGEN)
        Me.tableBOEKINGSGANG = New BOEKINGSGANGDataTable
        MyBase.Tables.Add(Me.tableBOEKINGSGANG)
        Me.tableJOURNAALPOSTEN = New JOURNAALPOSTENDataTable
        MyBase.Tables.Add(Me.tableJOURNAALPOSTEN)
        Me.tableJOURNAALPOST = New JOURNAALPOSTDataTable
        MyBase.Tables.Add(Me.tableJOURNAALPOST)
        Me.tableJOURNAALREGELS = New JOURNAALREGELSDataTable
        MyBase.Tables.Add(Me.tableJOURNAALREGELS)
        Me.tableJOURNAALREGEL = New JOURNAALREGELDataTable
        MyBase.Tables.Add(Me.tableJOURNAALREGEL)
        Me.tableHULPREKENING = New HULPREKENINGDataTable
        MyBase.Tables.Add(Me.tableHULPREKENING)
        Dim fkc As System.Data.ForeignKeyConstraint
        fkc = New System.Data.ForeignKeyConstraint("BOEKINGSGANGEN_BOEKINGSGANG", New System.Data.DataColumn() {Me.tableBOEKINGSGANGEN.BOEKINGSGANGEN_IdColumn}, New System.Data.DataColumn() {Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn})
        Me.tableBOEKINGSGANG.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("BOEKINGSGANG_JOURNAALPOSTEN", New System.Data.DataColumn() {Me.tableBOEKINGSGANG.BOEKINGSGANG_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn})
        Me.tableJOURNAALPOSTEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("JOURNAALPOSTEN_JOURNAALPOST", New System.Data.DataColumn() {Me.tableJOURNAALPOSTEN.JOURNAALPOSTEN_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn})
        Me.tableJOURNAALPOST.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("JOURNAALPOST_JOURNAALREGELS", New System.Data.DataColumn() {Me.tableJOURNAALPOST.JOURNAALPOST_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn})
        Me.tableJOURNAALREGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("JOURNAALREGELS_JOURNAALREGEL", New System.Data.DataColumn() {Me.tableJOURNAALREGELS.JOURNAALREGELS_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALREGEL.JOURNAALREGELS_IdColumn})
        Me.tableJOURNAALREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        fkc = New System.Data.ForeignKeyConstraint("JOURNAALREGEL_HULPREKENING", New System.Data.DataColumn() {Me.tableJOURNAALREGEL.JOURNAALREGEL_IdColumn}, New System.Data.DataColumn() {Me.tableHULPREKENING.JOURNAALREGEL_IdColumn})
        Me.tableHULPREKENING.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.relationBOEKINGSGANGEN_BOEKINGSGANG = New System.Data.DataRelation("BOEKINGSGANGEN_BOEKINGSGANG", New System.Data.DataColumn() {Me.tableBOEKINGSGANGEN.BOEKINGSGANGEN_IdColumn}, New System.Data.DataColumn() {Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn}, False)
        Me.relationBOEKINGSGANGEN_BOEKINGSGANG.Nested = True
        Me.Relations.Add(Me.relationBOEKINGSGANGEN_BOEKINGSGANG)
        Me.relationBOEKINGSGANG_JOURNAALPOSTEN = New System.Data.DataRelation("BOEKINGSGANG_JOURNAALPOSTEN", New System.Data.DataColumn() {Me.tableBOEKINGSGANG.BOEKINGSGANG_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn}, False)
        Me.relationBOEKINGSGANG_JOURNAALPOSTEN.Nested = True
        Me.Relations.Add(Me.relationBOEKINGSGANG_JOURNAALPOSTEN)
        Me.relationJOURNAALPOSTEN_JOURNAALPOST = New System.Data.DataRelation("JOURNAALPOSTEN_JOURNAALPOST", New System.Data.DataColumn() {Me.tableJOURNAALPOSTEN.JOURNAALPOSTEN_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn}, False)
        Me.relationJOURNAALPOSTEN_JOURNAALPOST.Nested = True
        Me.Relations.Add(Me.relationJOURNAALPOSTEN_JOURNAALPOST)
        Me.relationJOURNAALPOST_JOURNAALREGELS = New System.Data.DataRelation("JOURNAALPOST_JOURNAALREGELS", New System.Data.DataColumn() {Me.tableJOURNAALPOST.JOURNAALPOST_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn}, False)
        Me.relationJOURNAALPOST_JOURNAALREGELS.Nested = True
        Me.Relations.Add(Me.relationJOURNAALPOST_JOURNAALREGELS)
        Me.relationJOURNAALREGELS_JOURNAALREGEL = New System.Data.DataRelation("JOURNAALREGELS_JOURNAALREGEL", New System.Data.DataColumn() {Me.tableJOURNAALREGELS.JOURNAALREGELS_IdColumn}, New System.Data.DataColumn() {Me.tableJOURNAALREGEL.JOURNAALREGELS_IdColumn}, False)
        Me.relationJOURNAALREGELS_JOURNAALREGEL.Nested = True
        Me.Relations.Add(Me.relationJOURNAALREGELS_JOURNAALREGEL)
        Me.relationJOURNAALREGEL_HULPREKENING = New System.Data.DataRelation("JOURNAALREGEL_HULPREKENING", New System.Data.DataColumn() {Me.tableJOURNAALREGEL.JOURNAALREGEL_IdColumn}, New System.Data.DataColumn() {Me.tableHULPREKENING.JOURNAALREGEL_IdColumn}, False)
        Me.relationJOURNAALREGEL_HULPREKENING.Nested = True
        Me.Relations.Add(Me.relationJOURNAALREGEL_HULPREKENING)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeBOEKINGSGANGEN() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeBOEKINGSGANG() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeJOURNAALPOSTEN() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeJOURNAALPOST() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeJOURNAALREGELS() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeJOURNAALREGEL() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeHULPREKENING() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As KING_JOURNAAL = New KING_JOURNAAL
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
