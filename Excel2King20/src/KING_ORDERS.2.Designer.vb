Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "KING_ORDERS"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableORDERS = New ORDERSDataTable()
        MyBase.Tables.Add(Me.tableORDERS)
        Me.tableORDER = New ORDERDataTable()
        MyBase.Tables.Add(Me.tableORDER)
        Me.tableORDERKOP = New ORDERKOPDataTable()
        MyBase.Tables.Add(Me.tableORDERKOP)
        Me.tableORK_VERZENDADRES = New ORK_VERZENDADRESDataTable()
        MyBase.Tables.Add(Me.tableORK_VERZENDADRES)
        Me.tableORK_EINDBESTEMMINGADRES = New ORK_EINDBESTEMMINGADRESDataTable()
        MyBase.Tables.Add(Me.tableORK_EINDBESTEMMINGADRES)
        Me.tableORK_VRIJERUBRIEKEN = New ORK_VRIJERUBRIEKENDataTable()
        MyBase.Tables.Add(Me.tableORK_VRIJERUBRIEKEN)
        Me.tableORK_VRIJERUBRIEK = New ORK_VRIJERUBRIEKDataTable()
        MyBase.Tables.Add(Me.tableORK_VRIJERUBRIEK)
        Me.tableORDERCOLLI = New ORDERCOLLIDataTable()
        MyBase.Tables.Add(Me.tableORDERCOLLI)
        Me.tableORDERCOLLO = New ORDERCOLLODataTable()
        MyBase.Tables.Add(Me.tableORDERCOLLO)
        Me.tableORDERREGELS = New ORDERREGELSDataTable()
        MyBase.Tables.Add(Me.tableORDERREGELS)
        Me.tableORDERREGEL = New ORDERREGELDataTable()
        MyBase.Tables.Add(Me.tableORDERREGEL)
        Me.tableORDERREGELDETAILS = New ORDERREGELDETAILSDataTable()
        MyBase.Tables.Add(Me.tableORDERREGELDETAILS)
        Me.tableORDERREGELDETAIL = New ORDERREGELDETAILDataTable()
        MyBase.Tables.Add(Me.tableORDERREGELDETAIL)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERS_ORDER", New Global.System.Data.DataColumn() {Me.tableORDERS.ORDERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDER.ORDERS_IdColumn})
        Me.tableORDER.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDER_ORDERKOP", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDER_IdColumn})
        Me.tableORDERKOP.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERKOP_ORK_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VERZENDADRES.ORDERKOP_IdColumn})
        Me.tableORK_VERZENDADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERKOP_ORK_EINDBESTEMMINGADRES", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_EINDBESTEMMINGADRES.ORDERKOP_IdColumn})
        Me.tableORK_EINDBESTEMMINGADRES.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERKOP_ORK_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEKEN.ORDERKOP_IdColumn})
        Me.tableORK_VRIJERUBRIEKEN.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEKEN.ORK_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEKEN_IdColumn})
        Me.tableORK_VRIJERUBRIEK.Constraints.Add(fkc)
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
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDER_ORDERREGELS", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELS.ORDER_IdColumn})
        Me.tableORDERREGELS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERREGELS_ORDERREGEL", New Global.System.Data.DataColumn() {Me.tableORDERREGELS.ORDERREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGEL.ORDERREGELS_IdColumn})
        Me.tableORDERREGEL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERREGEL_ORDERREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableORDERREGEL.ORDERREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAILS.ORDERREGEL_IdColumn})
        Me.tableORDERREGELDETAILS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("ORDERREGELDETAILS_ORDERREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAILS.ORDERREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAIL.ORDERREGELDETAILS_IdColumn})
        Me.tableORDERREGELDETAIL.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationORDERS_ORDER = New Global.System.Data.DataRelation("ORDERS_ORDER", New Global.System.Data.DataColumn() {Me.tableORDERS.ORDERS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDER.ORDERS_IdColumn}, false)
        Me.relationORDERS_ORDER.Nested = true
        Me.Relations.Add(Me.relationORDERS_ORDER)
        Me.relationORDER_ORDERKOP = New Global.System.Data.DataRelation("ORDER_ORDERKOP", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDER_IdColumn}, false)
        Me.relationORDER_ORDERKOP.Nested = true
        Me.Relations.Add(Me.relationORDER_ORDERKOP)
        Me.relationORDERKOP_ORK_VERZENDADRES = New Global.System.Data.DataRelation("ORDERKOP_ORK_VERZENDADRES", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VERZENDADRES.ORDERKOP_IdColumn}, false)
        Me.relationORDERKOP_ORK_VERZENDADRES.Nested = true
        Me.Relations.Add(Me.relationORDERKOP_ORK_VERZENDADRES)
        Me.relationORDERKOP_ORK_EINDBESTEMMINGADRES = New Global.System.Data.DataRelation("ORDERKOP_ORK_EINDBESTEMMINGADRES", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_EINDBESTEMMINGADRES.ORDERKOP_IdColumn}, false)
        Me.relationORDERKOP_ORK_EINDBESTEMMINGADRES.Nested = true
        Me.Relations.Add(Me.relationORDERKOP_ORK_EINDBESTEMMINGADRES)
        Me.relationORDERKOP_ORK_VRIJERUBRIEKEN = New Global.System.Data.DataRelation("ORDERKOP_ORK_VRIJERUBRIEKEN", New Global.System.Data.DataColumn() {Me.tableORDERKOP.ORDERKOP_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEKEN.ORDERKOP_IdColumn}, false)
        Me.relationORDERKOP_ORK_VRIJERUBRIEKEN.Nested = true
        Me.Relations.Add(Me.relationORDERKOP_ORK_VRIJERUBRIEKEN)
        Me.relationORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK = New Global.System.Data.DataRelation("ORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK", New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEKEN.ORK_VRIJERUBRIEKEN_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEKEN_IdColumn}, false)
        Me.relationORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK.Nested = true
        Me.Relations.Add(Me.relationORK_VRIJERUBRIEKEN_ORK_VRIJERUBRIEK)
        Me.relationORDER_ORDERCOLLI = New Global.System.Data.DataRelation("ORDER_ORDERCOLLI", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDER_IdColumn}, false)
        Me.relationORDER_ORDERCOLLI.Nested = true
        Me.Relations.Add(Me.relationORDER_ORDERCOLLI)
        Me.relationORDERCOLLI_ORDERCOLLO = New Global.System.Data.DataRelation("ORDERCOLLI_ORDERCOLLO", New Global.System.Data.DataColumn() {Me.tableORDERCOLLI.ORDERCOLLI_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERCOLLO.ORDERCOLLI_IdColumn}, false)
        Me.relationORDERCOLLI_ORDERCOLLO.Nested = true
        Me.Relations.Add(Me.relationORDERCOLLI_ORDERCOLLO)
        Me.relationORDER_ORDERREGELS = New Global.System.Data.DataRelation("ORDER_ORDERREGELS", New Global.System.Data.DataColumn() {Me.tableORDER.ORDER_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELS.ORDER_IdColumn}, false)
        Me.relationORDER_ORDERREGELS.Nested = true
        Me.Relations.Add(Me.relationORDER_ORDERREGELS)
        Me.relationORDERREGELS_ORDERREGEL = New Global.System.Data.DataRelation("ORDERREGELS_ORDERREGEL", New Global.System.Data.DataColumn() {Me.tableORDERREGELS.ORDERREGELS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGEL.ORDERREGELS_IdColumn}, false)
        Me.relationORDERREGELS_ORDERREGEL.Nested = true
        Me.Relations.Add(Me.relationORDERREGELS_ORDERREGEL)
        Me.relationORDERREGEL_ORDERREGELDETAILS = New Global.System.Data.DataRelation("ORDERREGEL_ORDERREGELDETAILS", New Global.System.Data.DataColumn() {Me.tableORDERREGEL.ORDERREGEL_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAILS.ORDERREGEL_IdColumn}, false)
        Me.relationORDERREGEL_ORDERREGELDETAILS.Nested = true
        Me.Relations.Add(Me.relationORDERREGEL_ORDERREGELDETAILS)
        Me.relationORDERREGELDETAILS_ORDERREGELDETAIL = New Global.System.Data.DataRelation("ORDERREGELDETAILS_ORDERREGELDETAIL", New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAILS.ORDERREGELDETAILS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableORDERREGELDETAIL.ORDERREGELDETAILS_IdColumn}, false)
        Me.relationORDERREGELDETAILS_ORDERREGELDETAIL.Nested = true
        Me.Relations.Add(Me.relationORDERREGELDETAILS_ORDERREGELDETAIL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERKOP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORK_VERZENDADRES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORK_EINDBESTEMMINGADRES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORK_VRIJERUBRIEKEN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORK_VRIJERUBRIEK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERCOLLI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERCOLLO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERREGELS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERREGEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERREGELDETAILS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeORDERREGELDETAIL() As Boolean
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
        Dim ds As KING_ORDERS = New KING_ORDERS()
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
                        End IF
                    End IF
                    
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
    Partial Public Class ORDERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERSRow)
        
        Private columnORDERS_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERS"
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
        Public ReadOnly Property ORDERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERS_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDERSRow
            Get
                Return CType(Me.Rows(index),ORDERSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERSRowChanging As ORDERSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERSRowChanged As ORDERSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERSRowDeleting As ORDERSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERSRowDeleted As ORDERSRowChangeEventHandler
        
    End Class
    
End Class
