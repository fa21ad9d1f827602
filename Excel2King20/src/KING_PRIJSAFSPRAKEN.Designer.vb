Option Strict Off
Option Explicit On

<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(True),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("KING_PRIJSAFSPRAKEN"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class KING_PRIJSAFSPRAKEN
    Inherits System.Data.DataSet
    
    Private tablePRIJSAFSPRAKEN As PRIJSAFSPRAKENDataTable
    
    Private tablePRIJSAFSPRAAK As PRIJSAFSPRAAKDataTable
    
    Private relationPRIJSAFSPRAKEN_PRIJSAFSPRAAK As System.Data.DataRelation
    
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PRIJSAFSPRAKEN")) Is Nothing) Then
                MyBase.Tables.Add(New PRIJSAFSPRAKENDataTable(ds.Tables("PRIJSAFSPRAKEN")))
            End If
            If (Not (ds.Tables("PRIJSAFSPRAAK")) Is Nothing) Then
                MyBase.Tables.Add(New PRIJSAFSPRAAKDataTable(ds.Tables("PRIJSAFSPRAAK")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRIJSAFSPRAKEN() As PRIJSAFSPRAKENDataTable
        Get
            Return Me.tablePRIJSAFSPRAKEN
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PRIJSAFSPRAAK() As PRIJSAFSPRAAKDataTable
        Get
            Return Me.tablePRIJSAFSPRAAK
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As KING_PRIJSAFSPRAKEN = CType(MyBase.Clone,KING_PRIJSAFSPRAKEN)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PRIJSAFSPRAKEN")) Is Nothing) Then
                MyBase.Tables.Add(New PRIJSAFSPRAKENDataTable(ds.Tables("PRIJSAFSPRAKEN")))
            End If
            If (Not (ds.Tables("PRIJSAFSPRAAK")) Is Nothing) Then
                MyBase.Tables.Add(New PRIJSAFSPRAAKDataTable(ds.Tables("PRIJSAFSPRAAK")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePRIJSAFSPRAKEN = CType(MyBase.Tables("PRIJSAFSPRAKEN"),PRIJSAFSPRAKENDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRIJSAFSPRAKEN) Is Nothing) Then
                Me.tablePRIJSAFSPRAKEN.InitVars
            End If
        End If
        Me.tablePRIJSAFSPRAAK = CType(MyBase.Tables("PRIJSAFSPRAAK"),PRIJSAFSPRAAKDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRIJSAFSPRAAK) Is Nothing) Then
                Me.tablePRIJSAFSPRAAK.InitVars
            End If
        End If
        Me.relationPRIJSAFSPRAKEN_PRIJSAFSPRAAK = Me.Relations("PRIJSAFSPRAKEN_PRIJSAFSPRAAK")
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_PRIJSAFSPRAKEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePRIJSAFSPRAKEN = New PRIJSAFSPRAKENDataTable()
        MyBase.Tables.Add(Me.tablePRIJSAFSPRAKEN)
        Me.tablePRIJSAFSPRAAK = New PRIJSAFSPRAAKDataTable()
        MyBase.Tables.Add(Me.tablePRIJSAFSPRAAK)
        Dim fkc As System.Data.ForeignKeyConstraint
        fkc = New System.Data.ForeignKeyConstraint("PRIJSAFSPRAKEN_PRIJSAFSPRAAK", New System.Data.DataColumn() {Me.tablePRIJSAFSPRAKEN.PRIJSAFSPRAKEN_IdColumn}, New System.Data.DataColumn() {Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn})
        Me.tablePRIJSAFSPRAAK.Constraints.Add(fkc)
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        fkc.DeleteRule = System.Data.Rule.Cascade
        fkc.UpdateRule = System.Data.Rule.Cascade
        Me.relationPRIJSAFSPRAKEN_PRIJSAFSPRAAK = New System.Data.DataRelation("PRIJSAFSPRAKEN_PRIJSAFSPRAAK", New System.Data.DataColumn() {Me.tablePRIJSAFSPRAKEN.PRIJSAFSPRAKEN_IdColumn}, New System.Data.DataColumn() {Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn}, false)
        Me.relationPRIJSAFSPRAKEN_PRIJSAFSPRAAK.Nested = true
        Me.Relations.Add(Me.relationPRIJSAFSPRAKEN_PRIJSAFSPRAAK)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRIJSAFSPRAKEN() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRIJSAFSPRAAK() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As KING_PRIJSAFSPRAKEN = New KING_PRIJSAFSPRAKEN()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PRIJSAFSPRAKENRowChangeEventHandler(ByVal sender As Object, ByVal e As PRIJSAFSPRAKENRowChangeEvent)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PRIJSAFSPRAAKRowChangeEventHandler(ByVal sender As Object, ByVal e As PRIJSAFSPRAAKRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PRIJSAFSPRAKENDataTable
        Inherits System.Data.TypedTableBase(Of PRIJSAFSPRAKENRow)
        
        Private columnPRIJSAFSPRAKEN_Id As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PRIJSAFSPRAKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRIJSAFSPRAKEN_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRIJSAFSPRAKEN_Id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PRIJSAFSPRAKENRow
            Get
                Return CType(Me.Rows(index),PRIJSAFSPRAKENRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAKENRowChanging As PRIJSAFSPRAKENRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAKENRowChanged As PRIJSAFSPRAKENRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAKENRowDeleting As PRIJSAFSPRAKENRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAKENRowDeleted As PRIJSAFSPRAKENRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPRIJSAFSPRAKENRow(ByVal row As PRIJSAFSPRAKENRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPRIJSAFSPRAKENRow() As PRIJSAFSPRAKENRow
            Dim rowPRIJSAFSPRAKENRow As PRIJSAFSPRAKENRow = CType(Me.NewRow,PRIJSAFSPRAKENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowPRIJSAFSPRAKENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPRIJSAFSPRAKENRow)
            Return rowPRIJSAFSPRAKENRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As PRIJSAFSPRAKENDataTable = CType(MyBase.Clone,PRIJSAFSPRAKENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New PRIJSAFSPRAKENDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRIJSAFSPRAKEN_Id = MyBase.Columns("PRIJSAFSPRAKEN_Id")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPRIJSAFSPRAKEN_Id = New System.Data.DataColumn("PRIJSAFSPRAKEN_Id", GetType(System.Int32), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPRIJSAFSPRAKEN_Id)
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnPRIJSAFSPRAKEN_Id}, true))
            Me.columnPRIJSAFSPRAKEN_Id.AutoIncrement = true
            Me.columnPRIJSAFSPRAKEN_Id.AllowDBNull = false
            Me.columnPRIJSAFSPRAKEN_Id.Unique = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPRIJSAFSPRAKENRow() As PRIJSAFSPRAKENRow
            Return CType(Me.NewRow,PRIJSAFSPRAKENRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New PRIJSAFSPRAKENRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(PRIJSAFSPRAKENRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PRIJSAFSPRAKENRowChangedEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAKENRowChanged(Me, New PRIJSAFSPRAKENRowChangeEvent(CType(e.Row,PRIJSAFSPRAKENRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PRIJSAFSPRAKENRowChangingEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAKENRowChanging(Me, New PRIJSAFSPRAKENRowChangeEvent(CType(e.Row,PRIJSAFSPRAKENRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PRIJSAFSPRAKENRowDeletedEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAKENRowDeleted(Me, New PRIJSAFSPRAKENRowChangeEvent(CType(e.Row,PRIJSAFSPRAKENRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PRIJSAFSPRAKENRowDeletingEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAKENRowDeleting(Me, New PRIJSAFSPRAKENRowChangeEvent(CType(e.Row,PRIJSAFSPRAKENRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePRIJSAFSPRAKENRow(ByVal row As PRIJSAFSPRAKENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_PRIJSAFSPRAKEN = New KING_PRIJSAFSPRAKEN()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PRIJSAFSPRAKENDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PRIJSAFSPRAAKDataTable
        Inherits System.Data.TypedTableBase(Of PRIJSAFSPRAAKRow)
        
        Private columnPRA_GID As System.Data.DataColumn
        
        Private columnPRA_SOORTPRIJSAFSPRAAK As System.Data.DataColumn
        
        Private columnPRA_DEBITEURNUMMER As System.Data.DataColumn
        
        Private columnPRA_DEBITEURGROEPNUMMER As System.Data.DataColumn
        
        Private columnPRA_ARTIKELNUMMER As System.Data.DataColumn
        
        Private columnPRA_OPBRENGSTGROEPNUMMER As System.Data.DataColumn
        
        Private columnPRA_TYPEPRIJSAFSPRAAK As System.Data.DataColumn
        
        Private columnPRA_VALUTACODE As System.Data.DataColumn
        
        Private columnPRA_INEXBTW As System.Data.DataColumn
        
        Private columnPRA_PRIJS As System.Data.DataColumn
        
        Private columnPRA_KORTINGSPERCENTAGE As System.Data.DataColumn
        
        Private columnPRA_KORTINGSBEDRAG As System.Data.DataColumn
        
        Private columnPRA_STAFFELCODE As System.Data.DataColumn
        
        Private columnPRA_OPMERKING As System.Data.DataColumn
        
        Private columnPRIJSAFSPRAKEN_Id As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PRIJSAFSPRAAK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_GIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_GID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_SOORTPRIJSAFSPRAAKColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_SOORTPRIJSAFSPRAAK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_DEBITEURNUMMERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_DEBITEURNUMMER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_DEBITEURGROEPNUMMERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_DEBITEURGROEPNUMMER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_ARTIKELNUMMERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_ARTIKELNUMMER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_OPBRENGSTGROEPNUMMERColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_OPBRENGSTGROEPNUMMER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_TYPEPRIJSAFSPRAAKColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_TYPEPRIJSAFSPRAAK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_VALUTACODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_VALUTACODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_INEXBTWColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_INEXBTW
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_PRIJSColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_PRIJS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_KORTINGSPERCENTAGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_KORTINGSPERCENTAGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_KORTINGSBEDRAGColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_KORTINGSBEDRAG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_STAFFELCODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_STAFFELCODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRA_OPMERKINGColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRA_OPMERKING
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRIJSAFSPRAKEN_IdColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRIJSAFSPRAKEN_Id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PRIJSAFSPRAAKRow
            Get
                Return CType(Me.Rows(index),PRIJSAFSPRAAKRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAAKRowChanging As PRIJSAFSPRAAKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAAKRowChanged As PRIJSAFSPRAAKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAAKRowDeleting As PRIJSAFSPRAAKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PRIJSAFSPRAAKRowDeleted As PRIJSAFSPRAAKRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPRIJSAFSPRAAKRow(ByVal row As PRIJSAFSPRAAKRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPRIJSAFSPRAAKRow( _
                    ByVal PRA_GID As Long,  _
                    ByVal PRA_SOORTPRIJSAFSPRAAK As String,  _
                    ByVal PRA_DEBITEURNUMMER As Long,  _
                    ByVal PRA_DEBITEURGROEPNUMMER As Long,  _
                    ByVal PRA_ARTIKELNUMMER As String,  _
                    ByVal PRA_OPBRENGSTGROEPNUMMER As String,  _
                    ByVal PRA_TYPEPRIJSAFSPRAAK As String,  _
                    ByVal PRA_VALUTACODE As String,  _
                    ByVal PRA_INEXBTW As String,  _
                    ByVal PRA_PRIJS As Decimal,  _
                    ByVal PRA_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal PRA_KORTINGSBEDRAG As Decimal,  _
                    ByVal PRA_STAFFELCODE As String,  _
                    ByVal PRA_OPMERKING As String,  _
                    ByVal parentPRIJSAFSPRAKENRowByPRIJSAFSPRAKEN_PRIJSAFSPRAAK As PRIJSAFSPRAKENRow) As PRIJSAFSPRAAKRow
            Dim rowPRIJSAFSPRAAKRow As PRIJSAFSPRAAKRow = CType(Me.NewRow,PRIJSAFSPRAAKRow)
            Dim columnValuesArray() As Object = New Object() {PRA_GID, PRA_SOORTPRIJSAFSPRAAK, PRA_DEBITEURNUMMER, PRA_DEBITEURGROEPNUMMER, PRA_ARTIKELNUMMER, PRA_OPBRENGSTGROEPNUMMER, PRA_TYPEPRIJSAFSPRAAK, PRA_VALUTACODE, PRA_INEXBTW, PRA_PRIJS, PRA_KORTINGSPERCENTAGE, PRA_KORTINGSBEDRAG, PRA_STAFFELCODE, PRA_OPMERKING, Nothing}
            If (Not (parentPRIJSAFSPRAKENRowByPRIJSAFSPRAKEN_PRIJSAFSPRAAK) Is Nothing) Then
                columnValuesArray(14) = parentPRIJSAFSPRAKENRowByPRIJSAFSPRAKEN_PRIJSAFSPRAAK(0)
            End If
            rowPRIJSAFSPRAAKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPRIJSAFSPRAAKRow)
            Return rowPRIJSAFSPRAAKRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As PRIJSAFSPRAAKDataTable = CType(MyBase.Clone,PRIJSAFSPRAAKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New PRIJSAFSPRAAKDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPRA_GID = MyBase.Columns("PRA_GID")
            Me.columnPRA_SOORTPRIJSAFSPRAAK = MyBase.Columns("PRA_SOORTPRIJSAFSPRAAK")
            Me.columnPRA_DEBITEURNUMMER = MyBase.Columns("PRA_DEBITEURNUMMER")
            Me.columnPRA_DEBITEURGROEPNUMMER = MyBase.Columns("PRA_DEBITEURGROEPNUMMER")
            Me.columnPRA_ARTIKELNUMMER = MyBase.Columns("PRA_ARTIKELNUMMER")
            Me.columnPRA_OPBRENGSTGROEPNUMMER = MyBase.Columns("PRA_OPBRENGSTGROEPNUMMER")
            Me.columnPRA_TYPEPRIJSAFSPRAAK = MyBase.Columns("PRA_TYPEPRIJSAFSPRAAK")
            Me.columnPRA_VALUTACODE = MyBase.Columns("PRA_VALUTACODE")
            Me.columnPRA_INEXBTW = MyBase.Columns("PRA_INEXBTW")
            Me.columnPRA_PRIJS = MyBase.Columns("PRA_PRIJS")
            Me.columnPRA_KORTINGSPERCENTAGE = MyBase.Columns("PRA_KORTINGSPERCENTAGE")
            Me.columnPRA_KORTINGSBEDRAG = MyBase.Columns("PRA_KORTINGSBEDRAG")
            Me.columnPRA_STAFFELCODE = MyBase.Columns("PRA_STAFFELCODE")
            Me.columnPRA_OPMERKING = MyBase.Columns("PRA_OPMERKING")
            Me.columnPRIJSAFSPRAKEN_Id = MyBase.Columns("PRIJSAFSPRAKEN_Id")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPRA_GID = New System.Data.DataColumn("PRA_GID", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_GID)
            Me.columnPRA_SOORTPRIJSAFSPRAAK = New System.Data.DataColumn("PRA_SOORTPRIJSAFSPRAAK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_SOORTPRIJSAFSPRAAK)
            Me.columnPRA_DEBITEURNUMMER = New System.Data.DataColumn("PRA_DEBITEURNUMMER", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_DEBITEURNUMMER)
            Me.columnPRA_DEBITEURGROEPNUMMER = New System.Data.DataColumn("PRA_DEBITEURGROEPNUMMER", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_DEBITEURGROEPNUMMER)
            Me.columnPRA_ARTIKELNUMMER = New System.Data.DataColumn("PRA_ARTIKELNUMMER", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_ARTIKELNUMMER)
            Me.columnPRA_OPBRENGSTGROEPNUMMER = New System.Data.DataColumn("PRA_OPBRENGSTGROEPNUMMER", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_OPBRENGSTGROEPNUMMER)
            Me.columnPRA_TYPEPRIJSAFSPRAAK = New System.Data.DataColumn("PRA_TYPEPRIJSAFSPRAAK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_TYPEPRIJSAFSPRAAK)
            Me.columnPRA_VALUTACODE = New System.Data.DataColumn("PRA_VALUTACODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_VALUTACODE)
            Me.columnPRA_INEXBTW = New System.Data.DataColumn("PRA_INEXBTW", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_INEXBTW)
            Me.columnPRA_PRIJS = New System.Data.DataColumn("PRA_PRIJS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_PRIJS)
            Me.columnPRA_KORTINGSPERCENTAGE = New System.Data.DataColumn("PRA_KORTINGSPERCENTAGE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_KORTINGSPERCENTAGE)
            Me.columnPRA_KORTINGSBEDRAG = New System.Data.DataColumn("PRA_KORTINGSBEDRAG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_KORTINGSBEDRAG)
            Me.columnPRA_STAFFELCODE = New System.Data.DataColumn("PRA_STAFFELCODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_STAFFELCODE)
            Me.columnPRA_OPMERKING = New System.Data.DataColumn("PRA_OPMERKING", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRA_OPMERKING)
            Me.columnPRIJSAFSPRAKEN_Id = New System.Data.DataColumn("PRIJSAFSPRAKEN_Id", GetType(System.Int32), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPRIJSAFSPRAKEN_Id)
            Me.columnPRA_ARTIKELNUMMER.MaxLength = 20
            Me.columnPRA_OPBRENGSTGROEPNUMMER.MaxLength = 4
            Me.columnPRA_TYPEPRIJSAFSPRAAK.AllowDBNull = false
            Me.columnPRA_VALUTACODE.MaxLength = 3
            Me.columnPRA_STAFFELCODE.MaxLength = 10
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPRIJSAFSPRAAKRow() As PRIJSAFSPRAAKRow
            Return CType(Me.NewRow,PRIJSAFSPRAAKRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New PRIJSAFSPRAAKRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(PRIJSAFSPRAAKRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PRIJSAFSPRAAKRowChangedEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAAKRowChanged(Me, New PRIJSAFSPRAAKRowChangeEvent(CType(e.Row,PRIJSAFSPRAAKRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PRIJSAFSPRAAKRowChangingEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAAKRowChanging(Me, New PRIJSAFSPRAAKRowChangeEvent(CType(e.Row,PRIJSAFSPRAAKRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PRIJSAFSPRAAKRowDeletedEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAAKRowDeleted(Me, New PRIJSAFSPRAAKRowChangeEvent(CType(e.Row,PRIJSAFSPRAAKRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PRIJSAFSPRAAKRowDeletingEvent) Is Nothing) Then
                RaiseEvent PRIJSAFSPRAAKRowDeleting(Me, New PRIJSAFSPRAAKRowChangeEvent(CType(e.Row,PRIJSAFSPRAAKRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePRIJSAFSPRAAKRow(ByVal row As PRIJSAFSPRAAKRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_PRIJSAFSPRAKEN = New KING_PRIJSAFSPRAKEN()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PRIJSAFSPRAAKDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
    Public Class PRIJSAFSPRAKENRow
        Inherits System.Data.DataRow
        
        Private tablePRIJSAFSPRAKEN As PRIJSAFSPRAKENDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePRIJSAFSPRAKEN = CType(Me.Table,PRIJSAFSPRAKENDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIJSAFSPRAKEN_Id() As Integer
            Get
                Return CType(Me(Me.tablePRIJSAFSPRAKEN.PRIJSAFSPRAKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAKEN.PRIJSAFSPRAKEN_IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPRIJSAFSPRAAKRows() As PRIJSAFSPRAAKRow()
            If (Me.Table.ChildRelations("PRIJSAFSPRAKEN_PRIJSAFSPRAAK") Is Nothing) Then
                Return New PRIJSAFSPRAAKRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PRIJSAFSPRAKEN_PRIJSAFSPRAAK")),PRIJSAFSPRAAKRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PRIJSAFSPRAAKRow
        Inherits System.Data.DataRow
        
        Private tablePRIJSAFSPRAAK As PRIJSAFSPRAAKDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePRIJSAFSPRAAK = CType(Me.Table,PRIJSAFSPRAAKDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_GID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_GIDColumn),Long)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_GID' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_GIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_SOORTPRIJSAFSPRAAK() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_SOORTPRIJSAFSPRAAKColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_SOORTPRIJSAFSPRAAK' in table 'PRIJSAFSPRAAK' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_SOORTPRIJSAFSPRAAKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_DEBITEURNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURNUMMERColumn),Long)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_DEBITEURNUMMER' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURNUMMERColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_DEBITEURGROEPNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURGROEPNUMMERColumn),Long)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_DEBITEURGROEPNUMMER' in table 'PRIJSAFSPRAAK' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURGROEPNUMMERColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_ARTIKELNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_ARTIKELNUMMERColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_ARTIKELNUMMER' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_ARTIKELNUMMERColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_OPBRENGSTGROEPNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_OPBRENGSTGROEPNUMMERColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_OPBRENGSTGROEPNUMMER' in table 'PRIJSAFSPRAAK' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_OPBRENGSTGROEPNUMMERColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_TYPEPRIJSAFSPRAAK() As String
            Get
                Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_TYPEPRIJSAFSPRAAKColumn),String)
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_TYPEPRIJSAFSPRAAKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_VALUTACODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_VALUTACODEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_VALUTACODE' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_VALUTACODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_INEXBTW() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_INEXBTWColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_INEXBTW' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_INEXBTWColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_PRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_PRIJSColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_PRIJS' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_PRIJSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_KORTINGSPERCENTAGE' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_KORTINGSBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSBEDRAGColumn),Decimal)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_KORTINGSBEDRAG' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSBEDRAGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_STAFFELCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_STAFFELCODEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_STAFFELCODE' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_STAFFELCODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRA_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRA_OPMERKINGColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRA_OPMERKING' in table 'PRIJSAFSPRAAK' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRA_OPMERKINGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIJSAFSPRAKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'PRIJSAFSPRAKEN_Id' in table 'PRIJSAFSPRAAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIJSAFSPRAKENRow() As PRIJSAFSPRAKENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PRIJSAFSPRAKEN_PRIJSAFSPRAAK")),PRIJSAFSPRAKENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PRIJSAFSPRAKEN_PRIJSAFSPRAAK"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_GIDNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_GIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_GIDNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_GIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_SOORTPRIJSAFSPRAAKNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_SOORTPRIJSAFSPRAAKColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_SOORTPRIJSAFSPRAAKNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_SOORTPRIJSAFSPRAAKColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_DEBITEURNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURNUMMERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_DEBITEURNUMMERNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURNUMMERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_DEBITEURGROEPNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURGROEPNUMMERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_DEBITEURGROEPNUMMERNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_DEBITEURGROEPNUMMERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_ARTIKELNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_ARTIKELNUMMERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_ARTIKELNUMMERNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_ARTIKELNUMMERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_OPBRENGSTGROEPNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_OPBRENGSTGROEPNUMMERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_OPBRENGSTGROEPNUMMERNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_OPBRENGSTGROEPNUMMERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_VALUTACODENull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_VALUTACODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_VALUTACODENull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_VALUTACODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_INEXBTWNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_INEXBTWColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_INEXBTWNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_INEXBTWColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_PRIJSNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_PRIJSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_PRIJSNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_PRIJSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_KORTINGSPERCENTAGENull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSPERCENTAGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_KORTINGSPERCENTAGENull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSPERCENTAGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_KORTINGSBEDRAGNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSBEDRAGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_KORTINGSBEDRAGNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_KORTINGSBEDRAGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_STAFFELCODENull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_STAFFELCODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_STAFFELCODENull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_STAFFELCODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRA_OPMERKINGNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRA_OPMERKINGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRA_OPMERKINGNull()
            Me(Me.tablePRIJSAFSPRAAK.PRA_OPMERKINGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRIJSAFSPRAKEN_IdNull() As Boolean
            Return Me.IsNull(Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRIJSAFSPRAKEN_IdNull()
            Me(Me.tablePRIJSAFSPRAAK.PRIJSAFSPRAKEN_IdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PRIJSAFSPRAKENRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As PRIJSAFSPRAKENRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PRIJSAFSPRAKENRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PRIJSAFSPRAKENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PRIJSAFSPRAAKRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As PRIJSAFSPRAAKRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PRIJSAFSPRAAKRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PRIJSAFSPRAAKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
