Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(True),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_ORDERS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    Private tableORDERS As ORDERSDataTable
    
    Private tableORDER As ORDERDataTable
    
    Private tableORDERKOP As ORDERKOPDataTable
    
    Private tableORK_VERZENDADRES As ORK_VERZENDADRESDataTable
    
    Private tableORK_EINDBESTEMMINGADRES As ORK_EINDBESTEMMINGADRESDataTable
    
    Private tableORK_VRIJERUBRIEKEN As ORK_VRIJERUBRIEKENDataTable
    
    Private tableORK_VRIJERUBRIEK As ORK_VRIJERUBRIEKDataTable
    
    Private tableORDERCOLLI As ORDERCOLLIDataTable
    
    Private tableORDERCOLLO As ORDERCOLLODataTable
    
    Private tableORDERREGELS As ORDERREGELSDataTable
    
    Private tableORDERREGEL As ORDERREGELDataTable
    
    Private tableORDERREGELDETAILS As ORDERREGELDETAILSDataTable
    
    Private tableORDERREGELDETAIL As ORDERREGELDETAILDataTable
    
    Private relationORDERS_ORDER As Global.System.Data.DataRelation
    
    Private relationORDER_ORDERKOP As Global.System.Data.DataRelation
    
    Private relationORDERKOP_ORK_VERZENDADRES As Global.System.Data.DataRelation
    
    Private relationORDERKOP_ORK_EINDBESTEMMINGADRES As Global.System.Data.DataRelation
    
    Private relationORDERKOP_ORK_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationORDER_ORDERCOLLI As Global.System.Data.DataRelation
    
    Private relationORDERCOLLI_ORDERCOLLO As Global.System.Data.DataRelation
    
    Private relationORDER_ORDERREGELS As Global.System.Data.DataRelation
    
    Private relationORDERREGELS_ORDERREGEL As Global.System.Data.DataRelation
    
    Private relationORDERREGEL_ORDERREGELDETAILS As Global.System.Data.DataRelation
    
    Private relationORDERREGELDETAILS_ORDERREGELDETAIL As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("ORDERS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERSDataTable(ds.Tables("ORDERS")))
            End If
            If (Not (ds.Tables("ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERDataTable(ds.Tables("ORDER")))
            End If
            If (Not (ds.Tables("ORDERKOP")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERKOPDataTable(ds.Tables("ORDERKOP")))
            End If
            If (Not (ds.Tables("ORK_VERZENDADRES")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VERZENDADRESDataTable(ds.Tables("ORK_VERZENDADRES")))
            End If
            If (Not (ds.Tables("ORK_EINDBESTEMMINGADRES")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_EINDBESTEMMINGADRESDataTable(ds.Tables("ORK_EINDBESTEMMINGADRES")))
            End If
            If (Not (ds.Tables("ORK_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VRIJERUBRIEKENDataTable(ds.Tables("ORK_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("ORK_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VRIJERUBRIEKDataTable(ds.Tables("ORK_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("ORDERCOLLI")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLIDataTable(ds.Tables("ORDERCOLLI")))
            End If
            If (Not (ds.Tables("ORDERCOLLO")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLODataTable(ds.Tables("ORDERCOLLO")))
            End If
            If (Not (ds.Tables("ORDERREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELSDataTable(ds.Tables("ORDERREGELS")))
            End If
            If (Not (ds.Tables("ORDERREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDataTable(ds.Tables("ORDERREGEL")))
            End If
            If (Not (ds.Tables("ORDERREGELDETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDETAILSDataTable(ds.Tables("ORDERREGELDETAILS")))
            End If
            If (Not (ds.Tables("ORDERREGELDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDETAILDataTable(ds.Tables("ORDERREGELDETAIL")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERS() As ORDERSDataTable
        Get
            Return Me.tableORDERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDER() As ORDERDataTable
        Get
            Return Me.tableORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERKOP() As ORDERKOPDataTable
        Get
            Return Me.tableORDERKOP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORK_VERZENDADRES() As ORK_VERZENDADRESDataTable
        Get
            Return Me.tableORK_VERZENDADRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORK_EINDBESTEMMINGADRES() As ORK_EINDBESTEMMINGADRESDataTable
        Get
            Return Me.tableORK_EINDBESTEMMINGADRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORK_VRIJERUBRIEKEN() As ORK_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableORK_VRIJERUBRIEKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORK_VRIJERUBRIEK() As ORK_VRIJERUBRIEKDataTable
        Get
            Return Me.tableORK_VRIJERUBRIEK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERCOLLI() As ORDERCOLLIDataTable
        Get
            Return Me.tableORDERCOLLI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERCOLLO() As ORDERCOLLODataTable
        Get
            Return Me.tableORDERCOLLO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERREGELS() As ORDERREGELSDataTable
        Get
            Return Me.tableORDERREGELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERREGEL() As ORDERREGELDataTable
        Get
            Return Me.tableORDERREGEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERREGELDETAILS() As ORDERREGELDETAILSDataTable
        Get
            Return Me.tableORDERREGELDETAILS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERREGELDETAIL() As ORDERREGELDETAILDataTable
        Get
            Return Me.tableORDERREGELDETAIL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As KING_ORDERS = CType(MyBase.Clone,KING_ORDERS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ORDERS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERSDataTable(ds.Tables("ORDERS")))
            End If
            If (Not (ds.Tables("ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERDataTable(ds.Tables("ORDER")))
            End If
            If (Not (ds.Tables("ORDERKOP")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERKOPDataTable(ds.Tables("ORDERKOP")))
            End If
            If (Not (ds.Tables("ORK_VERZENDADRES")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VERZENDADRESDataTable(ds.Tables("ORK_VERZENDADRES")))
            End If
            If (Not (ds.Tables("ORK_EINDBESTEMMINGADRES")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_EINDBESTEMMINGADRESDataTable(ds.Tables("ORK_EINDBESTEMMINGADRES")))
            End If
            If (Not (ds.Tables("ORK_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VRIJERUBRIEKENDataTable(ds.Tables("ORK_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("ORK_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New ORK_VRIJERUBRIEKDataTable(ds.Tables("ORK_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("ORDERCOLLI")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLIDataTable(ds.Tables("ORDERCOLLI")))
            End If
            If (Not (ds.Tables("ORDERCOLLO")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLODataTable(ds.Tables("ORDERCOLLO")))
            End If
            If (Not (ds.Tables("ORDERREGELS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELSDataTable(ds.Tables("ORDERREGELS")))
            End If
            If (Not (ds.Tables("ORDERREGEL")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDataTable(ds.Tables("ORDERREGEL")))
            End If
            If (Not (ds.Tables("ORDERREGELDETAILS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDETAILSDataTable(ds.Tables("ORDERREGELDETAILS")))
            End If
            If (Not (ds.Tables("ORDERREGELDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERREGELDETAILDataTable(ds.Tables("ORDERREGELDETAIL")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableORDERS = CType(MyBase.Tables("ORDERS"),ORDERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERS) Is Nothing) Then
                Me.tableORDERS.InitVars
            End If
        End If
        Me.tableORDER = CType(MyBase.Tables("ORDER"),ORDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDER) Is Nothing) Then
                Me.tableORDER.InitVars
            End If
        End If
        Me.tableORDERKOP = CType(MyBase.Tables("ORDERKOP"),ORDERKOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERKOP) Is Nothing) Then
                Me.tableORDERKOP.InitVars
            End If
        End If
        Me.tableORK_VERZENDADRES = CType(MyBase.Tables("ORK_VERZENDADRES"),ORK_VERZENDADRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORK_VERZENDADRES) Is Nothing) Then
                Me.tableORK_VERZENDADRES.InitVars
            End If
        End If
        Me.tableORK_EINDBESTEMMINGADRES = CType(MyBase.Tables("ORK_EINDBESTEMMINGADRES"),ORK_EINDBESTEMMINGADRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORK_EINDBESTEMMINGADRES) Is Nothing) Then
                Me.tableORK_EINDBESTEMMINGADRES.InitVars
            End If
        End If
        Me.tableORK_VRIJERUBRIEKEN = CType(MyBase.Tables("ORK_VRIJERUBRIEKEN"),ORK_VRIJERUBRIEKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORK_VRIJERUBRIEKEN) Is Nothing) Then
                Me.tableORK_VRIJERUBRIEKEN.InitVars
            End If
        End If
        Me.tableORK_VRIJERUBRIEK = CType(MyBase.Tables("ORK_VRIJERUBRIEK"),ORK_VRIJERUBRIEKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORK_VRIJERUBRIEK) Is Nothing) Then
                Me.tableORK_VRIJERUBRIEK.InitVars
            End If
        End If
        Me.tableORDERCOLLI = CType(MyBase.Tables("ORDERCOLLI"),ORDERCOLLIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERCOLLI) Is Nothing) Then
                Me.tableORDERCOLLI.InitVars
            End If
        End If
        Me.tableORDERCOLLO = CType(MyBase.Tables("ORDERCOLLO"),ORDERCOLLODataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERCOLLO) Is Nothing) Then
                Me.tableORDERCOLLO.InitVars
            End If
        End If
        Me.tableORDERREGELS = CType(MyBase.Tables("ORDERREGELS"),ORDERREGELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERREGELS) Is Nothing) Then
                Me.tableORDERREGELS.InitVars
            End If
        End If
        Me.tableORDERREGEL = CType(MyBase.Tables("ORDERREGEL"),ORDERREGELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERREGEL) Is Nothing) Then
                Me.tableORDERREGEL.InitVars
            End If
        End If
        Me.tableORDERREGELDETAILS = CType(MyBase.Tables("ORDERREGELDETAILS"),ORDERREGELDETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERREGELDETAILS) Is Nothing) Then
                Me.tableORDERREGELDETAILS.InitVars
            End If
        End If
        Me.tableORDERREGELDETAIL = CType(MyBase.Tables("ORDERREGELDETAIL"),ORDERREGELDETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableORDERREGELDETAIL) Is Nothing) Then
                Me.tableORDERREGELDETAIL.InitVars
            End If
        End If
        Me.relationORDERS_ORDER = Me.Relations("ORDERS_ORDER")
        Me.relationORDER_ORDERKOP = Me.Relations("ORDER_ORDERKOP")
        Me.relationORDERKOP_ORK_VERZENDADRES = Me.Relations("ORDERKOP_ORK_VERZENDADRES")
        Me.relationORDERKOP_ORK_EINDBESTEMMINGADRES = Me.Relations("ORDERKOP_ORK_EINDBESTEMMINGADRES")
        Me.relationORDERKOP_ORK_VRIJERUBRIEKEN = Me.Relations("ORDERKOP_ORK_VRIJERUBRIEKEN")
        Me.relationORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK = Me.Relations("ORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK")
        Me.relationORDER_ORDERCOLLI = Me.Relations("ORDER_ORDERCOLLI")
        Me.relationORDERCOLLI_ORDERCOLLO = Me.Relations("ORDERCOLLI_ORDERCOLLO")
        Me.relationORDER_ORDERREGELS = Me.Relations("ORDER_ORDERREGELS")
        Me.relationORDERREGELS_ORDERREGEL = Me.Relations("ORDERREGELS_ORDERREGEL")
        Me.relationORDERREGEL_ORDERREGELDETAILS = Me.Relations("ORDERREGEL_ORDERREGELDETAILS")
        Me.relationORDERREGELDETAILS_ORDERREGELDETAIL = Me.Relations("ORDERREGELDETAILS_ORDERREGELDETAIL")
    End Sub
    
End Class
