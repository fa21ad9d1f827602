Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet
    
    Private tableMAGAZIJNONTVANGSTEN As MAGAZIJNONTVANGSTENDataTable
    
    Private tableMAGAZIJNONTVANGST As MAGAZIJNONTVANGSTDataTable
    
    Private tableMAGAZIJNONTVANGSTKOP As MAGAZIJNONTVANGSTKOPDataTable
    
    Private tableMAGAZIJNONTVANGSTREGELS As MAGAZIJNONTVANGSTREGELSDataTable
    
    Private tableMAGAZIJNONTVANGSTREGEL As MAGAZIJNONTVANGSTREGELDataTable
    
    Private tableMAGAZIJNONTVANGSTREGELDETAILS As MAGAZIJNONTVANGSTREGELDETAILSDataTable
    
    Private tableMAGAZIJNONTVANGSTREGELDETAIL As MAGAZIJNONTVANGSTREGELDETAILDataTable
    
    Private relationMAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST As Global.System.Data.DataRelation
    
    Private relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP As Global.System.Data.DataRelation
    
    Private relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS As Global.System.Data.DataRelation
    
    Private relationMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL As Global.System.Data.DataRelation
    
    Private relationMAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS As Global.System.Data.DataRelation
    
    Private relationMAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_MAGAZIJNONTVANGSTEN"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMAGAZIJNONTVANGSTEN = New MAGAZIJNONTVANGSTENDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTEN)
        Me.tableMAGAZIJNONTVANGST = New MAGAZIJNONTVANGSTDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGST)
        Me.tableMAGAZIJNONTVANGSTKOP = New MAGAZIJNONTVANGSTKOPDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTKOP)
        Me.tableMAGAZIJNONTVANGSTREGELS = New MAGAZIJNONTVANGSTREGELSDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTREGELS)
        Me.tableMAGAZIJNONTVANGSTREGEL = New MAGAZIJNONTVANGSTREGELDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTREGEL)
        Me.tableMAGAZIJNONTVANGSTREGELDETAILS = New MAGAZIJNONTVANGSTREGELDETAILSDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTREGELDETAILS)
        Me.tableMAGAZIJNONTVANGSTREGELDETAIL = New MAGAZIJNONTVANGSTREGELDETAILDataTable()
        MyBase.Tables.Add(Me.tableMAGAZIJNONTVANGSTREGELDETAIL)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn})
        Me.tableMAGAZIJNONTVANGST.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTKOP.MAGAZIJNONTVANGST_IdColumn})
        Me.tableMAGAZIJNONTVANGSTKOP.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGST_IdColumn})
        Me.tableMAGAZIJNONTVANGSTREGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGSTREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGELS_IdColumn})
        Me.tableMAGAZIJNONTVANGSTREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGEL_IdColumn})
        Me.tableMAGAZIJNONTVANGSTREGELDETAILS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAIL.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn})
        Me.tableMAGAZIJNONTVANGSTREGELDETAIL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationMAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST = New Global.System.Data.DataRelation("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST)
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP = New Global.System.Data.DataRelation("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTKOP.MAGAZIJNONTVANGST_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP)
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS = New Global.System.Data.DataRelation("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGST_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS)
        Me.relationMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL = New Global.System.Data.DataRelation("MAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGSTREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGELS_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL)
        Me.relationMAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS = New Global.System.Data.DataRelation("MAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGEL_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS)
        Me.relationMAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL = New Global.System.Data.DataRelation("MAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMAGAZIJNONTVANGSTREGELDETAIL.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn}, false)
        Me.relationMAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL.Nested = true
        Me.Relations.Add(Me.relationMAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTKOP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTREGELS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTREGEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTREGELDETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMAGAZIJNONTVANGSTREGELDETAIL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As KING_MAGAZIJNONTVANGSTEN = New KING_MAGAZIJNONTVANGSTEN()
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
    Partial Public Class MAGAZIJNONTVANGSTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTENRow)
        
        Private columnMAGAZIJNONTVANGSTEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MAGAZIJNONTVANGSTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTEN_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MAGAZIJNONTVANGSTENRow
            Get
                Return CType(Me.Rows(index),MAGAZIJNONTVANGSTENRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTENRowChanging As MAGAZIJNONTVANGSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTENRowChanged As MAGAZIJNONTVANGSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTENRowDeleting As MAGAZIJNONTVANGSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTENRowDeleted As MAGAZIJNONTVANGSTENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMAGAZIJNONTVANGSTENRow(ByVal row As MAGAZIJNONTVANGSTENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMAGAZIJNONTVANGSTENRow() As MAGAZIJNONTVANGSTENRow
            Dim rowMAGAZIJNONTVANGSTENRow As MAGAZIJNONTVANGSTENRow = CType(Me.NewRow,MAGAZIJNONTVANGSTENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowMAGAZIJNONTVANGSTENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMAGAZIJNONTVANGSTENRow)
            Return rowMAGAZIJNONTVANGSTENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MAGAZIJNONTVANGSTENDataTable = CType(MyBase.Clone,MAGAZIJNONTVANGSTENDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
