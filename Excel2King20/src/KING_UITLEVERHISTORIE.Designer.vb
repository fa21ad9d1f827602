'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("KING_UITLEVERHISTORIE"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class KING_UITLEVERHISTORIE
    Inherits Global.System.Data.DataSet
    
    Private tablePAKBONNEN As PAKBONNENDataTable
    
    Private tablePAKBON As PAKBONDataTable
    
    Private tableORDERS As ORDERSDataTable
    
    Private tableORDER As ORDERDataTable
    
    Private tableORDERCOLLI As ORDERCOLLIDataTable
    
    Private tableORDERCOLLO As ORDERCOLLODataTable
    
    Private relationPAKBONNEN_PAKBON As Global.System.Data.DataRelation
    
    Private relationPAKBON_ORDERS As Global.System.Data.DataRelation
    
    Private relationORDERS_ORDER As Global.System.Data.DataRelation
    
    Private relationORDER_ORDERCOLLI As Global.System.Data.DataRelation
    
    Private relationORDERCOLLI_ORDERCOLLO As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("PAKBONNEN")) Is Nothing) Then
                MyBase.Tables.Add(New PAKBONNENDataTable(ds.Tables("PAKBONNEN")))
            End If
            If (Not (ds.Tables("PAKBON")) Is Nothing) Then
                MyBase.Tables.Add(New PAKBONDataTable(ds.Tables("PAKBON")))
            End If
            If (Not (ds.Tables("ORDERS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERSDataTable(ds.Tables("ORDERS")))
            End If
            If (Not (ds.Tables("ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERDataTable(ds.Tables("ORDER")))
            End If
            If (Not (ds.Tables("ORDERCOLLI")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLIDataTable(ds.Tables("ORDERCOLLI")))
            End If
            If (Not (ds.Tables("ORDERCOLLO")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLODataTable(ds.Tables("ORDERCOLLO")))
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
    Public ReadOnly Property PAKBONNEN() As PAKBONNENDataTable
        Get
            Return Me.tablePAKBONNEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAKBON() As PAKBONDataTable
        Get
            Return Me.tablePAKBON
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERS() As ORDERSDataTable
        Get
            Return Me.tableORDERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDER() As ORDERDataTable
        Get
            Return Me.tableORDER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERCOLLI() As ORDERCOLLIDataTable
        Get
            Return Me.tableORDERCOLLI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ORDERCOLLO() As ORDERCOLLODataTable
        Get
            Return Me.tableORDERCOLLO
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
        Dim cln As KING_UITLEVERHISTORIE = CType(MyBase.Clone,KING_UITLEVERHISTORIE)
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
            If (Not (ds.Tables("PAKBONNEN")) Is Nothing) Then
                MyBase.Tables.Add(New PAKBONNENDataTable(ds.Tables("PAKBONNEN")))
            End If
            If (Not (ds.Tables("PAKBON")) Is Nothing) Then
                MyBase.Tables.Add(New PAKBONDataTable(ds.Tables("PAKBON")))
            End If
            If (Not (ds.Tables("ORDERS")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERSDataTable(ds.Tables("ORDERS")))
            End If
            If (Not (ds.Tables("ORDER")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERDataTable(ds.Tables("ORDER")))
            End If
            If (Not (ds.Tables("ORDERCOLLI")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLIDataTable(ds.Tables("ORDERCOLLI")))
            End If
            If (Not (ds.Tables("ORDERCOLLO")) Is Nothing) Then
                MyBase.Tables.Add(New ORDERCOLLODataTable(ds.Tables("ORDERCOLLO")))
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
        Me.tablePAKBONNEN = CType(MyBase.Tables("PAKBONNEN"),PAKBONNENDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAKBONNEN) Is Nothing) Then
                Me.tablePAKBONNEN.InitVars
            End If
        End If
        Me.tablePAKBON = CType(MyBase.Tables("PAKBON"),PAKBONDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAKBON) Is Nothing) Then
                Me.tablePAKBON.InitVars
            End If
        End If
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
        Me.relationPAKBONNEN_PAKBON = Me.Relations("PAKBONNEN_PAKBON")
        Me.relationPAKBON_ORDERS = Me.Relations("PAKBON_ORDERS")
        Me.relationORDERS_ORDER = Me.Relations("ORDERS_ORDER")
        Me.relationORDER_ORDERCOLLI = Me.Relations("ORDER_ORDERCOLLI")
        Me.relationORDERCOLLI_ORDERCOLLO = Me.Relations("ORDERCOLLI_ORDERCOLLO")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_UITLEVERHISTORIE"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePAKBONNEN = New PAKBONNENDataTable()
        MyBase.Tables.Add(Me.tablePAKBONNEN)
        Me.tablePAKBON = New PAKBONDataTable()
        MyBase.Tables.Add(Me.tablePAKBON)
        Me.tableORDERS = New ORDERSDataTable()
        MyBase.Tables.Add(Me.tableORDERS)
        Me.tableORDER = New ORDERDataTable()
        MyBase.Tables.Add(Me.tableORDER)
        Me.tableORDERCOLLI = New ORDERCOLLIDataTable()
        MyBase.Tables.Add(Me.tableORDERCOLLI)
        Me.tableORDERCOLLO = New ORDERCOLLODataTable()
        MyBase.Tables.Add(Me.tableORDERCOLLO)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("PAKBONNEN_PAKBON", New Global.System.Data.DataColumn() {Me.tablePAKBONNEN.PAKBONNEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePAKBON.PAKBONNEN_IdColumn})
        Me.tablePAKBON.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("PAKBON_ORDERS", New Global.System.Data.DataColumn() {Me.tablePAKBON.PAKBON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERS.PAKBON_IdColumn})
        Me.tableORDERS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERS_ORDER", New Global.System.Data.DataColumn() {Me.tableORDERS.ORDERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDER.ORDERS_IdColumn})
        Me.tableORDER.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDER_ORDERCOLLI", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDER_IdColumn})
        Me.tableORDERCOLLI.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERCOLLI_ORDERCOLLO", New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDERCOLLI_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLO.ORDERCOLLI_IdColumn})
        Me.tableORDERCOLLO.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationPAKBONNEN_PAKBON = New Global.System.Data.DataRelation("PAKBONNEN_PAKBON", New Global.System.Data.DataColumn() {Me.tablePAKBONNEN.PAKBONNEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePAKBON.PAKBONNEN_IdColumn}, false)
        Me.relationPAKBONNEN_PAKBON.Nested = true
        Me.Relations.Add(Me.relationPAKBONNEN_PAKBON)
        Me.relationPAKBON_ORDERS = New Global.System.Data.DataRelation("PAKBON_ORDERS", New Global.System.Data.DataColumn() {Me.tablePAKBON.PAKBON_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERS.PAKBON_IdColumn}, false)
        Me.relationPAKBON_ORDERS.Nested = true
        Me.Relations.Add(Me.relationPAKBON_ORDERS)
        Me.relationORDERS_ORDER = New Global.System.Data.DataRelation("ORDERS_ORDER", New Global.System.Data.DataColumn() {Me.tableORDERS.ORDERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDER.ORDERS_IdColumn}, false)
        Me.relationORDERS_ORDER.Nested = true
        Me.Relations.Add(Me.relationORDERS_ORDER)
        Me.relationORDER_ORDERCOLLI = New Global.System.Data.DataRelation("ORDER_ORDERCOLLI", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDER_IdColumn}, false)
        Me.relationORDER_ORDERCOLLI.Nested = true
        Me.Relations.Add(Me.relationORDER_ORDERCOLLI)
        Me.relationORDERCOLLI_ORDERCOLLO = New Global.System.Data.DataRelation("ORDERCOLLI_ORDERCOLLO", New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDERCOLLI_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLO.ORDERCOLLI_IdColumn}, false)
        Me.relationORDERCOLLI_ORDERCOLLO.Nested = true
        Me.Relations.Add(Me.relationORDERCOLLI_ORDERCOLLO)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePAKBONNEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePAKBON() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeORDERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeORDER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeORDERCOLLI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeORDERCOLLO() As Boolean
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
        Dim ds As KING_UITLEVERHISTORIE = New KING_UITLEVERHISTORIE()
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
    Partial Public Class PAKBONNENDataTable
        Inherits Global.System.Data.TypedTableBase(Of PAKBONNENRow)
        
        Private columnPAKBONNEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAKBONNEN"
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
        Public ReadOnly Property PAKBONNEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAKBONNEN_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAKBONNENRow
            Get
                Return CType(Me.Rows(index),PAKBONNENRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PAKBONNENRowChanging As PAKBONNENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PAKBONNENRowChanged As PAKBONNENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PAKBONNENRowDeleting As PAKBONNENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PAKBONNENRowDeleted As PAKBONNENRowChangeEventHandler
        
    End Class
    
End Class
