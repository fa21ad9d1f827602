Option Strict Off
Option Explicit On

Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_BANKREKENINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_BANKREKENINGRow)
        
        Private columnBANK_REKENINGNUMMER As Global.System.Data.DataColumn
        
        Private columnBANK_REKENINGHOUDER As Global.System.Data.DataColumn
        
        Private columnBANK_ADRES As Global.System.Data.DataColumn
        
        Private columnBANK_POSTCODE As Global.System.Data.DataColumn
        
        Private columnBANK_WOONPLAATS As Global.System.Data.DataColumn
        
        Private columnBANK_LANDCODE As Global.System.Data.DataColumn
        
        Private columnBANK_ISDEFAULTREKENING As Global.System.Data.DataColumn
        
        Private columnBANK_ISZUIVEREREKENING As Global.System.Data.DataColumn
        
        Private columnBANK_ISBINNENLAND As Global.System.Data.DataColumn
        
        Private columnBANK_BIC As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORNAAM As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORADRES As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORPOSTCODE As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORPLAATS As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORLANDCODE As Global.System.Data.DataColumn
        
        Private columnBANK_OPMERKING As Global.System.Data.DataColumn
        
        Private columnNAW_BANKREKENINGEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNAW_BANKREKENINGRow(ByVal BANK_REKENINGNUMMER As String, ByVal BANK_REKENINGHOUDER As String, ByVal BANK_ADRES As String, ByVal BANK_POSTCODE As String, ByVal BANK_WOONPLAATS As String, ByVal BANK_LANDCODE As String, ByVal BANK_ISDEFAULTREKENING As String, ByVal BANK_ISZUIVEREREKENING As String, ByVal BANK_ISBINNENLAND As String, ByVal BANK_BIC As String, ByVal BANK_KANTOORNAAM As String, ByVal BANK_KANTOORADRES As String, ByVal BANK_KANTOORPOSTCODE As String, ByVal BANK_KANTOORPLAATS As String, ByVal BANK_KANTOORLANDCODE As String, ByVal BANK_OPMERKING As String, ByVal parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING As NAW_BANKREKENINGENRow) As NAW_BANKREKENINGRow
            Dim rowNAW_BANKREKENINGRow As NAW_BANKREKENINGRow = CType(Me.NewRow,NAW_BANKREKENINGRow)
            Dim columnValuesArray() As Object = New Object() {BANK_REKENINGNUMMER, BANK_REKENINGHOUDER, BANK_ADRES, BANK_POSTCODE, BANK_WOONPLAATS, BANK_LANDCODE, BANK_ISDEFAULTREKENING, BANK_ISZUIVEREREKENING, BANK_ISBINNENLAND, BANK_BIC, BANK_KANTOORNAAM, BANK_KANTOORADRES, BANK_KANTOORPOSTCODE, BANK_KANTOORPLAATS, BANK_KANTOORLANDCODE, BANK_OPMERKING, Nothing}
            If (Not (parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING) Is Nothing) Then
                columnValuesArray(16) = parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING(0)
            End If
            rowNAW_BANKREKENINGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_BANKREKENINGRow)
            Return rowNAW_BANKREKENINGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_BANKREKENINGDataTable = CType(MyBase.Clone,NAW_BANKREKENINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAW_BANKREKENINGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBANK_REKENINGNUMMER = MyBase.Columns("BANK_REKENINGNUMMER")
            Me.columnBANK_REKENINGHOUDER = MyBase.Columns("BANK_REKENINGHOUDER")
            Me.columnBANK_ADRES = MyBase.Columns("BANK_ADRES")
            Me.columnBANK_POSTCODE = MyBase.Columns("BANK_POSTCODE")
            Me.columnBANK_WOONPLAATS = MyBase.Columns("BANK_WOONPLAATS")
            Me.columnBANK_LANDCODE = MyBase.Columns("BANK_LANDCODE")
            Me.columnBANK_ISDEFAULTREKENING = MyBase.Columns("BANK_ISDEFAULTREKENING")
            Me.columnBANK_ISZUIVEREREKENING = MyBase.Columns("BANK_ISZUIVEREREKENING")
            Me.columnBANK_ISBINNENLAND = MyBase.Columns("BANK_ISBINNENLAND")
            Me.columnBANK_BIC = MyBase.Columns("BANK_BIC")
            Me.columnBANK_KANTOORNAAM = MyBase.Columns("BANK_KANTOORNAAM")
            Me.columnBANK_KANTOORADRES = MyBase.Columns("BANK_KANTOORADRES")
            Me.columnBANK_KANTOORPOSTCODE = MyBase.Columns("BANK_KANTOORPOSTCODE")
            Me.columnBANK_KANTOORPLAATS = MyBase.Columns("BANK_KANTOORPLAATS")
            Me.columnBANK_KANTOORLANDCODE = MyBase.Columns("BANK_KANTOORLANDCODE")
            Me.columnBANK_OPMERKING = MyBase.Columns("BANK_OPMERKING")
            Me.columnNAW_BANKREKENINGEN_Id = MyBase.Columns("NAW_BANKREKENINGEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBANK_REKENINGNUMMER = New Global.System.Data.DataColumn("BANK_REKENINGNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_REKENINGNUMMER)
            Me.columnBANK_REKENINGHOUDER = New Global.System.Data.DataColumn("BANK_REKENINGHOUDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_REKENINGHOUDER)
            Me.columnBANK_ADRES = New Global.System.Data.DataColumn("BANK_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADRES)
            Me.columnBANK_POSTCODE = New Global.System.Data.DataColumn("BANK_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_POSTCODE)
            Me.columnBANK_WOONPLAATS = New Global.System.Data.DataColumn("BANK_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_WOONPLAATS)
            Me.columnBANK_LANDCODE = New Global.System.Data.DataColumn("BANK_LANDCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_LANDCODE)
            Me.columnBANK_ISDEFAULTREKENING = New Global.System.Data.DataColumn("BANK_ISDEFAULTREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISDEFAULTREKENING)
            Me.columnBANK_ISZUIVEREREKENING = New Global.System.Data.DataColumn("BANK_ISZUIVEREREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISZUIVEREREKENING)
            Me.columnBANK_ISBINNENLAND = New Global.System.Data.DataColumn("BANK_ISBINNENLAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISBINNENLAND)
            Me.columnBANK_BIC = New Global.System.Data.DataColumn("BANK_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_BIC)
            Me.columnBANK_KANTOORNAAM = New Global.System.Data.DataColumn("BANK_KANTOORNAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORNAAM)
            Me.columnBANK_KANTOORADRES = New Global.System.Data.DataColumn("BANK_KANTOORADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORADRES)
            Me.columnBANK_KANTOORPOSTCODE = New Global.System.Data.DataColumn("BANK_KANTOORPOSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORPOSTCODE)
            Me.columnBANK_KANTOORPLAATS = New Global.System.Data.DataColumn("BANK_KANTOORPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORPLAATS)
            Me.columnBANK_KANTOORLANDCODE = New Global.System.Data.DataColumn("BANK_KANTOORLANDCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORLANDCODE)
            Me.columnBANK_OPMERKING = New Global.System.Data.DataColumn("BANK_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_OPMERKING)
            Me.columnNAW_BANKREKENINGEN_Id = New Global.System.Data.DataColumn("NAW_BANKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENINGEN_Id)
            Me.columnBANK_REKENINGNUMMER.AllowDBNull = false
            Me.columnBANK_REKENINGNUMMER.MaxLength = 34
            Me.columnBANK_REKENINGHOUDER.MaxLength = 70
            Me.columnBANK_ADRES.MaxLength = 70
            Me.columnBANK_POSTCODE.MaxLength = 70
            Me.columnBANK_WOONPLAATS.MaxLength = 70
            Me.columnBANK_LANDCODE.MaxLength = 3
            Me.columnBANK_BIC.MaxLength = 11
            Me.columnBANK_KANTOORNAAM.MaxLength = 70
            Me.columnBANK_KANTOORADRES.MaxLength = 70
            Me.columnBANK_KANTOORPOSTCODE.MaxLength = 70
            Me.columnBANK_KANTOORPLAATS.MaxLength = 70
            Me.columnBANK_KANTOORLANDCODE.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_BANKREKENINGRow() As NAW_BANKREKENINGRow
            Return CType(Me.NewRow,NAW_BANKREKENINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_BANKREKENINGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_BANKREKENINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAW_BANKREKENINGRowChangedEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowChanged(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAW_BANKREKENINGRowChangingEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowChanging(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAW_BANKREKENINGRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowDeleted(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAW_BANKREKENINGRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowDeleting(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_BANKREKENINGRow(ByVal row As NAW_BANKREKENINGRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_RELATIES = New KING_RELATIES()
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
            attribute2.FixedValue = "NAW_BANKREKENINGDataTable"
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
    Partial Public Class NAW_DOCUMENTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_DOCUMENTENRow)
        
        Private columnNAW_DOCUMENTEN_Id As Global.System.Data.DataColumn
        
        Private columnRELATIE_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_DOCUMENTEN"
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
        Public ReadOnly Property NAW_DOCUMENTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENTEN_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RELATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIE_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAW_DOCUMENTENRow
            Get
                Return CType(Me.Rows(index),NAW_DOCUMENTENRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_DOCUMENTENRowChanging As NAW_DOCUMENTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_DOCUMENTENRowChanged As NAW_DOCUMENTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_DOCUMENTENRowDeleting As NAW_DOCUMENTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_DOCUMENTENRowDeleted As NAW_DOCUMENTENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_DOCUMENTENRow(ByVal row As NAW_DOCUMENTENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_DOCUMENTENRow(ByVal parentRELATIERowByRELATIE_NAW_DOCUMENTEN As RELATIERow) As NAW_DOCUMENTENRow
            Dim rowNAW_DOCUMENTENRow As NAW_DOCUMENTENRow = CType(Me.NewRow,NAW_DOCUMENTENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentRELATIERowByRELATIE_NAW_DOCUMENTEN) Is Nothing) Then
                columnValuesArray(1) = parentRELATIERowByRELATIE_NAW_DOCUMENTEN(5)
            End If
            rowNAW_DOCUMENTENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_DOCUMENTENRow)
            Return rowNAW_DOCUMENTENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_DOCUMENTENDataTable = CType(MyBase.Clone,NAW_DOCUMENTENDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
