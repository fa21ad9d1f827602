'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_VOORRAADCORRECTIES"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_VOORRAADCORRECTIES
    Inherits Global.System.Data.DataSet
    
    Private tableVOORRAADCORRECTIES As VOORRAADCORRECTIESDataTable
    
    Private tableVOORRAADCORRECTIE As VOORRAADCORRECTIEDataTable
    
    Private tableVOORRAADCORRECTIE_KOP As VOORRAADCORRECTIE_KOPDataTable
    
    Private tableVOORRAADCORRECTIE_REGELS As VOORRAADCORRECTIE_REGELSDataTable
    
    Private tableVOORRAADCORRECTIEREGEL As VOORRAADCORRECTIEREGELDataTable
    
    Private tableVOORRAADCORRECTIESERIENUMMERS As VOORRAADCORRECTIESERIENUMMERSDataTable
    
    Private tableVOORRAADCORRECTIESERIENUMMER As VOORRAADCORRECTIESERIENUMMERDataTable
    
    Private relationVOORRAADCORRECTIES_VOORRAADCORRECTIE As Global.System.Data.DataRelation
    
    Private relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP As Global.System.Data.DataRelation
    
    Private relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS As Global.System.Data.DataRelation
    
    Private relationVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL As Global.System.Data.DataRelation
    
    Private relationVOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS As Global.System.Data.DataRelation
    
    Private relationVOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("VOORRAADCORRECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESDataTable(ds.Tables("VOORRAADCORRECTIES")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIEDataTable(ds.Tables("VOORRAADCORRECTIE")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE_KOP")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIE_KOPDataTable(ds.Tables("VOORRAADCORRECTIE_KOP")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE_REGELS")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIE_REGELSDataTable(ds.Tables("VOORRAADCORRECTIE_REGELS")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIEREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIEREGELDataTable(ds.Tables("VOORRAADCORRECTIEREGEL")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIESERIENUMMERS")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESERIENUMMERSDataTable(ds.Tables("VOORRAADCORRECTIESERIENUMMERS")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIESERIENUMMER")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESERIENUMMERDataTable(ds.Tables("VOORRAADCORRECTIESERIENUMMER")))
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
    Public ReadOnly Property VOORRAADCORRECTIES() As VOORRAADCORRECTIESDataTable
        Get
            Return Me.tableVOORRAADCORRECTIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIE() As VOORRAADCORRECTIEDataTable
        Get
            Return Me.tableVOORRAADCORRECTIE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIE_KOP() As VOORRAADCORRECTIE_KOPDataTable
        Get
            Return Me.tableVOORRAADCORRECTIE_KOP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIE_REGELS() As VOORRAADCORRECTIE_REGELSDataTable
        Get
            Return Me.tableVOORRAADCORRECTIE_REGELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIEREGEL() As VOORRAADCORRECTIEREGELDataTable
        Get
            Return Me.tableVOORRAADCORRECTIEREGEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIESERIENUMMERS() As VOORRAADCORRECTIESERIENUMMERSDataTable
        Get
            Return Me.tableVOORRAADCORRECTIESERIENUMMERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VOORRAADCORRECTIESERIENUMMER() As VOORRAADCORRECTIESERIENUMMERDataTable
        Get
            Return Me.tableVOORRAADCORRECTIESERIENUMMER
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
        Dim cln As KING_VOORRAADCORRECTIES = CType(MyBase.Clone,KING_VOORRAADCORRECTIES)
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
            If (Not (ds.Tables("VOORRAADCORRECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESDataTable(ds.Tables("VOORRAADCORRECTIES")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIEDataTable(ds.Tables("VOORRAADCORRECTIE")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE_KOP")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIE_KOPDataTable(ds.Tables("VOORRAADCORRECTIE_KOP")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIE_REGELS")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIE_REGELSDataTable(ds.Tables("VOORRAADCORRECTIE_REGELS")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIEREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIEREGELDataTable(ds.Tables("VOORRAADCORRECTIEREGEL")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIESERIENUMMERS")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESERIENUMMERSDataTable(ds.Tables("VOORRAADCORRECTIESERIENUMMERS")))
            End If
            If (Not (ds.Tables("VOORRAADCORRECTIESERIENUMMER")) Is Nothing) Then
                MyBase.Tables.Add(New VOORRAADCORRECTIESERIENUMMERDataTable(ds.Tables("VOORRAADCORRECTIESERIENUMMER")))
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
        Me.tableVOORRAADCORRECTIES = CType(MyBase.Tables("VOORRAADCORRECTIES"),VOORRAADCORRECTIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIES) Is Nothing) Then
                Me.tableVOORRAADCORRECTIES.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIE = CType(MyBase.Tables("VOORRAADCORRECTIE"),VOORRAADCORRECTIEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIE) Is Nothing) Then
                Me.tableVOORRAADCORRECTIE.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIE_KOP = CType(MyBase.Tables("VOORRAADCORRECTIE_KOP"),VOORRAADCORRECTIE_KOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIE_KOP) Is Nothing) Then
                Me.tableVOORRAADCORRECTIE_KOP.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIE_REGELS = CType(MyBase.Tables("VOORRAADCORRECTIE_REGELS"),VOORRAADCORRECTIE_REGELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIE_REGELS) Is Nothing) Then
                Me.tableVOORRAADCORRECTIE_REGELS.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIEREGEL = CType(MyBase.Tables("VOORRAADCORRECTIEREGEL"),VOORRAADCORRECTIEREGELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIEREGEL) Is Nothing) Then
                Me.tableVOORRAADCORRECTIEREGEL.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIESERIENUMMERS = CType(MyBase.Tables("VOORRAADCORRECTIESERIENUMMERS"),VOORRAADCORRECTIESERIENUMMERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIESERIENUMMERS) Is Nothing) Then
                Me.tableVOORRAADCORRECTIESERIENUMMERS.InitVars
            End If
        End If
        Me.tableVOORRAADCORRECTIESERIENUMMER = CType(MyBase.Tables("VOORRAADCORRECTIESERIENUMMER"),VOORRAADCORRECTIESERIENUMMERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVOORRAADCORRECTIESERIENUMMER) Is Nothing) Then
                Me.tableVOORRAADCORRECTIESERIENUMMER.InitVars
            End If
        End If
        Me.relationVOORRAADCORRECTIES_VOORRAADCORRECTIE = Me.Relations("VOORRAADCORRECTIES_VOORRAADCORRECTIE")
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP = Me.Relations("VOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP")
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS = Me.Relations("VOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS")
        Me.relationVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL = Me.Relations("VOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL")
        Me.relationVOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS = Me.Relations("VOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS")
        Me.relationVOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER = Me.Relations("VOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER")
    End Sub
    
End Class
