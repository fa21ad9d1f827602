Option Strict Off
Option Explicit On

Partial Public Class KING_VOORRAADCORRECTIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VOORRAADCORRECTIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of VOORRAADCORRECTIERow)
        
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
            attribute2.FixedValue = "VOORRAADCORRECTIEDataTable"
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
    Partial Public Class VOORRAADCORRECTIE_KOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of VOORRAADCORRECTIE_KOPRow)
        
        Private columnVCK_CORRECTIESOORT As Global.System.Data.DataColumn
        
        Private columnVCK_NUMMER As Global.System.Data.DataColumn
        
        Private columnVCK_VOORRAADMUTATIESOORT As Global.System.Data.DataColumn
        
        Private columnVCK_DIRECTVERWERKEN As Global.System.Data.DataColumn
        
        Private columnVCK_DAGBOEK As Global.System.Data.DataColumn
        
        Private columnVCK_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnVCK_TEGENBOEKEN_OP As Global.System.Data.DataColumn
        
        Private columnVCK_REKENINGNUMMER As Global.System.Data.DataColumn
        
        Private columnVCK_AANMAAKDATUM As Global.System.Data.DataColumn
        
        Private columnVCK_NEGVOORRAAD As Global.System.Data.DataColumn
        
        Private columnVOORRAADCORRECTIE_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VOORRAADCORRECTIE_KOP"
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
        Public ReadOnly Property VCK_CORRECTIESOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_CORRECTIESOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_NUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_VOORRAADMUTATIESOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_VOORRAADMUTATIESOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_DIRECTVERWERKENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_DIRECTVERWERKEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_DAGBOEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_DAGBOEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_OMSCHRIJVING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_TEGENBOEKEN_OPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_TEGENBOEKEN_OP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_REKENINGNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_REKENINGNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_AANMAAKDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_AANMAAKDATUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VCK_NEGVOORRAADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCK_NEGVOORRAAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VOORRAADCORRECTIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVOORRAADCORRECTIE_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VOORRAADCORRECTIE_KOPRow
            Get
                Return CType(Me.Rows(index),VOORRAADCORRECTIE_KOPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIE_KOPRowChanging As VOORRAADCORRECTIE_KOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIE_KOPRowChanged As VOORRAADCORRECTIE_KOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIE_KOPRowDeleting As VOORRAADCORRECTIE_KOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VOORRAADCORRECTIE_KOPRowDeleted As VOORRAADCORRECTIE_KOPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVOORRAADCORRECTIE_KOPRow(ByVal row As VOORRAADCORRECTIE_KOPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVOORRAADCORRECTIE_KOPRow(ByVal VCK_CORRECTIESOORT As Long, ByVal VCK_NUMMER As Long, ByVal VCK_VOORRAADMUTATIESOORT As String, ByVal VCK_DIRECTVERWERKEN As String, ByVal VCK_DAGBOEK As String, ByVal VCK_OMSCHRIJVING As String, ByVal VCK_TEGENBOEKEN_OP As String, ByVal VCK_REKENINGNUMMER As String, ByVal VCK_AANMAAKDATUM As Date, ByVal VCK_NEGVOORRAAD As String, ByVal parentVOORRAADCORRECTIERowByVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP As VOORRAADCORRECTIERow) As VOORRAADCORRECTIE_KOPRow
            Dim rowVOORRAADCORRECTIE_KOPRow As VOORRAADCORRECTIE_KOPRow = CType(Me.NewRow,VOORRAADCORRECTIE_KOPRow)
            Dim columnValuesArray() As Object = New Object() {VCK_CORRECTIESOORT, VCK_NUMMER, VCK_VOORRAADMUTATIESOORT, VCK_DIRECTVERWERKEN, VCK_DAGBOEK, VCK_OMSCHRIJVING, VCK_TEGENBOEKEN_OP, VCK_REKENINGNUMMER, VCK_AANMAAKDATUM, VCK_NEGVOORRAAD, Nothing}
            If (Not (parentVOORRAADCORRECTIERowByVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP) Is Nothing) Then
                columnValuesArray(10) = parentVOORRAADCORRECTIERowByVOORRAADCORRECTIE_VOORRAADCORRECTIE_KOP(0)
            End If
            rowVOORRAADCORRECTIE_KOPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVOORRAADCORRECTIE_KOPRow)
            Return rowVOORRAADCORRECTIE_KOPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VOORRAADCORRECTIE_KOPDataTable = CType(MyBase.Clone,VOORRAADCORRECTIE_KOPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VOORRAADCORRECTIE_KOPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVCK_CORRECTIESOORT = MyBase.Columns("VCK_CORRECTIESOORT")
            Me.columnVCK_NUMMER = MyBase.Columns("VCK_NUMMER")
            Me.columnVCK_VOORRAADMUTATIESOORT = MyBase.Columns("VCK_VOORRAADMUTATIESOORT")
            Me.columnVCK_DIRECTVERWERKEN = MyBase.Columns("VCK_DIRECTVERWERKEN")
            Me.columnVCK_DAGBOEK = MyBase.Columns("VCK_DAGBOEK")
            Me.columnVCK_OMSCHRIJVING = MyBase.Columns("VCK_OMSCHRIJVING")
            Me.columnVCK_TEGENBOEKEN_OP = MyBase.Columns("VCK_TEGENBOEKEN_OP")
            Me.columnVCK_REKENINGNUMMER = MyBase.Columns("VCK_REKENINGNUMMER")
            Me.columnVCK_AANMAAKDATUM = MyBase.Columns("VCK_AANMAAKDATUM")
            Me.columnVCK_NEGVOORRAAD = MyBase.Columns("VCK_NEGVOORRAAD")
            Me.columnVOORRAADCORRECTIE_Id = MyBase.Columns("VOORRAADCORRECTIE_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVCK_CORRECTIESOORT = New Global.System.Data.DataColumn("VCK_CORRECTIESOORT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_CORRECTIESOORT)
            Me.columnVCK_NUMMER = New Global.System.Data.DataColumn("VCK_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_NUMMER)
            Me.columnVCK_VOORRAADMUTATIESOORT = New Global.System.Data.DataColumn("VCK_VOORRAADMUTATIESOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_VOORRAADMUTATIESOORT)
            Me.columnVCK_DIRECTVERWERKEN = New Global.System.Data.DataColumn("VCK_DIRECTVERWERKEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_DIRECTVERWERKEN)
            Me.columnVCK_DAGBOEK = New Global.System.Data.DataColumn("VCK_DAGBOEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_DAGBOEK)
            Me.columnVCK_OMSCHRIJVING = New Global.System.Data.DataColumn("VCK_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_OMSCHRIJVING)
            Me.columnVCK_TEGENBOEKEN_OP = New Global.System.Data.DataColumn("VCK_TEGENBOEKEN_OP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_TEGENBOEKEN_OP)
            Me.columnVCK_REKENINGNUMMER = New Global.System.Data.DataColumn("VCK_REKENINGNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_REKENINGNUMMER)
            Me.columnVCK_AANMAAKDATUM = New Global.System.Data.DataColumn("VCK_AANMAAKDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_AANMAAKDATUM)
            Me.columnVCK_NEGVOORRAAD = New Global.System.Data.DataColumn("VCK_NEGVOORRAAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCK_NEGVOORRAAD)
            Me.columnVOORRAADCORRECTIE_Id = New Global.System.Data.DataColumn("VOORRAADCORRECTIE_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnVOORRAADCORRECTIE_Id)
            Me.columnVCK_CORRECTIESOORT.AllowDBNull = false
            Me.columnVCK_DAGBOEK.MaxLength = 10
            Me.columnVCK_OMSCHRIJVING.MaxLength = 40
            Me.columnVCK_REKENINGNUMMER.MaxLength = 28
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVOORRAADCORRECTIE_KOPRow() As VOORRAADCORRECTIE_KOPRow
            Return CType(Me.NewRow,VOORRAADCORRECTIE_KOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VOORRAADCORRECTIE_KOPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VOORRAADCORRECTIE_KOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VOORRAADCORRECTIE_KOPRowChangedEvent) Is Nothing) Then
                RaiseEvent VOORRAADCORRECTIE_KOPRowChanged(Me, New VOORRAADCORRECTIE_KOPRowChangeEvent(CType(e.Row,VOORRAADCORRECTIE_KOPRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
