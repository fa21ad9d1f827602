Option Strict Off
Option Explicit On

Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DIRECTELEVERINGREGELDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGREGELDETAILRow)
        
        Private columnDLRD_SERIENUMMER As Global.System.Data.DataColumn
        
        Private columnDLRD_AANTALONTVANGEN As Global.System.Data.DataColumn
        
        Private columnDLRD_AANTALCORRECTIE As Global.System.Data.DataColumn
        
        Private columnDLRD_ORDERNUMMER As Global.System.Data.DataColumn
        
        Private columnDLRD_ORDERREGELNUMMER As Global.System.Data.DataColumn
        
        Private columnDLRD_BESTELREGELSOORT As Global.System.Data.DataColumn
        
        Private columnDIRECTELEVERINGREGELDETAILS_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERINGREGELDETAIL"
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
        Public ReadOnly Property DLRD_SERIENUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_SERIENUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLRD_AANTALONTVANGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_AANTALONTVANGEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLRD_AANTALCORRECTIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_AANTALCORRECTIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLRD_ORDERNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_ORDERNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLRD_ORDERREGELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_ORDERREGELNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DLRD_BESTELREGELSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLRD_BESTELREGELSOORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIRECTELEVERINGREGELDETAILS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGREGELDETAILS_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIRECTELEVERINGREGELDETAILRow
            Get
                Return CType(Me.Rows(index),DIRECTELEVERINGREGELDETAILRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELDETAILRowChanging As DIRECTELEVERINGREGELDETAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELDETAILRowChanged As DIRECTELEVERINGREGELDETAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELDETAILRowDeleting As DIRECTELEVERINGREGELDETAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGREGELDETAILRowDeleted As DIRECTELEVERINGREGELDETAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDIRECTELEVERINGREGELDETAILRow(ByVal row As DIRECTELEVERINGREGELDETAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDIRECTELEVERINGREGELDETAILRow(ByVal DLRD_SERIENUMMER As String, ByVal DLRD_AANTALONTVANGEN As Decimal, ByVal DLRD_AANTALCORRECTIE As Decimal, ByVal DLRD_ORDERNUMMER As Long, ByVal DLRD_ORDERREGELNUMMER As Long, ByVal DLRD_BESTELREGELSOORT As String, ByVal parentDIRECTELEVERINGREGELDETAILSRowByDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL As DIRECTELEVERINGREGELDETAILSRow) As DIRECTELEVERINGREGELDETAILRow
            Dim rowDIRECTELEVERINGREGELDETAILRow As DIRECTELEVERINGREGELDETAILRow = CType(Me.NewRow,DIRECTELEVERINGREGELDETAILRow)
            Dim columnValuesArray() As Object = New Object() {DLRD_SERIENUMMER, DLRD_AANTALONTVANGEN, DLRD_AANTALCORRECTIE, DLRD_ORDERNUMMER, DLRD_ORDERREGELNUMMER, DLRD_BESTELREGELSOORT, Nothing}
            If (Not (parentDIRECTELEVERINGREGELDETAILSRowByDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL) Is Nothing) Then
                columnValuesArray(6) = parentDIRECTELEVERINGREGELDETAILSRowByDIRECTELEVERINGREGELDETAILS_DIRECTELEVERINGREGELDETAIL(0)
            End If
            rowDIRECTELEVERINGREGELDETAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIRECTELEVERINGREGELDETAILRow)
            Return rowDIRECTELEVERINGREGELDETAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIRECTELEVERINGREGELDETAILDataTable = CType(MyBase.Clone,DIRECTELEVERINGREGELDETAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIRECTELEVERINGREGELDETAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDLRD_SERIENUMMER = MyBase.Columns("DLRD_SERIENUMMER")
            Me.columnDLRD_AANTALONTVANGEN = MyBase.Columns("DLRD_AANTALONTVANGEN")
            Me.columnDLRD_AANTALCORRECTIE = MyBase.Columns("DLRD_AANTALCORRECTIE")
            Me.columnDLRD_ORDERNUMMER = MyBase.Columns("DLRD_ORDERNUMMER")
            Me.columnDLRD_ORDERREGELNUMMER = MyBase.Columns("DLRD_ORDERREGELNUMMER")
            Me.columnDLRD_BESTELREGELSOORT = MyBase.Columns("DLRD_BESTELREGELSOORT")
            Me.columnDIRECTELEVERINGREGELDETAILS_Id = MyBase.Columns("DIRECTELEVERINGREGELDETAILS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDLRD_SERIENUMMER = New Global.System.Data.DataColumn("DLRD_SERIENUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_SERIENUMMER)
            Me.columnDLRD_AANTALONTVANGEN = New Global.System.Data.DataColumn("DLRD_AANTALONTVANGEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_AANTALONTVANGEN)
            Me.columnDLRD_AANTALCORRECTIE = New Global.System.Data.DataColumn("DLRD_AANTALCORRECTIE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_AANTALCORRECTIE)
            Me.columnDLRD_ORDERNUMMER = New Global.System.Data.DataColumn("DLRD_ORDERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_ORDERNUMMER)
            Me.columnDLRD_ORDERREGELNUMMER = New Global.System.Data.DataColumn("DLRD_ORDERREGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_ORDERREGELNUMMER)
            Me.columnDLRD_BESTELREGELSOORT = New Global.System.Data.DataColumn("DLRD_BESTELREGELSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLRD_BESTELREGELSOORT)
            Me.columnDIRECTELEVERINGREGELDETAILS_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGREGELDETAILS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGREGELDETAILS_Id)
            Me.columnDLRD_SERIENUMMER.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIRECTELEVERINGREGELDETAILRow() As DIRECTELEVERINGREGELDETAILRow
            Return CType(Me.NewRow,DIRECTELEVERINGREGELDETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGREGELDETAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGREGELDETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIRECTELEVERINGREGELDETAILRowChangedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELDETAILRowChanged(Me, New DIRECTELEVERINGREGELDETAILRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELDETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIRECTELEVERINGREGELDETAILRowChangingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELDETAILRowChanging(Me, New DIRECTELEVERINGREGELDETAILRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELDETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIRECTELEVERINGREGELDETAILRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELDETAILRowDeleted(Me, New DIRECTELEVERINGREGELDETAILRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELDETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIRECTELEVERINGREGELDETAILRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGREGELDETAILRowDeleting(Me, New DIRECTELEVERINGREGELDETAILRowChangeEvent(CType(e.Row,DIRECTELEVERINGREGELDETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIRECTELEVERINGREGELDETAILRow(ByVal row As DIRECTELEVERINGREGELDETAILRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_DIRECTELEVERINGEN = New KING_DIRECTELEVERINGEN()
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
            attribute2.FixedValue = "DIRECTELEVERINGREGELDETAILDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIRECTELEVERINGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIRECTELEVERINGEN As DIRECTELEVERINGENDataTable
        
    End Class
    
End Class
