Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_VESTIGINGADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VESTIGINGADRESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_VESTIGINGADRESRow(ByVal row As NAW_VESTIGINGADRESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_VESTIGINGADRESRow(ByVal ADR_NAAM1 As String, ByVal ADR_NAAM2 As String, ByVal ADR_STRAAT As String, ByVal ADR_HUISNUMMER As String, ByVal ADR_POSTCODE As String, ByVal ADR_WOONPLAATS As String, ByVal ADR_LAND As String, ByVal ADR_EMAIL As String, ByVal ADR_TELEFOON As String, ByVal ADR_TELEFOON2 As String, ByVal ADR_TELEFAX As String, ByVal ADR_EAN As String, ByVal parentCREDITEURRowByCREDITEUR_NAW_VESTIGINGADRES As CREDITEURRow) As NAW_VESTIGINGADRESRow
            Dim rowNAW_VESTIGINGADRESRow As NAW_VESTIGINGADRESRow = CType(Me.NewRow,NAW_VESTIGINGADRESRow)
            Dim columnValuesArray() As Object = New Object() {ADR_NAAM1, ADR_NAAM2, ADR_STRAAT, ADR_HUISNUMMER, ADR_POSTCODE, ADR_WOONPLAATS, ADR_LAND, ADR_EMAIL, ADR_TELEFOON, ADR_TELEFOON2, ADR_TELEFAX, ADR_EAN, Nothing}
            If (Not (parentCREDITEURRowByCREDITEUR_NAW_VESTIGINGADRES) Is Nothing) Then
                columnValuesArray(12) = parentCREDITEURRowByCREDITEUR_NAW_VESTIGINGADRES(33)
            End If
            rowNAW_VESTIGINGADRESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_VESTIGINGADRESRow)
            Return rowNAW_VESTIGINGADRESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_VESTIGINGADRESDataTable = CType(MyBase.Clone,NAW_VESTIGINGADRESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAW_VESTIGINGADRESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnADR_NAAM1 = MyBase.Columns("ADR_NAAM1")
            Me.columnADR_NAAM2 = MyBase.Columns("ADR_NAAM2")
            Me.columnADR_STRAAT = MyBase.Columns("ADR_STRAAT")
            Me.columnADR_HUISNUMMER = MyBase.Columns("ADR_HUISNUMMER")
            Me.columnADR_POSTCODE = MyBase.Columns("ADR_POSTCODE")
            Me.columnADR_WOONPLAATS = MyBase.Columns("ADR_WOONPLAATS")
            Me.columnADR_LAND = MyBase.Columns("ADR_LAND")
            Me.columnADR_EMAIL = MyBase.Columns("ADR_EMAIL")
            Me.columnADR_TELEFOON = MyBase.Columns("ADR_TELEFOON")
            Me.columnADR_TELEFOON2 = MyBase.Columns("ADR_TELEFOON2")
            Me.columnADR_TELEFAX = MyBase.Columns("ADR_TELEFAX")
            Me.columnADR_EAN = MyBase.Columns("ADR_EAN")
            Me.columnCREDITEUR_Id = MyBase.Columns("CREDITEUR_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnADR_NAAM1 = New Global.System.Data.DataColumn("ADR_NAAM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM1)
            Me.columnADR_NAAM2 = New Global.System.Data.DataColumn("ADR_NAAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM2)
            Me.columnADR_STRAAT = New Global.System.Data.DataColumn("ADR_STRAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_STRAAT)
            Me.columnADR_HUISNUMMER = New Global.System.Data.DataColumn("ADR_HUISNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_HUISNUMMER)
            Me.columnADR_POSTCODE = New Global.System.Data.DataColumn("ADR_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_POSTCODE)
            Me.columnADR_WOONPLAATS = New Global.System.Data.DataColumn("ADR_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_WOONPLAATS)
            Me.columnADR_LAND = New Global.System.Data.DataColumn("ADR_LAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_LAND)
            Me.columnADR_EMAIL = New Global.System.Data.DataColumn("ADR_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EMAIL)
            Me.columnADR_TELEFOON = New Global.System.Data.DataColumn("ADR_TELEFOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON)
            Me.columnADR_TELEFOON2 = New Global.System.Data.DataColumn("ADR_TELEFOON2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON2)
            Me.columnADR_TELEFAX = New Global.System.Data.DataColumn("ADR_TELEFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFAX)
            Me.columnADR_EAN = New Global.System.Data.DataColumn("ADR_EAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EAN)
            Me.columnCREDITEUR_Id = New Global.System.Data.DataColumn("CREDITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUR_Id)
            Me.columnADR_NAAM1.MaxLength = 40
            Me.columnADR_NAAM2.MaxLength = 40
            Me.columnADR_STRAAT.MaxLength = 40
            Me.columnADR_HUISNUMMER.MaxLength = 10
            Me.columnADR_POSTCODE.MaxLength = 40
            Me.columnADR_WOONPLAATS.MaxLength = 40
            Me.columnADR_LAND.MaxLength = 3
            Me.columnADR_EMAIL.MaxLength = 80
            Me.columnADR_TELEFOON.MaxLength = 25
            Me.columnADR_TELEFOON2.MaxLength = 25
            Me.columnADR_TELEFAX.MaxLength = 25
            Me.columnADR_EAN.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_VESTIGINGADRESRow() As NAW_VESTIGINGADRESRow
            Return CType(Me.NewRow,NAW_VESTIGINGADRESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VESTIGINGADRESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VESTIGINGADRESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VESTIGINGADRESRowChanged(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VESTIGINGADRESRowChanging(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VESTIGINGADRESRowDeleted(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VESTIGINGADRESRowDeleting(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_VESTIGINGADRESRow(ByVal row As NAW_VESTIGINGADRESRow)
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
            attribute2.FixedValue = "NAW_VESTIGINGADRESDataTable"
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
    Partial Public Class NAW_CORRESPONDENTIEADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_CORRESPONDENTIEADRESRow)
        
        Private columnADR_NAAM1 As Global.System.Data.DataColumn
        
        Private columnADR_NAAM2 As Global.System.Data.DataColumn
        
        Private columnADR_STRAAT As Global.System.Data.DataColumn
        
        Private columnADR_HUISNUMMER As Global.System.Data.DataColumn
        
        Private columnADR_POSTCODE As Global.System.Data.DataColumn
        
        Private columnADR_WOONPLAATS As Global.System.Data.DataColumn
        
        Private columnADR_LAND As Global.System.Data.DataColumn
        
        Private columnADR_EMAIL As Global.System.Data.DataColumn
        
        Private columnADR_TELEFOON As Global.System.Data.DataColumn
        
        Private columnADR_TELEFOON2 As Global.System.Data.DataColumn
        
        Private columnADR_TELEFAX As Global.System.Data.DataColumn
        
        Private columnADR_EAN As Global.System.Data.DataColumn
        
        Private columnCREDITEUR_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CORRESPONDENTIEADRES"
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
        Public ReadOnly Property ADR_NAAM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_NAAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_STRAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_STRAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_HUISNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_HUISNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_POSTCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_WOONPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_WOONPLAATS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_LANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_LAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOON2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFAX
            End Get
        End Property
        
    End Class
    
End Class
