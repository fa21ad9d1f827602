Partial Public Class KING_VOORRAADCORRECTIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VOORRAADCORRECTIE_REGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of VOORRAADCORRECTIE_REGELSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_VOORRAADCORRECTIES = New KING_VOORRAADCORRECTIES()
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
            attribute2.FixedValue = "VOORRAADCORRECTIE_REGELSDataTable"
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
    Partial Public Class VOORRAADCORRECTIEREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of VOORRAADCORRECTIEREGELRow)
        
        Private columnVCR_ARTIKEL As Global.System.Data.DataColumn
        
        Private columnVCR_PARTIJ As Global.System.Data.DataColumn
        
        Private columnVCR_MAGAZIJN As Global.System.Data.DataColumn
        
        Private columnVCR_LOCATIE As Global.System.Data.DataColumn
        
        Private columnVCR_SOORTAANTAL As Global.System.Data.DataColumn
        
        Private columnVCR_AANTAL As Global.System.Data.DataColumn
        
        Private columnVOORRAADCORRECTIEREGEL_Id As Global.System.Data.DataColumn
        
        Private columnVOORRAADCORRECTIE_REGELS_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOORRAADCORRECTIEREGEL"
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
        Public ReadOnly Property VCR_ARTIKELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_ARTIKEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCR_PARTIJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_PARTIJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCR_MAGAZIJNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_MAGAZIJN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCR_LOCATIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_LOCATIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCR_SOORTAANTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_SOORTAANTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCR_AANTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCR_AANTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOORRAADCORRECTIEREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOORRAADCORRECTIEREGEL_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOORRAADCORRECTIE_REGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOORRAADCORRECTIE_REGELS_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOORRAADCORRECTIEREGELRow
            Get
                Return CType(Me.Rows(index),VOORRAADCORRECTIEREGELRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIEREGELRowChanging As VOORRAADCORRECTIEREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIEREGELRowChanged As VOORRAADCORRECTIEREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIEREGELRowDeleting As VOORRAADCORRECTIEREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIEREGELRowDeleted As VOORRAADCORRECTIEREGELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOORRAADCORRECTIEREGELRow(ByVal row As VOORRAADCORRECTIEREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOORRAADCORRECTIEREGELRow(ByVal VCR_ARTIKEL As String, ByVal VCR_PARTIJ As String, ByVal VCR_MAGAZIJN As Long, ByVal VCR_LOCATIE As String, ByVal VCR_SOORTAANTAL As String, ByVal VCR_AANTAL As Double, ByVal parentVOORRAADCORRECTIE_REGELSRowByVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL As VOORRAADCORRECTIE_REGELSRow) As VOORRAADCORRECTIEREGELRow
            Dim rowVOORRAADCORRECTIEREGELRow As VOORRAADCORRECTIEREGELRow = CType(Me.NewRow,VOORRAADCORRECTIEREGELRow)
            Dim columnValuesArray() As Object = New Object() {VCR_ARTIKEL, VCR_PARTIJ, VCR_MAGAZIJN, VCR_LOCATIE, VCR_SOORTAANTAL, VCR_AANTAL, Nothing, Nothing}
            If (Not (parentVOORRAADCORRECTIE_REGELSRowByVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL) Is Nothing) Then
                columnValuesArray(7) = parentVOORRAADCORRECTIE_REGELSRowByVOORRAADCORRECTIE_REGELS_VOORRAADCORRECTIEREGEL(0)
            End If
            rowVOORRAADCORRECTIEREGELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOORRAADCORRECTIEREGELRow)
            Return rowVOORRAADCORRECTIEREGELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOORRAADCORRECTIEREGELDataTable = CType(MyBase.Clone,VOORRAADCORRECTIEREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOORRAADCORRECTIEREGELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVCR_ARTIKEL = MyBase.Columns("VCR_ARTIKEL")
            Me.columnVCR_PARTIJ = MyBase.Columns("VCR_PARTIJ")
            Me.columnVCR_MAGAZIJN = MyBase.Columns("VCR_MAGAZIJN")
            Me.columnVCR_LOCATIE = MyBase.Columns("VCR_LOCATIE")
            Me.columnVCR_SOORTAANTAL = MyBase.Columns("VCR_SOORTAANTAL")
            Me.columnVCR_AANTAL = MyBase.Columns("VCR_AANTAL")
            Me.columnVOORRAADCORRECTIEREGEL_Id = MyBase.Columns("VOORRAADCORRECTIEREGEL_Id")
            Me.columnVOORRAADCORRECTIE_REGELS_Id = MyBase.Columns("VOORRAADCORRECTIE_REGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVCR_ARTIKEL = New Global.System.Data.DataColumn("VCR_ARTIKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_ARTIKEL)
            Me.columnVCR_PARTIJ = New Global.System.Data.DataColumn("VCR_PARTIJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_PARTIJ)
            Me.columnVCR_MAGAZIJN = New Global.System.Data.DataColumn("VCR_MAGAZIJN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_MAGAZIJN)
            Me.columnVCR_LOCATIE = New Global.System.Data.DataColumn("VCR_LOCATIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_LOCATIE)
            Me.columnVCR_SOORTAANTAL = New Global.System.Data.DataColumn("VCR_SOORTAANTAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_SOORTAANTAL)
            Me.columnVCR_AANTAL = New Global.System.Data.DataColumn("VCR_AANTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCR_AANTAL)
            Me.columnVOORRAADCORRECTIEREGEL_Id = New Global.System.Data.DataColumn("VOORRAADCORRECTIEREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnVOORRAADCORRECTIEREGEL_Id)
            Me.columnVOORRAADCORRECTIE_REGELS_Id = New Global.System.Data.DataColumn("VOORRAADCORRECTIE_REGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnVOORRAADCORRECTIE_REGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVOORRAADCORRECTIEREGEL_Id}, true))
            Me.columnVCR_ARTIKEL.AllowDBNull = false
            Me.columnVCR_ARTIKEL.MaxLength = 20
            Me.columnVCR_PARTIJ.MaxLength = 20
            Me.columnVCR_LOCATIE.MaxLength = 20
            Me.columnVCR_AANTAL.AllowDBNull = false
            Me.columnVOORRAADCORRECTIEREGEL_Id.AutoIncrement = true
            Me.columnVOORRAADCORRECTIEREGEL_Id.AllowDBNull = false
            Me.columnVOORRAADCORRECTIEREGEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOORRAADCORRECTIEREGELRow() As VOORRAADCORRECTIEREGELRow
            Return CType(Me.NewRow,VOORRAADCORRECTIEREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOORRAADCORRECTIEREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOORRAADCORRECTIEREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VOORRAADCORRECTIEREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent VOORRAADCORRECTIEREGELRowChanged(Me, New VOORRAADCORRECTIEREGELRowChangeEvent(CType(e.Row,VOORRAADCORRECTIEREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VOORRAADCORRECTIEREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent VOORRAADCORRECTIEREGELRowChanging(Me, New VOORRAADCORRECTIEREGELRowChangeEvent(CType(e.Row,VOORRAADCORRECTIEREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VOORRAADCORRECTIEREGELRowDeletedEvent) Is Nothing) Then
                RaiseEvent VOORRAADCORRECTIEREGELRowDeleted(Me, New VOORRAADCORRECTIEREGELRowChangeEvent(CType(e.Row,VOORRAADCORRECTIEREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VOORRAADCORRECTIEREGELRowDeletingEvent) Is Nothing) Then
                RaiseEvent VOORRAADCORRECTIEREGELRowDeleting(Me, New VOORRAADCORRECTIEREGELRowChangeEvent(CType(e.Row,VOORRAADCORRECTIEREGELRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
