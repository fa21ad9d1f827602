Option Strict Off
Option Explicit On

Partial Public Class KING_UITLEVERHISTORIE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDERCOLLODataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERCOLLORow)
        
        Private columnCOLLO_REGELNUMMER As Global.System.Data.DataColumn
        
        Private columnCOLLO_TYPE As Global.System.Data.DataColumn
        
        Private columnCOLLO_TYPE_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnCOLLO_CODE_BIJ_VERVOERDER As Global.System.Data.DataColumn
        
        Private columnCOLLO_AANTAL As Global.System.Data.DataColumn
        
        Private columnCOLLO_GEWICHT As Global.System.Data.DataColumn
        
        Private columnCOLLO_VOLUME As Global.System.Data.DataColumn
        
        Private columnCOLLO_HOOGTE As Global.System.Data.DataColumn
        
        Private columnCOLLO_BREEDTE As Global.System.Data.DataColumn
        
        Private columnCOLLO_DIEPTE As Global.System.Data.DataColumn
        
        Private columnCOLLO_LENGTE As Global.System.Data.DataColumn
        
        Private columnCOLLO_LENGTE_EENHEID As Global.System.Data.DataColumn
        
        Private columnCOLLO_TRACKTRACE_CODE As Global.System.Data.DataColumn
        
        Private columnCOLLO_TRACKTRACE_URL As Global.System.Data.DataColumn
        
        Private columnCOLLO_OPMERKING As Global.System.Data.DataColumn
        
        Private columnORDERCOLLI_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ORDERCOLLORowChanged As ORDERCOLLORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ORDERCOLLORowDeleting As ORDERCOLLORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ORDERCOLLORowDeleted As ORDERCOLLORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddORDERCOLLORow(ByVal row As ORDERCOLLORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddORDERCOLLORow(ByVal COLLO_REGELNUMMER As Long, ByVal COLLO_TYPE As String, ByVal COLLO_TYPE_OMSCHRIJVING As String, ByVal COLLO_CODE_BIJ_VERVOERDER As String, ByVal COLLO_AANTAL As Long, ByVal COLLO_GEWICHT As Decimal, ByVal COLLO_VOLUME As Decimal, ByVal COLLO_HOOGTE As Decimal, ByVal COLLO_BREEDTE As Decimal, ByVal COLLO_DIEPTE As Decimal, ByVal COLLO_LENGTE As Decimal, ByVal COLLO_LENGTE_EENHEID As String, ByVal COLLO_TRACKTRACE_CODE As String, ByVal COLLO_TRACKTRACE_URL As String, ByVal COLLO_OPMERKING As String, ByVal parentORDERCOLLIRowByORDERCOLLI_ORDERCOLLO As ORDERCOLLIRow) As ORDERCOLLORow
            Dim rowORDERCOLLORow As ORDERCOLLORow = CType(Me.NewRow,ORDERCOLLORow)
            Dim columnValuesArray() As Object = New Object() {COLLO_REGELNUMMER, COLLO_TYPE, COLLO_TYPE_OMSCHRIJVING, COLLO_CODE_BIJ_VERVOERDER, COLLO_AANTAL, COLLO_GEWICHT, COLLO_VOLUME, COLLO_HOOGTE, COLLO_BREEDTE, COLLO_DIEPTE, COLLO_LENGTE, COLLO_LENGTE_EENHEID, COLLO_TRACKTRACE_CODE, COLLO_TRACKTRACE_URL, COLLO_OPMERKING, Nothing}
            If (Not (parentORDERCOLLIRowByORDERCOLLI_ORDERCOLLO) Is Nothing) Then
                columnValuesArray(15) = parentORDERCOLLIRowByORDERCOLLI_ORDERCOLLO(0)
            End If
            rowORDERCOLLORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowORDERCOLLORow)
            Return rowORDERCOLLORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ORDERCOLLODataTable = CType(MyBase.Clone,ORDERCOLLODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ORDERCOLLODataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOLLO_REGELNUMMER = MyBase.Columns("COLLO_REGELNUMMER")
            Me.columnCOLLO_TYPE = MyBase.Columns("COLLO_TYPE")
            Me.columnCOLLO_TYPE_OMSCHRIJVING = MyBase.Columns("COLLO_TYPE_OMSCHRIJVING")
            Me.columnCOLLO_CODE_BIJ_VERVOERDER = MyBase.Columns("COLLO_CODE_BIJ_VERVOERDER")
            Me.columnCOLLO_AANTAL = MyBase.Columns("COLLO_AANTAL")
            Me.columnCOLLO_GEWICHT = MyBase.Columns("COLLO_GEWICHT")
            Me.columnCOLLO_VOLUME = MyBase.Columns("COLLO_VOLUME")
            Me.columnCOLLO_HOOGTE = MyBase.Columns("COLLO_HOOGTE")
            Me.columnCOLLO_BREEDTE = MyBase.Columns("COLLO_BREEDTE")
            Me.columnCOLLO_DIEPTE = MyBase.Columns("COLLO_DIEPTE")
            Me.columnCOLLO_LENGTE = MyBase.Columns("COLLO_LENGTE")
            Me.columnCOLLO_LENGTE_EENHEID = MyBase.Columns("COLLO_LENGTE_EENHEID")
            Me.columnCOLLO_TRACKTRACE_CODE = MyBase.Columns("COLLO_TRACKTRACE_CODE")
            Me.columnCOLLO_TRACKTRACE_URL = MyBase.Columns("COLLO_TRACKTRACE_URL")
            Me.columnCOLLO_OPMERKING = MyBase.Columns("COLLO_OPMERKING")
            Me.columnORDERCOLLI_Id = MyBase.Columns("ORDERCOLLI_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOLLO_REGELNUMMER = New Global.System.Data.DataColumn("COLLO_REGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_REGELNUMMER)
            Me.columnCOLLO_TYPE = New Global.System.Data.DataColumn("COLLO_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TYPE)
            Me.columnCOLLO_TYPE_OMSCHRIJVING = New Global.System.Data.DataColumn("COLLO_TYPE_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TYPE_OMSCHRIJVING)
            Me.columnCOLLO_CODE_BIJ_VERVOERDER = New Global.System.Data.DataColumn("COLLO_CODE_BIJ_VERVOERDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_CODE_BIJ_VERVOERDER)
            Me.columnCOLLO_AANTAL = New Global.System.Data.DataColumn("COLLO_AANTAL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_AANTAL)
            Me.columnCOLLO_GEWICHT = New Global.System.Data.DataColumn("COLLO_GEWICHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_GEWICHT)
            Me.columnCOLLO_VOLUME = New Global.System.Data.DataColumn("COLLO_VOLUME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_VOLUME)
            Me.columnCOLLO_HOOGTE = New Global.System.Data.DataColumn("COLLO_HOOGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_HOOGTE)
            Me.columnCOLLO_BREEDTE = New Global.System.Data.DataColumn("COLLO_BREEDTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_BREEDTE)
            Me.columnCOLLO_DIEPTE = New Global.System.Data.DataColumn("COLLO_DIEPTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_DIEPTE)
            Me.columnCOLLO_LENGTE = New Global.System.Data.DataColumn("COLLO_LENGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_LENGTE)
            Me.columnCOLLO_LENGTE_EENHEID = New Global.System.Data.DataColumn("COLLO_LENGTE_EENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_LENGTE_EENHEID)
            Me.columnCOLLO_TRACKTRACE_CODE = New Global.System.Data.DataColumn("COLLO_TRACKTRACE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TRACKTRACE_CODE)
            Me.columnCOLLO_TRACKTRACE_URL = New Global.System.Data.DataColumn("COLLO_TRACKTRACE_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TRACKTRACE_URL)
            Me.columnCOLLO_OPMERKING = New Global.System.Data.DataColumn("COLLO_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_OPMERKING)
            Me.columnORDERCOLLI_Id = New Global.System.Data.DataColumn("ORDERCOLLI_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERCOLLI_Id)
            Me.columnCOLLO_TYPE.MaxLength = 20
            Me.columnCOLLO_TYPE_OMSCHRIJVING.MaxLength = 40
            Me.columnCOLLO_CODE_BIJ_VERVOERDER.MaxLength = 20
            Me.columnCOLLO_LENGTE_EENHEID.MaxLength = 10
            Me.columnCOLLO_TRACKTRACE_CODE.MaxLength = 40
            Me.columnCOLLO_TRACKTRACE_URL.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewORDERCOLLORow() As ORDERCOLLORow
            Return CType(Me.NewRow,ORDERCOLLORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERCOLLORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERCOLLORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERCOLLORowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLORowChanged(Me, New ORDERCOLLORowChangeEvent(CType(e.Row,ORDERCOLLORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERCOLLORowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLORowChanging(Me, New ORDERCOLLORowChangeEvent(CType(e.Row,ORDERCOLLORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERCOLLORowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLORowDeleted(Me, New ORDERCOLLORowChangeEvent(CType(e.Row,ORDERCOLLORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERCOLLORowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERCOLLORowDeleting(Me, New ORDERCOLLORowChangeEvent(CType(e.Row,ORDERCOLLORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveORDERCOLLORow(ByVal row As ORDERCOLLORow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As KING_UITLEVERHISTORIE = New KING_UITLEVERHISTORIE
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ORDERCOLLODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class PAKBONNENRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAKBONNEN As PAKBONNENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAKBONNEN = CType(Me.Table,PAKBONNENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBONNEN_Id() As Integer
            Get
                Return CType(Me(Me.tablePAKBONNEN.PAKBONNEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePAKBONNEN.PAKBONNEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPAKBONRows() As PAKBONRow()
            If (Me.Table.ChildRelations("PAKBONNEN_PAKBON") Is Nothing) Then
                Return New PAKBONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PAKBONNEN_PAKBON")),PAKBONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PAKBONRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAKBON As PAKBONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAKBON = CType(Me.Table,PAKBONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FK_GID() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePAKBON.FK_GIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FK_GID' in table 'PAKBON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAKBON.FK_GIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UITLEVERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePAKBON.UITLEVERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UITLEVERNUMMER' in table 'PAKBON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAKBON.UITLEVERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UITLEVERSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAKBON.UITLEVERSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UITLEVERSOORT' in table 'PAKBON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAKBON.UITLEVERSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBON_Id() As Integer
            Get
                Return CType(Me(Me.tablePAKBON.PAKBON_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePAKBON.PAKBON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBONNEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAKBON.PAKBONNEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKBONNEN_Id' in table 'PAKBON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAKBON.PAKBONNEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBONNENRow() As PAKBONNENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PAKBONNEN_PAKBON")),PAKBONNENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PAKBONNEN_PAKBON"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFK_GIDNull() As Boolean
            Return Me.IsNull(Me.tablePAKBON.FK_GIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFK_GIDNull()
            Me(Me.tablePAKBON.FK_GIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUITLEVERNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePAKBON.UITLEVERNUMMERColumn)
        End Function
        
    End Class
    
End Class
