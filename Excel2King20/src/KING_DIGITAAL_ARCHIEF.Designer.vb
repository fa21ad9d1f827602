Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_DIGITAAL_ARCHIEF"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_DIGITAAL_ARCHIEF
    Inherits Global.System.Data.DataSet
    
    Private tableDIGITAAL_ARCHIEF As DIGITAAL_ARCHIEFDataTable
    
    Private tableDIGITAAL_ARCHIEFSTUK As DIGITAAL_ARCHIEFSTUKDataTable
    
    Private relationDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("DIGITAAL_ARCHIEF")) Is Nothing) Then
                MyBase.Tables.Add(New DIGITAAL_ARCHIEFDataTable(ds.Tables("DIGITAAL_ARCHIEF")))
            End If
            If (Not (ds.Tables("DIGITAAL_ARCHIEFSTUK")) Is Nothing) Then
                MyBase.Tables.Add(New DIGITAAL_ARCHIEFSTUKDataTable(ds.Tables("DIGITAAL_ARCHIEFSTUK")))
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
    Public ReadOnly Property DIGITAAL_ARCHIEF() As DIGITAAL_ARCHIEFDataTable
        Get
            Return Me.tableDIGITAAL_ARCHIEF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DIGITAAL_ARCHIEFSTUK() As DIGITAAL_ARCHIEFSTUKDataTable
        Get
            Return Me.tableDIGITAAL_ARCHIEFSTUK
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
        Dim cln As KING_DIGITAAL_ARCHIEF = CType(MyBase.Clone,KING_DIGITAAL_ARCHIEF)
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
            If (Not (ds.Tables("DIGITAAL_ARCHIEF")) Is Nothing) Then
                MyBase.Tables.Add(New DIGITAAL_ARCHIEFDataTable(ds.Tables("DIGITAAL_ARCHIEF")))
            End If
            If (Not (ds.Tables("DIGITAAL_ARCHIEFSTUK")) Is Nothing) Then
                MyBase.Tables.Add(New DIGITAAL_ARCHIEFSTUKDataTable(ds.Tables("DIGITAAL_ARCHIEFSTUK")))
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
        Me.tableDIGITAAL_ARCHIEF = CType(MyBase.Tables("DIGITAAL_ARCHIEF"),DIGITAAL_ARCHIEFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIGITAAL_ARCHIEF) Is Nothing) Then
                Me.tableDIGITAAL_ARCHIEF.InitVars
            End If
        End If
        Me.tableDIGITAAL_ARCHIEFSTUK = CType(MyBase.Tables("DIGITAAL_ARCHIEFSTUK"),DIGITAAL_ARCHIEFSTUKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDIGITAAL_ARCHIEFSTUK) Is Nothing) Then
                Me.tableDIGITAAL_ARCHIEFSTUK.InitVars
            End If
        End If
        Me.relationDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK = Me.Relations("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_DIGITAAL_ARCHIEF"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDIGITAAL_ARCHIEF = New DIGITAAL_ARCHIEFDataTable()
        MyBase.Tables.Add(Me.tableDIGITAAL_ARCHIEF)
        Me.tableDIGITAAL_ARCHIEFSTUK = New DIGITAAL_ARCHIEFSTUKDataTable()
        MyBase.Tables.Add(Me.tableDIGITAAL_ARCHIEFSTUK)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK", New Global.System.Data.DataColumn() {Me.tableDIGITAAL_ARCHIEF.DIGITAAL_ARCHIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn})
        Me.tableDIGITAAL_ARCHIEFSTUK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK = New Global.System.Data.DataRelation("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK", New Global.System.Data.DataColumn() {Me.tableDIGITAAL_ARCHIEF.DIGITAAL_ARCHIEF_IdColumn}, New Global.System.Data.DataColumn() {Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn}, false)
        Me.relationDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK.Nested = true
        Me.Relations.Add(Me.relationDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIGITAAL_ARCHIEF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDIGITAAL_ARCHIEFSTUK() As Boolean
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
        Dim ds As KING_DIGITAAL_ARCHIEF = New KING_DIGITAAL_ARCHIEF()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DIGITAAL_ARCHIEFRowChangeEventHandler(ByVal sender As Object, ByVal e As DIGITAAL_ARCHIEFRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DIGITAAL_ARCHIEFSTUKRowChangeEventHandler(ByVal sender As Object, ByVal e As DIGITAAL_ARCHIEFSTUKRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DIGITAAL_ARCHIEFDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIGITAAL_ARCHIEFRow)
        
        Private columnDIGITAAL_ARCHIEF_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIGITAAL_ARCHIEF"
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
        Public ReadOnly Property DIGITAAL_ARCHIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGITAAL_ARCHIEF_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIGITAAL_ARCHIEFRow
            Get
                Return CType(Me.Rows(index),DIGITAAL_ARCHIEFRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFRowChanging As DIGITAAL_ARCHIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFRowChanged As DIGITAAL_ARCHIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFRowDeleting As DIGITAAL_ARCHIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFRowDeleted As DIGITAAL_ARCHIEFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDIGITAAL_ARCHIEFRow(ByVal row As DIGITAAL_ARCHIEFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDIGITAAL_ARCHIEFRow() As DIGITAAL_ARCHIEFRow
            Dim rowDIGITAAL_ARCHIEFRow As DIGITAAL_ARCHIEFRow = CType(Me.NewRow,DIGITAAL_ARCHIEFRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowDIGITAAL_ARCHIEFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIGITAAL_ARCHIEFRow)
            Return rowDIGITAAL_ARCHIEFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIGITAAL_ARCHIEFDataTable = CType(MyBase.Clone,DIGITAAL_ARCHIEFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIGITAAL_ARCHIEFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDIGITAAL_ARCHIEF_Id = MyBase.Columns("DIGITAAL_ARCHIEF_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDIGITAAL_ARCHIEF_Id = New Global.System.Data.DataColumn("DIGITAAL_ARCHIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIGITAAL_ARCHIEF_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDIGITAAL_ARCHIEF_Id}, true))
            Me.columnDIGITAAL_ARCHIEF_Id.AutoIncrement = true
            Me.columnDIGITAAL_ARCHIEF_Id.AllowDBNull = false
            Me.columnDIGITAAL_ARCHIEF_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIGITAAL_ARCHIEFRow() As DIGITAAL_ARCHIEFRow
            Return CType(Me.NewRow,DIGITAAL_ARCHIEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIGITAAL_ARCHIEFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIGITAAL_ARCHIEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIGITAAL_ARCHIEFRowChangedEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFRowChanged(Me, New DIGITAAL_ARCHIEFRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIGITAAL_ARCHIEFRowChangingEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFRowChanging(Me, New DIGITAAL_ARCHIEFRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIGITAAL_ARCHIEFRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFRowDeleted(Me, New DIGITAAL_ARCHIEFRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIGITAAL_ARCHIEFRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFRowDeleting(Me, New DIGITAAL_ARCHIEFRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIGITAAL_ARCHIEFRow(ByVal row As DIGITAAL_ARCHIEFRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_DIGITAAL_ARCHIEF = New KING_DIGITAAL_ARCHIEF()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DIGITAAL_ARCHIEFDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DIGITAAL_ARCHIEFSTUKDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIGITAAL_ARCHIEFSTUKRow)
        
        Private columnDAR_ARCHIEFSOORT As Global.System.Data.DataColumn
        
        Private columnDAR_EXTERN_ID As Global.System.Data.DataColumn
        
        Private columnDAR_DATUM As Global.System.Data.DataColumn
        
        Private columnDAR_AANGEMAAKT_DOOR As Global.System.Data.DataColumn
        
        Private columnDAR_AANGEMAAKT_OP As Global.System.Data.DataColumn
        
        Private columnDAR_INTERNE_CODE As Global.System.Data.DataColumn
        
        Private columnDAR_EXTERNE_CODE As Global.System.Data.DataColumn
        
        Private columnDAR_NAW_SOORT As Global.System.Data.DataColumn
        
        Private columnDAR_NAW_BESTAND As Global.System.Data.DataColumn
        
        Private columnDAR_NAW_NUMMER As Global.System.Data.DataColumn
        
        Private columnDAR_CONTACTPERSOON As Global.System.Data.DataColumn
        
        Private columnDAR_OPMERKING As Global.System.Data.DataColumn
        
        Private columnDAR_BESTANDSNAAM As Global.System.Data.DataColumn
        
        Private columnDAR_VERWERKSOORT As Global.System.Data.DataColumn
        
        Private columnDAR_DAGBOEK As Global.System.Data.DataColumn
        
        Private columnDAR_AFGEHANDELD As Global.System.Data.DataColumn
        
        Private columnDIGITAAL_ARCHIEF_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIGITAAL_ARCHIEFSTUK"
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
        Public ReadOnly Property DAR_ARCHIEFSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_ARCHIEFSOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_EXTERN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_EXTERN_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_DATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_DATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_AANGEMAAKT_DOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_AANGEMAAKT_DOOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_AANGEMAAKT_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_AANGEMAAKT_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_INTERNE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_INTERNE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_EXTERNE_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_EXTERNE_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_NAW_SOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_NAW_SOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_NAW_BESTANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_NAW_BESTAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_NAW_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_NAW_NUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_CONTACTPERSOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_CONTACTPERSOON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_OPMERKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_BESTANDSNAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_BESTANDSNAAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_VERWERKSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_VERWERKSOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_DAGBOEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_DAGBOEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DAR_AFGEHANDELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAR_AFGEHANDELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGITAAL_ARCHIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGITAAL_ARCHIEF_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIGITAAL_ARCHIEFSTUKRow
            Get
                Return CType(Me.Rows(index),DIGITAAL_ARCHIEFSTUKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFSTUKRowChanging As DIGITAAL_ARCHIEFSTUKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFSTUKRowChanged As DIGITAAL_ARCHIEFSTUKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFSTUKRowDeleting As DIGITAAL_ARCHIEFSTUKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIGITAAL_ARCHIEFSTUKRowDeleted As DIGITAAL_ARCHIEFSTUKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDIGITAAL_ARCHIEFSTUKRow(ByVal row As DIGITAAL_ARCHIEFSTUKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDIGITAAL_ARCHIEFSTUKRow(ByVal DAR_ARCHIEFSOORT As String, ByVal DAR_EXTERN_ID As String, ByVal DAR_DATUM As Date, ByVal DAR_AANGEMAAKT_DOOR As String, ByVal DAR_AANGEMAAKT_OP As Date, ByVal DAR_INTERNE_CODE As String, ByVal DAR_EXTERNE_CODE As String, ByVal DAR_NAW_SOORT As String, ByVal DAR_NAW_BESTAND As String, ByVal DAR_NAW_NUMMER As Long, ByVal DAR_CONTACTPERSOON As String, ByVal DAR_OPMERKING As String, ByVal DAR_BESTANDSNAAM As String, ByVal DAR_VERWERKSOORT As String, ByVal DAR_DAGBOEK As String, ByVal DAR_AFGEHANDELD As String, ByVal parentDIGITAAL_ARCHIEFRowByDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK As DIGITAAL_ARCHIEFRow) As DIGITAAL_ARCHIEFSTUKRow
            Dim rowDIGITAAL_ARCHIEFSTUKRow As DIGITAAL_ARCHIEFSTUKRow = CType(Me.NewRow,DIGITAAL_ARCHIEFSTUKRow)
            Dim columnValuesArray() As Object = New Object() {DAR_ARCHIEFSOORT, DAR_EXTERN_ID, DAR_DATUM, DAR_AANGEMAAKT_DOOR, DAR_AANGEMAAKT_OP, DAR_INTERNE_CODE, DAR_EXTERNE_CODE, DAR_NAW_SOORT, DAR_NAW_BESTAND, DAR_NAW_NUMMER, DAR_CONTACTPERSOON, DAR_OPMERKING, DAR_BESTANDSNAAM, DAR_VERWERKSOORT, DAR_DAGBOEK, DAR_AFGEHANDELD, Nothing}
            If (Not (parentDIGITAAL_ARCHIEFRowByDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK) Is Nothing) Then
                columnValuesArray(16) = parentDIGITAAL_ARCHIEFRowByDIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK(0)
            End If
            rowDIGITAAL_ARCHIEFSTUKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIGITAAL_ARCHIEFSTUKRow)
            Return rowDIGITAAL_ARCHIEFSTUKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIGITAAL_ARCHIEFSTUKDataTable = CType(MyBase.Clone,DIGITAAL_ARCHIEFSTUKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIGITAAL_ARCHIEFSTUKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDAR_ARCHIEFSOORT = MyBase.Columns("DAR_ARCHIEFSOORT")
            Me.columnDAR_EXTERN_ID = MyBase.Columns("DAR_EXTERN_ID")
            Me.columnDAR_DATUM = MyBase.Columns("DAR_DATUM")
            Me.columnDAR_AANGEMAAKT_DOOR = MyBase.Columns("DAR_AANGEMAAKT_DOOR")
            Me.columnDAR_AANGEMAAKT_OP = MyBase.Columns("DAR_AANGEMAAKT_OP")
            Me.columnDAR_INTERNE_CODE = MyBase.Columns("DAR_INTERNE_CODE")
            Me.columnDAR_EXTERNE_CODE = MyBase.Columns("DAR_EXTERNE_CODE")
            Me.columnDAR_NAW_SOORT = MyBase.Columns("DAR_NAW_SOORT")
            Me.columnDAR_NAW_BESTAND = MyBase.Columns("DAR_NAW_BESTAND")
            Me.columnDAR_NAW_NUMMER = MyBase.Columns("DAR_NAW_NUMMER")
            Me.columnDAR_CONTACTPERSOON = MyBase.Columns("DAR_CONTACTPERSOON")
            Me.columnDAR_OPMERKING = MyBase.Columns("DAR_OPMERKING")
            Me.columnDAR_BESTANDSNAAM = MyBase.Columns("DAR_BESTANDSNAAM")
            Me.columnDAR_VERWERKSOORT = MyBase.Columns("DAR_VERWERKSOORT")
            Me.columnDAR_DAGBOEK = MyBase.Columns("DAR_DAGBOEK")
            Me.columnDAR_AFGEHANDELD = MyBase.Columns("DAR_AFGEHANDELD")
            Me.columnDIGITAAL_ARCHIEF_Id = MyBase.Columns("DIGITAAL_ARCHIEF_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDAR_ARCHIEFSOORT = New Global.System.Data.DataColumn("DAR_ARCHIEFSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_ARCHIEFSOORT)
            Me.columnDAR_EXTERN_ID = New Global.System.Data.DataColumn("DAR_EXTERN_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_EXTERN_ID)
            Me.columnDAR_DATUM = New Global.System.Data.DataColumn("DAR_DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_DATUM)
            Me.columnDAR_AANGEMAAKT_DOOR = New Global.System.Data.DataColumn("DAR_AANGEMAAKT_DOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_AANGEMAAKT_DOOR)
            Me.columnDAR_AANGEMAAKT_OP = New Global.System.Data.DataColumn("DAR_AANGEMAAKT_OP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_AANGEMAAKT_OP)
            Me.columnDAR_INTERNE_CODE = New Global.System.Data.DataColumn("DAR_INTERNE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_INTERNE_CODE)
            Me.columnDAR_EXTERNE_CODE = New Global.System.Data.DataColumn("DAR_EXTERNE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_EXTERNE_CODE)
            Me.columnDAR_NAW_SOORT = New Global.System.Data.DataColumn("DAR_NAW_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_NAW_SOORT)
            Me.columnDAR_NAW_BESTAND = New Global.System.Data.DataColumn("DAR_NAW_BESTAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_NAW_BESTAND)
            Me.columnDAR_NAW_NUMMER = New Global.System.Data.DataColumn("DAR_NAW_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_NAW_NUMMER)
            Me.columnDAR_CONTACTPERSOON = New Global.System.Data.DataColumn("DAR_CONTACTPERSOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_CONTACTPERSOON)
            Me.columnDAR_OPMERKING = New Global.System.Data.DataColumn("DAR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_OPMERKING)
            Me.columnDAR_BESTANDSNAAM = New Global.System.Data.DataColumn("DAR_BESTANDSNAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_BESTANDSNAAM)
            Me.columnDAR_VERWERKSOORT = New Global.System.Data.DataColumn("DAR_VERWERKSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_VERWERKSOORT)
            Me.columnDAR_DAGBOEK = New Global.System.Data.DataColumn("DAR_DAGBOEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_DAGBOEK)
            Me.columnDAR_AFGEHANDELD = New Global.System.Data.DataColumn("DAR_AFGEHANDELD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAR_AFGEHANDELD)
            Me.columnDIGITAAL_ARCHIEF_Id = New Global.System.Data.DataColumn("DIGITAAL_ARCHIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIGITAAL_ARCHIEF_Id)
            Me.columnDAR_ARCHIEFSOORT.AllowDBNull = false
            Me.columnDAR_ARCHIEFSOORT.MaxLength = 10
            Me.columnDAR_EXTERN_ID.MaxLength = 20
            Me.columnDAR_AANGEMAAKT_DOOR.MaxLength = 40
            Me.columnDAR_INTERNE_CODE.MaxLength = 40
            Me.columnDAR_EXTERNE_CODE.MaxLength = 40
            Me.columnDAR_CONTACTPERSOON.MaxLength = 3
            Me.columnDAR_BESTANDSNAAM.AllowDBNull = false
            Me.columnDAR_BESTANDSNAAM.MaxLength = 255
            Me.columnDAR_DAGBOEK.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIGITAAL_ARCHIEFSTUKRow() As DIGITAAL_ARCHIEFSTUKRow
            Return CType(Me.NewRow,DIGITAAL_ARCHIEFSTUKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIGITAAL_ARCHIEFSTUKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIGITAAL_ARCHIEFSTUKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIGITAAL_ARCHIEFSTUKRowChangedEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFSTUKRowChanged(Me, New DIGITAAL_ARCHIEFSTUKRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFSTUKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIGITAAL_ARCHIEFSTUKRowChangingEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFSTUKRowChanging(Me, New DIGITAAL_ARCHIEFSTUKRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFSTUKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIGITAAL_ARCHIEFSTUKRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFSTUKRowDeleted(Me, New DIGITAAL_ARCHIEFSTUKRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFSTUKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIGITAAL_ARCHIEFSTUKRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIGITAAL_ARCHIEFSTUKRowDeleting(Me, New DIGITAAL_ARCHIEFSTUKRowChangeEvent(CType(e.Row,DIGITAAL_ARCHIEFSTUKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIGITAAL_ARCHIEFSTUKRow(ByVal row As DIGITAAL_ARCHIEFSTUKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_DIGITAAL_ARCHIEF = New KING_DIGITAAL_ARCHIEF()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DIGITAAL_ARCHIEFSTUKDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIGITAAL_ARCHIEFRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIGITAAL_ARCHIEF As DIGITAAL_ARCHIEFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIGITAAL_ARCHIEF = CType(Me.Table,DIGITAAL_ARCHIEFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGITAAL_ARCHIEF_Id() As Integer
            Get
                Return CType(Me(Me.tableDIGITAAL_ARCHIEF.DIGITAAL_ARCHIEF_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEF.DIGITAAL_ARCHIEF_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDIGITAAL_ARCHIEFSTUKRows() As DIGITAAL_ARCHIEFSTUKRow()
            If (Me.Table.ChildRelations("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK") Is Nothing) Then
                Return New DIGITAAL_ARCHIEFSTUKRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK")),DIGITAAL_ARCHIEFSTUKRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIGITAAL_ARCHIEFSTUKRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIGITAAL_ARCHIEFSTUK As DIGITAAL_ARCHIEFSTUKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIGITAAL_ARCHIEFSTUK = CType(Me.Table,DIGITAAL_ARCHIEFSTUKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_ARCHIEFSOORT() As String
            Get
                Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_ARCHIEFSOORTColumn),String)
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_ARCHIEFSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_EXTERN_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERN_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_EXTERN_ID' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_DATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_DATUM' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_AANGEMAAKT_DOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_DOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_AANGEMAAKT_DOOR' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_DOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_AANGEMAAKT_OP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_OPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_AANGEMAAKT_OP' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_OPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_INTERNE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_INTERNE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_INTERNE_CODE' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_INTERNE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_EXTERNE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERNE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_EXTERNE_CODE' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERNE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_NAW_SOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_SOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_NAW_SOORT' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_SOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_NAW_BESTAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_BESTANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_NAW_BESTAND' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_BESTANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_NAW_NUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_NUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_NAW_NUMMER' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_CONTACTPERSOON() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_CONTACTPERSOONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_CONTACTPERSOON' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_CONTACTPERSOONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_OPMERKING' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_BESTANDSNAAM() As String
            Get
                Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_BESTANDSNAAMColumn),String)
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_BESTANDSNAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_VERWERKSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_VERWERKSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_VERWERKSOORT' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_VERWERKSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_DAGBOEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DAGBOEKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_DAGBOEK' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DAGBOEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DAR_AFGEHANDELD() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AFGEHANDELDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAR_AFGEHANDELD' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AFGEHANDELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGITAAL_ARCHIEF_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGITAAL_ARCHIEF_Id' in table 'DIGITAAL_ARCHIEFSTUK' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGITAAL_ARCHIEFRow() As DIGITAAL_ARCHIEFRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK")),DIGITAAL_ARCHIEFRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DIGITAAL_ARCHIEF_DIGITAAL_ARCHIEFSTUK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_EXTERN_IDNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERN_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_EXTERN_IDNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERN_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_DATUMNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DATUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_DATUMNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DATUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_AANGEMAAKT_DOORNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_DOORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_AANGEMAAKT_DOORNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_DOORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_AANGEMAAKT_OPNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_OPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_AANGEMAAKT_OPNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AANGEMAAKT_OPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_INTERNE_CODENull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_INTERNE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_INTERNE_CODENull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_INTERNE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_EXTERNE_CODENull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERNE_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_EXTERNE_CODENull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_EXTERNE_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_NAW_SOORTNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_SOORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_NAW_SOORTNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_SOORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_NAW_BESTANDNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_BESTANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_NAW_BESTANDNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_BESTANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_NAW_NUMMERNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_NUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_NAW_NUMMERNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_NAW_NUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_CONTACTPERSOONNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_CONTACTPERSOONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_CONTACTPERSOONNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_CONTACTPERSOONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_OPMERKINGNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_OPMERKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_OPMERKINGNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_OPMERKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_VERWERKSOORTNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_VERWERKSOORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_VERWERKSOORTNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_VERWERKSOORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_DAGBOEKNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DAGBOEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_DAGBOEKNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_DAGBOEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDAR_AFGEHANDELDNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AFGEHANDELDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDAR_AFGEHANDELDNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DAR_AFGEHANDELDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGITAAL_ARCHIEF_IdNull() As Boolean
            Return Me.IsNull(Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGITAAL_ARCHIEF_IdNull()
            Me(Me.tableDIGITAAL_ARCHIEFSTUK.DIGITAAL_ARCHIEF_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DIGITAAL_ARCHIEFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DIGITAAL_ARCHIEFRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DIGITAAL_ARCHIEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DIGITAAL_ARCHIEFRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DIGITAAL_ARCHIEFSTUKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DIGITAAL_ARCHIEFSTUKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DIGITAAL_ARCHIEFSTUKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DIGITAAL_ARCHIEFSTUKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
