Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_CREDITEUREN"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Private tableCREDITEUREN As CREDITEURENDataTable
    
    Private tableCREDITEUR As CREDITEURDataTable
    
    Private tableNAW_VESTIGINGADRES As NAW_VESTIGINGADRESDataTable
    
    Private tableNAW_CORRESPONDENTIEADRES As NAW_CORRESPONDENTIEADRESDataTable
    
    Private tableNAW_CONTACTPERSONEN As NAW_CONTACTPERSONENDataTable
    
    Private tableNAW_CONTACTPERSOON As NAW_CONTACTPERSOONDataTable
    
    Private tableCP_FUNCTIES As CP_FUNCTIESDataTable
    
    Private tableCP_FUNCTIE As CP_FUNCTIEDataTable
    
    Private tableCP_SELECTIES As CP_SELECTIESDataTable
    
    Private tableCP_SELECTIE As CP_SELECTIEDataTable
    
    Private tableCP_VRIJERUBRIEKEN As CP_VRIJERUBRIEKENDataTable
    
    Private tableCP_VRIJERUBRIEK As CP_VRIJERUBRIEKDataTable
    
    Private tableNAW_VERZENDADRESSEN As NAW_VERZENDADRESSENDataTable
    
    Private tableNAW_VERZENDADRES As NAW_VERZENDADRESDataTable
    
    Private tableADR_VRIJERUBRIEKEN As ADR_VRIJERUBRIEKENDataTable
    
    Private tableADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKDataTable
    
    Private tableNAW_SELECTIES As NAW_SELECTIESDataTable
    
    Private tableNAW_SELECTIE As NAW_SELECTIEDataTable
    
    Private tableNAW_BANKREKENINGEN As NAW_BANKREKENINGENDataTable
    
    Private tableNAW_BANKREKENING As NAW_BANKREKENINGDataTable
    
    Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable
    
    Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable
    
    Private tableDOC_REGELS As DOC_REGELSDataTable
    
    Private tableDOC_REGEL As DOC_REGELDataTable
    
    Private tableNAW_AFLEVERDAGEN As NAW_AFLEVERDAGENDataTable
    
    Private tableNAW_AFLEVERDAG As NAW_AFLEVERDAGDataTable
    
    Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable
    
    Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable
    
    Private relationCREDITEUREN_CREDITEUR As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_VESTIGINGADRES As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_CORRESPONDENTIEADRES As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_CONTACTPERSONEN As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_FUNCTIES As Global.System.Data.DataRelation
    
    Private relationCP_FUNCTIES_CP_FUNCTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_SELECTIES As Global.System.Data.DataRelation
    
    Private relationCP_SELECTIES_CP_SELECTIE As Global.System.Data.DataRelation
    
    Private relationNAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationCP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_VERZENDADRESSEN As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRESSEN_NAW_VERZENDADRES As Global.System.Data.DataRelation
    
    Private relationNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_SELECTIES As Global.System.Data.DataRelation
    
    Private relationNAW_SELECTIES_NAW_SELECTIE As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_BANKREKENINGEN As Global.System.Data.DataRelation
    
    Private relationNAW_BANKREKENINGEN_NAW_BANKREKENING As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_DOCUMENTEN As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING As Global.System.Data.DataRelation
    
    Private relationNAW_DOCUMENT_INSTELLING_DOC_REGELS As Global.System.Data.DataRelation
    
    Private relationDOC_REGELS_DOC_REGEL As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_AFLEVERDAGEN As Global.System.Data.DataRelation
    
    Private relationNAW_AFLEVERDAGEN_NAW_AFLEVERDAG As Global.System.Data.DataRelation
    
    Private relationCREDITEUR_NAW_VRIJERUBRIEKEN As Global.System.Data.DataRelation
    
    Private relationNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("CREDITEUREN")) Is Nothing) Then
                MyBase.Tables.Add(New CREDITEURENDataTable(ds.Tables("CREDITEUREN")))
            End If
            If (Not (ds.Tables("CREDITEUR")) Is Nothing) Then
                MyBase.Tables.Add(New CREDITEURDataTable(ds.Tables("CREDITEUR")))
            End If
            If (Not (ds.Tables("NAW_VESTIGINGADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VESTIGINGADRESDataTable(ds.Tables("NAW_VESTIGINGADRES")))
            End If
            If (Not (ds.Tables("NAW_CORRESPONDENTIEADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CORRESPONDENTIEADRESDataTable(ds.Tables("NAW_CORRESPONDENTIEADRES")))
            End If
            If (Not (ds.Tables("NAW_CONTACTPERSONEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CONTACTPERSONENDataTable(ds.Tables("NAW_CONTACTPERSONEN")))
            End If
            If (Not (ds.Tables("NAW_CONTACTPERSOON")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_CONTACTPERSOONDataTable(ds.Tables("NAW_CONTACTPERSOON")))
            End If
            If (Not (ds.Tables("CP_FUNCTIES")) Is Nothing) Then
                MyBase.Tables.Add(New CP_FUNCTIESDataTable(ds.Tables("CP_FUNCTIES")))
            End If
            If (Not (ds.Tables("CP_FUNCTIE")) Is Nothing) Then
                MyBase.Tables.Add(New CP_FUNCTIEDataTable(ds.Tables("CP_FUNCTIE")))
            End If
            If (Not (ds.Tables("CP_SELECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New CP_SELECTIESDataTable(ds.Tables("CP_SELECTIES")))
            End If
            If (Not (ds.Tables("CP_SELECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New CP_SELECTIEDataTable(ds.Tables("CP_SELECTIE")))
            End If
            If (Not (ds.Tables("CP_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New CP_VRIJERUBRIEKENDataTable(ds.Tables("CP_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("CP_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New CP_VRIJERUBRIEKDataTable(ds.Tables("CP_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("NAW_VERZENDADRESSEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VERZENDADRESSENDataTable(ds.Tables("NAW_VERZENDADRESSEN")))
            End If
            If (Not (ds.Tables("NAW_VERZENDADRES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VERZENDADRESDataTable(ds.Tables("NAW_VERZENDADRES")))
            End If
            If (Not (ds.Tables("ADR_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New ADR_VRIJERUBRIEKENDataTable(ds.Tables("ADR_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("ADR_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New ADR_VRIJERUBRIEKDataTable(ds.Tables("ADR_VRIJERUBRIEK")))
            End If
            If (Not (ds.Tables("NAW_SELECTIES")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_SELECTIESDataTable(ds.Tables("NAW_SELECTIES")))
            End If
            If (Not (ds.Tables("NAW_SELECTIE")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_SELECTIEDataTable(ds.Tables("NAW_SELECTIE")))
            End If
            If (Not (ds.Tables("NAW_BANKREKENINGEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_BANKREKENINGENDataTable(ds.Tables("NAW_BANKREKENINGEN")))
            End If
            If (Not (ds.Tables("NAW_BANKREKENING")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_BANKREKENINGDataTable(ds.Tables("NAW_BANKREKENING")))
            End If
            If (Not (ds.Tables("NAW_DOCUMENTEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENTENDataTable(ds.Tables("NAW_DOCUMENTEN")))
            End If
            If (Not (ds.Tables("NAW_DOCUMENT_INSTELLING")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENT_INSTELLINGDataTable(ds.Tables("NAW_DOCUMENT_INSTELLING")))
            End If
            If (Not (ds.Tables("DOC_REGELS")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELSDataTable(ds.Tables("DOC_REGELS")))
            End If
            If (Not (ds.Tables("DOC_REGEL")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELDataTable(ds.Tables("DOC_REGEL")))
            End If
            If (Not (ds.Tables("NAW_AFLEVERDAGEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_AFLEVERDAGENDataTable(ds.Tables("NAW_AFLEVERDAGEN")))
            End If
            If (Not (ds.Tables("NAW_AFLEVERDAG")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_AFLEVERDAGDataTable(ds.Tables("NAW_AFLEVERDAG")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKENDataTable(ds.Tables("NAW_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKDataTable(ds.Tables("NAW_VRIJERUBRIEK")))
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
    Public ReadOnly Property CREDITEUREN() As CREDITEURENDataTable
        Get
            Return Me.tableCREDITEUREN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CREDITEUR() As CREDITEURDataTable
        Get
            Return Me.tableCREDITEUR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_VESTIGINGADRES() As NAW_VESTIGINGADRESDataTable
        Get
            Return Me.tableNAW_VESTIGINGADRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_CORRESPONDENTIEADRES() As NAW_CORRESPONDENTIEADRESDataTable
        Get
            Return Me.tableNAW_CORRESPONDENTIEADRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_CONTACTPERSONEN() As NAW_CONTACTPERSONENDataTable
        Get
            Return Me.tableNAW_CONTACTPERSONEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_CONTACTPERSOON() As NAW_CONTACTPERSOONDataTable
        Get
            Return Me.tableNAW_CONTACTPERSOON
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_FUNCTIES() As CP_FUNCTIESDataTable
        Get
            Return Me.tableCP_FUNCTIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_FUNCTIE() As CP_FUNCTIEDataTable
        Get
            Return Me.tableCP_FUNCTIE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_SELECTIES() As CP_SELECTIESDataTable
        Get
            Return Me.tableCP_SELECTIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_SELECTIE() As CP_SELECTIEDataTable
        Get
            Return Me.tableCP_SELECTIE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_VRIJERUBRIEKEN() As CP_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableCP_VRIJERUBRIEKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CP_VRIJERUBRIEK() As CP_VRIJERUBRIEKDataTable
        Get
            Return Me.tableCP_VRIJERUBRIEK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_VERZENDADRESSEN() As NAW_VERZENDADRESSENDataTable
        Get
            Return Me.tableNAW_VERZENDADRESSEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_VERZENDADRES() As NAW_VERZENDADRESDataTable
        Get
            Return Me.tableNAW_VERZENDADRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADR_VRIJERUBRIEKEN() As ADR_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableADR_VRIJERUBRIEKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ADR_VRIJERUBRIEK() As ADR_VRIJERUBRIEKDataTable
        Get
            Return Me.tableADR_VRIJERUBRIEK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_SELECTIES() As NAW_SELECTIESDataTable
        Get
            Return Me.tableNAW_SELECTIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_SELECTIE() As NAW_SELECTIEDataTable
        Get
            Return Me.tableNAW_SELECTIE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_BANKREKENINGEN() As NAW_BANKREKENINGENDataTable
        Get
            Return Me.tableNAW_BANKREKENINGEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_BANKREKENING() As NAW_BANKREKENINGDataTable
        Get
            Return Me.tableNAW_BANKREKENING
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_DOCUMENTEN() As NAW_DOCUMENTENDataTable
        Get
            Return Me.tableNAW_DOCUMENTEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_DOCUMENT_INSTELLING() As NAW_DOCUMENT_INSTELLINGDataTable
        Get
            Return Me.tableNAW_DOCUMENT_INSTELLING
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DOC_REGELS() As DOC_REGELSDataTable
        Get
            Return Me.tableDOC_REGELS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DOC_REGEL() As DOC_REGELDataTable
        Get
            Return Me.tableDOC_REGEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_AFLEVERDAGEN() As NAW_AFLEVERDAGENDataTable
        Get
            Return Me.tableNAW_AFLEVERDAGEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_AFLEVERDAG() As NAW_AFLEVERDAGDataTable
        Get
            Return Me.tableNAW_AFLEVERDAG
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_VRIJERUBRIEKEN() As NAW_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableNAW_VRIJERUBRIEKEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NAW_VRIJERUBRIEK() As NAW_VRIJERUBRIEKDataTable
        Get
            Return Me.tableNAW_VRIJERUBRIEK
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
    
End Class
