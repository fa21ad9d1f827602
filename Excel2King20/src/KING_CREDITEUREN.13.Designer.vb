Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ADR_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ADR_VRIJERUBRIEKENRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ADR_VRIJERUBRIEKENRowDeleted As ADR_VRIJERUBRIEKENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddADR_VRIJERUBRIEKENRow(ByVal row As ADR_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddADR_VRIJERUBRIEKENRow(ByVal parentNAW_VERZENDADRESRowByNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN As NAW_VERZENDADRESRow) As ADR_VRIJERUBRIEKENRow
            Dim rowADR_VRIJERUBRIEKENRow As ADR_VRIJERUBRIEKENRow = CType(Me.NewRow,ADR_VRIJERUBRIEKENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentNAW_VERZENDADRESRowByNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN) Is Nothing) Then
                columnValuesArray(1) = parentNAW_VERZENDADRESRowByNAW_VERZENDADRES_ADR_VRIJERUBRIEKEN(16)
            End If
            rowADR_VRIJERUBRIEKENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowADR_VRIJERUBRIEKENRow)
            Return rowADR_VRIJERUBRIEKENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ADR_VRIJERUBRIEKENDataTable = CType(MyBase.Clone,ADR_VRIJERUBRIEKENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ADR_VRIJERUBRIEKENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADR_VRIJERUBRIEKEN_Id = MyBase.Columns("ADR_VRIJERUBRIEKEN_Id")
            Me.columnNAW_VERZENDADRES_Id = MyBase.Columns("NAW_VERZENDADRES_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADR_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ADR_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnADR_VRIJERUBRIEKEN_Id)
            Me.columnNAW_VERZENDADRES_Id = New Global.System.Data.DataColumn("NAW_VERZENDADRES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRES_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnADR_VRIJERUBRIEKEN_Id}, true))
            Me.columnADR_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnADR_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnADR_VRIJERUBRIEKEN_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewADR_VRIJERUBRIEKENRow() As ADR_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,ADR_VRIJERUBRIEKENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ADR_VRIJERUBRIEKENRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ADR_VRIJERUBRIEKENRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ADR_VRIJERUBRIEKENRowChangedEvent) Is Nothing) Then
                RaiseEvent ADR_VRIJERUBRIEKENRowChanged(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ADR_VRIJERUBRIEKENRowChangingEvent) Is Nothing) Then
                RaiseEvent ADR_VRIJERUBRIEKENRowChanging(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ADR_VRIJERUBRIEKENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ADR_VRIJERUBRIEKENRowDeleted(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ADR_VRIJERUBRIEKENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ADR_VRIJERUBRIEKENRowDeleting(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveADR_VRIJERUBRIEKENRow(ByVal row As ADR_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_CREDITEUREN = New KING_CREDITEUREN()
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
            attribute2.FixedValue = "ADR_VRIJERUBRIEKENDataTable"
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
    Partial Public Class ADR_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of ADR_VRIJERUBRIEKRow)
        
        Private columnADR_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        
        Private columnADR_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        
        Private columnADR_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ADR_VRIJERUBRIEK"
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
        Public ReadOnly Property ADR_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEK_NAAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEK_WAARDE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEKEN_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ADR_VRIJERUBRIEKRow
            Get
                Return CType(Me.Rows(index),ADR_VRIJERUBRIEKRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ADR_VRIJERUBRIEKRowChanging As ADR_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ADR_VRIJERUBRIEKRowChanged As ADR_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ADR_VRIJERUBRIEKRowDeleting As ADR_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ADR_VRIJERUBRIEKRowDeleted As ADR_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddADR_VRIJERUBRIEKRow(ByVal row As ADR_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddADR_VRIJERUBRIEKRow(ByVal ADR_VRIJERUBRIEK_NAAM As String, ByVal ADR_VRIJERUBRIEK_WAARDE As String, ByVal parentADR_VRIJERUBRIEKENRowByADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKENRow) As ADR_VRIJERUBRIEKRow
            Dim rowADR_VRIJERUBRIEKRow As ADR_VRIJERUBRIEKRow = CType(Me.NewRow,ADR_VRIJERUBRIEKRow)
            Dim columnValuesArray() As Object = New Object() {ADR_VRIJERUBRIEK_NAAM, ADR_VRIJERUBRIEK_WAARDE, Nothing}
            If (Not (parentADR_VRIJERUBRIEKENRowByADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK) Is Nothing) Then
                columnValuesArray(2) = parentADR_VRIJERUBRIEKENRowByADR_VRIJERUBRIEKEN_ADR_VRIJERUBRIEK(0)
            End If
            rowADR_VRIJERUBRIEKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowADR_VRIJERUBRIEKRow)
            Return rowADR_VRIJERUBRIEKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ADR_VRIJERUBRIEKDataTable = CType(MyBase.Clone,ADR_VRIJERUBRIEKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ADR_VRIJERUBRIEKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADR_VRIJERUBRIEK_NAAM = MyBase.Columns("ADR_VRIJERUBRIEK_NAAM")
            Me.columnADR_VRIJERUBRIEK_WAARDE = MyBase.Columns("ADR_VRIJERUBRIEK_WAARDE")
            Me.columnADR_VRIJERUBRIEKEN_Id = MyBase.Columns("ADR_VRIJERUBRIEKEN_Id")
        End Sub
        
    End Class
    
End Class
