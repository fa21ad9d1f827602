' Holds an in-memory set of typed tables on top of DataSet, each reached through a read-only
' property that returns a field directly with no lookup in Tables by name. There are two ways to
' build it. The public constructor runs InitClass between BeginInit and EndInit. The
' deserialization constructor either accepts what the base class restored from a binary payload,
' or rebuilds the tables from an XML schema string and then loads the rows. Both constructors
' attach SchemaChanged to the Tables and Relations collections only as their last step, so adding
' the initial tables raises no change events. Clone calls InitVars on the copy and carries the
' schema serialization mode across.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_RELATIES"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Starts as IncludeSchema. The SchemaSerializationMode override reads and writes this field,
    ''' and Clone copies it into each clone.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        ' Default construction of the base class, so this constructor builds the whole schema
        ' itself through InitClass.
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the DataSet treats the schema work as one
        ' initialization that ends at EndInit.
        Me.BeginInit
        Me.InitClass
        ' The one handler instance is attached to both collections, and only after InitClass has
        ' added the tables. Because of that order, building the initial schema does not call
        ' SchemaChanged once for each table or relation added. Moving these lines above InitClass
        ' would change that.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing False as the last argument tells the base DataSet not to construct the schema,
        ' so the branches below decide how the schema is rebuilt.
        MyBase.New(info, context, false)
        ' For a binary payload the base constructor has already restored the content, so only
        ' InitVars(False) and the handler hookup are needed. The early Return skips the XML schema
        ' parsing and GetSerializationData further down.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The "XmlSchema" entry is read before the mode is checked because both branches below
        ' parse this same string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a throwaway untyped DataSet. Each
        ' table found there is then wrapped in its typed table class and added here, rather than
        ' reading the schema into this instance directly.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Temporary holder used only to parse strSchema. Its tables serve as sources for the
            ' typed table constructors and for the Merge below.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A table is added only when the parsed schema contains that exact name. For example,
            ' a schema without "CP_SELECTIE" leaves that table out of Tables, and the rest still
            ' load. The untyped table is passed to the typed constructor as its source.
            If (Not (ds.Tables("RELATIES")) Is Nothing) Then
                ' Later checks repeat this pattern in a fixed order, so Tables holds the typed
                ' tables in the order listed here, minus any the schema lacks.
                MyBase.Tables.Add(New RELATIESDataTable(ds.Tables("RELATIES")))
            End If
            If (Not (ds.Tables("RELATIE")) Is Nothing) Then
                MyBase.Tables.Add(New RELATIEDataTable(ds.Tables("RELATIE")))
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
            ' Plural and singular names are handled as separate, independent tables. Neither one
            ' is skipped when only the other one is present.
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
            If (Not (ds.Tables("NAW_DOCUMENT")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENTDataTable(ds.Tables("NAW_DOCUMENT")))
            End If
            ' The name is matched in full, so a near match such as "NAW_DOCUMENT" does not satisfy
            ' this check.
            If (Not (ds.Tables("NAW_DOCUMENT_INSTELLING")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_DOCUMENT_INSTELLINGDataTable(ds.Tables("NAW_DOCUMENT_INSTELLING")))
            End If
            If (Not (ds.Tables("DOC_REGELS")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELSDataTable(ds.Tables("DOC_REGELS")))
            End If
            If (Not (ds.Tables("DOC_REGEL")) Is Nothing) Then
                MyBase.Tables.Add(New DOC_REGELDataTable(ds.Tables("DOC_REGEL")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEKEN")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKENDataTable(ds.Tables("NAW_VRIJERUBRIEKEN")))
            End If
            If (Not (ds.Tables("NAW_VRIJERUBRIEK")) Is Nothing) Then
                MyBase.Tables.Add(New NAW_VRIJERUBRIEKDataTable(ds.Tables("NAW_VRIJERUBRIEK")))
            End If
            ' DataSet-level settings are copied from the parsed schema before Merge, so the merge
            ' runs under the source's name, namespace, locale, case sensitivity and constraint
            ' enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' This takes on the source's setting rather than keeping this instance's own, so
            ' constraint checking during the later row load follows the serialized DataSet.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserveChanges, together with MissingSchemaAction.Add, brings
            ' over the schema parts that the typed tables above did not supply. That covers
            ' relations, constraints, and any table in the schema whose name is missing from the
            ' list above; such a table is added as a plain DataTable. At this point ds holds
            ' schema only, because row data is read later by GetSerializationData.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs after the Merge so it sees the final set of tables and relations,
            ' including any the Merge added.
            Me.InitVars
        Else
            ' For any other mode the schema string is read straight into this instance, with no
            ' typed-table wrapping and no Merge.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are read from the serialization info only after the schema exists in either branch.
        ' Reading them earlier would leave the data with no tables or columns to go into.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the handler is attached last, so the table and relation
        ' additions made during deserialization raise no SchemaChanged calls.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations and MyBase.Relations are the same collection, because the shadowing
        ' Relations property returns MyBase.Relations.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids. Content visibility makes designers
    ''' persist the table's contents rather than the property reference itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RELATIES() As RELATIESDataTable
        Get
            ' Returns the field as it stands, with no lookup by name. Its value is whatever the
            ' constructor, InitVars or Clone left in place, so a table added to Tables in some
            ' other way is reachable only through Tables.
            Return Me.tableRELATIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RELATIE() As RELATIEDataTable
        Get
            ' Same direct field return as RELATIES. The property has no setter, so callers cannot
            ' replace the table object.
            Return Me.tableRELATIE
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
            ' Separate field from NAW_CONTACTPERSONEN. Each property returns only its own table.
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
            ' The same direct field read applies to every property here, so none of them adds a
            ' table when it is absent.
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
            ' Separate field from NAW_BANKREKENINGEN; the two tables are independent objects in
            ' Tables.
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
    Public ReadOnly Property NAW_DOCUMENT() As NAW_DOCUMENTDataTable
        Get
            Return Me.tableNAW_DOCUMENT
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
            ' Separate field from DOC_REGELS. Reading it makes no change to Tables.
            Return Me.tableDOC_REGEL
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
            ' Last typed accessor. Like all the ones before it, it only reads a field and never
            ' touches Tables.
            Return Me.tableNAW_VRIJERUBRIEK
        End Get
    End Property
    
    ''' <summary>
    ''' Unlike the table properties, this one is Browsable(True) and Visible, so designers show and
    ''' persist the chosen mode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Returns the stored field, which starts as IncludeSchema, without consulting the base
            ' DataSet's own value.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any enum value is accepted and stored unchecked. Overriding the property lets this
            ' typed DataSet hold ExcludeSchema, which the base DataSet refuses for untyped
            ' instances.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property with Hidden designer visibility, so designers do not persist the
    ''' raw collection. Callers still get the same collection object as MyBase.Tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' This is the same collection the constructors add typed tables to and attach
            ' SchemaChanged to.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same designer reason as Tables. It returns the unchanged base collection.
    ''' </summary>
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
        ' Same BeginInit, InitClass, EndInit sequence as the public constructor. However, this
        ' override attaches no SchemaChanged handlers, so schema changes made afterwards on an
        ' instance set up this way do not reach SchemaChanged.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema without rows. The cast to KING_RELATIES works because
        ' the copy is created as this instance's own runtime type.
        Dim cln As KING_RELATIES = CType(MyBase.Clone,KING_RELATIES)
        ' InitVars runs on the clone, not on Me, so the copy's typed properties follow its own
        ' tables.
        cln.InitVars
        ' The mode is copied explicitly so the clone serializes with the same schema setting as
        ' the original. Otherwise it would fall back to the field's IncludeSchema default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Always returns False, so designers never write out the Tables collection. That keeps the
        ' typed properties from being persisted twice.
        Return false
    End Function
    
End Class
