Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VRIJERUBRIEKRow)
        
        Private columnNAW_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        
        Private columnNAW_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        
        Private columnNAW_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VRIJERUBRIEKRowChanged As NAW_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VRIJERUBRIEKRowDeleting As NAW_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VRIJERUBRIEKRowDeleted As NAW_VRIJERUBRIEKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_VRIJERUBRIEKRow(ByVal row As NAW_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_VRIJERUBRIEKRow(ByVal NAW_VRIJERUBRIEK_NAAM As String, ByVal NAW_VRIJERUBRIEK_WAARDE As String, ByVal parentNAW_VRIJERUBRIEKENRowByNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKENRow) As NAW_VRIJERUBRIEKRow
            Dim rowNAW_VRIJERUBRIEKRow As NAW_VRIJERUBRIEKRow = CType(Me.NewRow,NAW_VRIJERUBRIEKRow)
            Dim columnValuesArray() As Object = New Object() {NAW_VRIJERUBRIEK_NAAM, NAW_VRIJERUBRIEK_WAARDE, Nothing}
            If (Not (parentNAW_VRIJERUBRIEKENRowByNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK) Is Nothing) Then
                columnValuesArray(2) = parentNAW_VRIJERUBRIEKENRowByNAW_VRIJERUBRIEKEN_NAW_VRIJERUBRIEK(0)
            End If
            rowNAW_VRIJERUBRIEKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_VRIJERUBRIEKRow)
            Return rowNAW_VRIJERUBRIEKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_VRIJERUBRIEKDataTable = CType(MyBase.Clone,NAW_VRIJERUBRIEKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAW_VRIJERUBRIEKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNAW_VRIJERUBRIEK_NAAM = MyBase.Columns("NAW_VRIJERUBRIEK_NAAM")
            Me.columnNAW_VRIJERUBRIEK_WAARDE = MyBase.Columns("NAW_VRIJERUBRIEK_WAARDE")
            Me.columnNAW_VRIJERUBRIEKEN_Id = MyBase.Columns("NAW_VRIJERUBRIEKEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNAW_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEK_NAAM)
            Me.columnNAW_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEK_WAARDE)
            Me.columnNAW_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEKEN_Id)
            Me.columnNAW_VRIJERUBRIEK_NAAM.AllowDBNull = false
            Me.columnNAW_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_VRIJERUBRIEKRow() As NAW_VRIJERUBRIEKRow
            Return CType(Me.NewRow,NAW_VRIJERUBRIEKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VRIJERUBRIEKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VRIJERUBRIEKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAW_VRIJERUBRIEKRowChangedEvent) Is Nothing) Then
                RaiseEvent NAW_VRIJERUBRIEKRowChanged(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAW_VRIJERUBRIEKRowChangingEvent) Is Nothing) Then
                RaiseEvent NAW_VRIJERUBRIEKRowChanging(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAW_VRIJERUBRIEKRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAW_VRIJERUBRIEKRowDeleted(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAW_VRIJERUBRIEKRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAW_VRIJERUBRIEKRowDeleting(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_VRIJERUBRIEKRow(ByVal row As NAW_VRIJERUBRIEKRow)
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
            attribute2.FixedValue = "NAW_VRIJERUBRIEKDataTable"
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
    Public Class CREDITEURENRow
        Inherits Global.System.Data.DataRow
        
        Private tableCREDITEUREN As CREDITEURENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCREDITEUREN = CType(Me.Table,CREDITEURENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUREN_Id() As Integer
            Get
                Return CType(Me(Me.tableCREDITEUREN.CREDITEUREN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCREDITEUREN.CREDITEUREN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCREDITEURRows() As CREDITEURRow()
            If (Me.Table.ChildRelations("CREDITEUREN_CREDITEUR") Is Nothing) Then
                Return New CREDITEURRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CREDITEUREN_CREDITEUR")),CREDITEURRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CREDITEURRow
        Inherits Global.System.Data.DataRow
        
        Private tableCREDITEUR As CREDITEURDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCREDITEUR = CType(Me.Table,CREDITEURDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_NUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_NUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_NUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_ZOEKCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_ZOEKCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_ZOEKCODE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_ZOEKCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BETALINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BETALINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BETALINGSCONDITIE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BETALINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_LEVERINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_LEVERINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_LEVERINGSCONDITIE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_LEVERINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_VALUTACODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_VALUTACODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VALUTACODE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_VALUTACODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BTWCODE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BTWCODEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BTWCODE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BTWCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_TAALCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_TAALCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_TAALCODE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_TAALCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_KREDIETLIMIET() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_KREDIETLIMIETColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_KREDIETLIMIET' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_KREDIETLIMIETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_TEGENREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_TEGENREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_TEGENREKENING' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_TEGENREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BTWNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BTWNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BTWNUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BTWNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_ONSDEBITEURNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_ONSDEBITEURNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_ONSDEBITEURNUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_ONSDEBITEURNUMMERColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
