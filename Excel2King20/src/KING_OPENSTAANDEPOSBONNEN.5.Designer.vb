Option Strict Off
Option Explicit On

Partial Public Class KING_OPENSTAANDEPOSBONNEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class POSREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of POSREGELRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_PARTIJNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_PARTIJNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_SERIENUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_SERIENUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_TEKSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_TEKST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_AANTALBESTELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_AANTALBESTELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_PRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_PRIJS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_KORTINGISPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_KORTINGISPERCENTAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_KORTINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_KORTING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POR_BTWCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOR_BTWCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POSREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSREGELS_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As POSREGELRow
            Get
                Return CType(Me.Rows(index),POSREGELRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPOSREGELRow(ByVal row As POSREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPOSREGELRow( _
                    ByVal POR_SOORT As String,  _
                    ByVal POR_ARTIKELNUMMER As String,  _
                    ByVal POR_PARTIJNUMMER As String,  _
                    ByVal POR_SERIENUMMER As String,  _
                    ByVal POR_TEKST As String,  _
                    ByVal POR_AANTALBESTELD As Decimal,  _
                    ByVal POR_PRIJS As Decimal,  _
                    ByVal POR_KORTINGISPERCENTAGE As String,  _
                    ByVal POR_KORTING As Decimal,  _
                    ByVal POR_BTWCODE As Long,  _
                    ByVal parentPOSREGELSRowByPOSREGELS_POSREGEL As POSREGELSRow) As POSREGELRow
            Dim rowPOSREGELRow As POSREGELRow = CType(Me.NewRow,POSREGELRow)
            Dim columnValuesArray() As Object = New Object() {POR_SOORT, POR_ARTIKELNUMMER, POR_PARTIJNUMMER, POR_SERIENUMMER, POR_TEKST, POR_AANTALBESTELD, POR_PRIJS, POR_KORTINGISPERCENTAGE, POR_KORTING, POR_BTWCODE, Nothing}
            If (Not (parentPOSREGELSRowByPOSREGELS_POSREGEL) Is Nothing) Then
                columnValuesArray(10) = parentPOSREGELSRowByPOSREGELS_POSREGEL(0)
            End If
            rowPOSREGELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPOSREGELRow)
            Return rowPOSREGELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POSREGELDataTable = CType(MyBase.Clone,POSREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POSREGELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPOR_SOORT = MyBase.Columns("POR_SOORT")
            Me.columnPOR_ARTIKELNUMMER = MyBase.Columns("POR_ARTIKELNUMMER")
            Me.columnPOR_PARTIJNUMMER = MyBase.Columns("POR_PARTIJNUMMER")
            Me.columnPOR_SERIENUMMER = MyBase.Columns("POR_SERIENUMMER")
            Me.columnPOR_TEKST = MyBase.Columns("POR_TEKST")
            Me.columnPOR_AANTALBESTELD = MyBase.Columns("POR_AANTALBESTELD")
            Me.columnPOR_PRIJS = MyBase.Columns("POR_PRIJS")
            Me.columnPOR_KORTINGISPERCENTAGE = MyBase.Columns("POR_KORTINGISPERCENTAGE")
            Me.columnPOR_KORTING = MyBase.Columns("POR_KORTING")
            Me.columnPOR_BTWCODE = MyBase.Columns("POR_BTWCODE")
            Me.columnPOSREGELS_Id = MyBase.Columns("POSREGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPOR_SOORT = New Global.System.Data.DataColumn("POR_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_SOORT)
            Me.columnPOR_ARTIKELNUMMER = New Global.System.Data.DataColumn("POR_ARTIKELNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_ARTIKELNUMMER)
            Me.columnPOR_PARTIJNUMMER = New Global.System.Data.DataColumn("POR_PARTIJNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_PARTIJNUMMER)
            Me.columnPOR_SERIENUMMER = New Global.System.Data.DataColumn("POR_SERIENUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_SERIENUMMER)
            Me.columnPOR_TEKST = New Global.System.Data.DataColumn("POR_TEKST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_TEKST)
            Me.columnPOR_AANTALBESTELD = New Global.System.Data.DataColumn("POR_AANTALBESTELD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_AANTALBESTELD)
            Me.columnPOR_PRIJS = New Global.System.Data.DataColumn("POR_PRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_PRIJS)
            Me.columnPOR_KORTINGISPERCENTAGE = New Global.System.Data.DataColumn("POR_KORTINGISPERCENTAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_KORTINGISPERCENTAGE)
            Me.columnPOR_KORTING = New Global.System.Data.DataColumn("POR_KORTING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_KORTING)
            Me.columnPOR_BTWCODE = New Global.System.Data.DataColumn("POR_BTWCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOR_BTWCODE)
            Me.columnPOSREGELS_Id = New Global.System.Data.DataColumn("POSREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPOSREGELS_Id)
            Me.columnPOR_ARTIKELNUMMER.MaxLength = 20
            Me.columnPOR_PARTIJNUMMER.MaxLength = 20
            Me.columnPOR_SERIENUMMER.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPOSREGELRow() As POSREGELRow
            Return CType(Me.NewRow,POSREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POSREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POSREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.POSREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent POSREGELRowChanged(Me, New POSREGELRowChangeEvent(CType(e.Row,POSREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.POSREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent POSREGELRowChanging(Me, New POSREGELRowChangeEvent(CType(e.Row,POSREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.POSREGELRowDeletedEvent) Is Nothing) Then
                RaiseEvent POSREGELRowDeleted(Me, New POSREGELRowChangeEvent(CType(e.Row,POSREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.POSREGELRowDeletingEvent) Is Nothing) Then
                RaiseEvent POSREGELRowDeleting(Me, New POSREGELRowChangeEvent(CType(e.Row,POSREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePOSREGELRow(ByVal row As POSREGELRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_OPENSTAANDEPOSBONNEN = New KING_OPENSTAANDEPOSBONNEN()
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
            attribute2.FixedValue = "POSREGELDataTable"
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
    Public Class POSBONNENRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOSBONNEN As POSBONNENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOSBONNEN = CType(Me.Table,POSBONNENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBONNEN_Id() As Integer
            Get
                Return CType(Me(Me.tablePOSBONNEN.POSBONNEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePOSBONNEN.POSBONNEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPOSBONRows() As POSBONRow()
            If (Me.Table.ChildRelations("POSBONNEN_POSBON") Is Nothing) Then
                Return New POSBONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("POSBONNEN_POSBON")),POSBONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POSBONRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOSBON As POSBONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOSBON = CType(Me.Table,POSBONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBON_Id() As Integer
            Get
                Return CType(Me(Me.tablePOSBON.POSBON_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePOSBON.POSBON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBONNEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOSBON.POSBONNEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSBONNEN_Id' in table 'POSBON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSBON.POSBONNEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBONNENRow() As POSBONNENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("POSBONNEN_POSBON")),POSBONNENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("POSBONNEN_POSBON"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOSBONNEN_IdNull() As Boolean
            Return Me.IsNull(Me.tablePOSBON.POSBONNEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSBONNEN_IdNull()
            Me(Me.tablePOSBON.POSBONNEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
