Partial Public Class KING_VOORRAADCORRECTIES
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_VOORRAADCORRECTIES"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVOORRAADCORRECTIES = New VOORRAADCORRECTIESDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIES)
        Me.tableVOORRAADCORRECTIE = New VOORRAADCORRECTIEDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIE)
        Me.tableVOORRAADCORRECTIE_KOP = New VOORRAADCORRECTIE_KOPDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIE_KOP)
        Me.tableVOORRAADCORRECTIE_REGELS = New VOORRAADCORRECTIE_REGELSDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIE_REGELS)
        Me.tableVOORRAADCORRECTIEREGEL = New VOORRAADCORRECTIEREGELDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIEREGEL)
        Me.tableVOORRAADCORRECTIESERIENUMMERS = New VOORRAADCORRECTIESERIENUMMERSDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIESERIENUMMERS)
        Me.tableVOORRAADCORRECTIESERIENUMMER = New VOORRAADCORRECTIESERIENUMMERDataTable()
        MyBase.Tables.Add(Me.tableVOORRAADCORRECTIESERIENUMMER)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIES_VOORRAADCORRECTIE", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIES.VOORRAADCORRECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIES_IdColumn})
        Me.tableVOORRAADCORRECTIE.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_KOP.VOORRAADCORRECTIE_IdColumn})
        Me.tableVOORRAADCORRECTIE_KOP.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_IdColumn})
        Me.tableVOORRAADCORRECTIE_REGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIE_REGELS_IdColumn})
        Me.tableVOORRAADCORRECTIEREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIEREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIEREGEL_IdColumn})
        Me.tableVOORRAADCORRECTIESERIENUMMERS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("VOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIESERIENUMMERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMER.VOORRAADCORRECTIESERIENUMMERS_IdColumn})
        Me.tableVOORRAADCORRECTIESERIENUMMER.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationVOORRAADCORRECTIES_VOORRAADCORRECTIE = New Global.System.Data.DataRelation("VOORRAADCORRECTIES_VOORRAADCORRECTIE", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIES.VOORRAADCORRECTIES_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIES_IdColumn}, false)
        Me.relationVOORRAADCORRECTIES_VOORRAADCORRECTIE.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIES_VOORRAADCORRECTIE)
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP = New Global.System.Data.DataRelation("VOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_KOP.VOORRAADCORRECTIE_IdColumn}, false)
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP)
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS = New Global.System.Data.DataRelation("VOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_IdColumn}, false)
        Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIE_VOORRAADCORRECTIE_REGELS)
        Me.relationVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL = New Global.System.Data.DataRelation("VOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_REGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIE_REGELS_IdColumn}, false)
        Me.relationVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL)
        Me.relationVOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS = New Global.System.Data.DataRelation("VOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIEREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIEREGEL_IdColumn}, false)
        Me.relationVOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIEREGEL_VOORRAADCORRECTIESERIENUMMERS)
        Me.relationVOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER = New Global.System.Data.DataRelation("VOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER", New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIESERIENUMMERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableVOORRAADCORRECTIESERIENUMMER.VOORRAADCORRECTIESERIENUMMERS_IdColumn}, false)
        Me.relationVOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER.Nested = true
        Me.Relations.Add(Me.relationVOORRAADCORRECTIESERIENUMMERS_VOORRAADCORRECTIESERIENUMMER)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIE_KOP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIE_REGELS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIEREGEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIESERIENUMMERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVOORRAADCORRECTIESERIENUMMER() As Boolean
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
        Dim ds As KING_VOORRAADCORRECTIES = New KING_VOORRAADCORRECTIES()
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
    Partial Public Class VOORRAADCORRECTIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of VOORRAADCORRECTIESRow)
        
        Private columnVOORRAADCORRECTIES_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOORRAADCORRECTIES"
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
        Public ReadOnly Property VOORRAADCORRECTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOORRAADCORRECTIES_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOORRAADCORRECTIESRow
            Get
                Return CType(Me.Rows(index),VOORRAADCORRECTIESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIESRowChanging As VOORRAADCORRECTIESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIESRowChanged As VOORRAADCORRECTIESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIESRowDeleting As VOORRAADCORRECTIESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIESRowDeleted As VOORRAADCORRECTIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOORRAADCORRECTIESRow(ByVal row As VOORRAADCORRECTIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOORRAADCORRECTIESRow() As VOORRAADCORRECTIESRow
            Dim rowVOORRAADCORRECTIESRow As VOORRAADCORRECTIESRow = CType(Me.NewRow,VOORRAADCORRECTIESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing}
            rowVOORRAADCORRECTIESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOORRAADCORRECTIESRow)
            Return rowVOORRAADCORRECTIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOORRAADCORRECTIESDataTable = CType(MyBase.Clone,VOORRAADCORRECTIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOORRAADCORRECTIESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVOORRAADCORRECTIES_Id = MyBase.Columns("VOORRAADCORRECTIES_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVOORRAADCORRECTIES_Id = New Global.System.Data.DataColumn("VOORRAADCORRECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnVOORRAADCORRECTIES_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVOORRAADCORRECTIES_Id}, true))
            Me.columnVOORRAADCORRECTIES_Id.AutoIncrement = true
            Me.columnVOORRAADCORRECTIES_Id.AllowDBNull = false
            Me.columnVOORRAADCORRECTIES_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOORRAADCORRECTIESRow() As VOORRAADCORRECTIESRow
            Return CType(Me.NewRow,VOORRAADCORRECTIESRow)
        End Function
        
    End Class
    
End Class
