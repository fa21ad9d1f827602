Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VRIJERUBRIEKRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VRIJERUBRIEKRowDeleting(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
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
    Public Class RELATIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableRELATIES As RELATIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRELATIES = CType(Me.Table,RELATIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIEBESTANDNUMMER() As Long
            Get
                Return CType(Me(Me.tableRELATIES.RELATIEBESTANDNUMMERColumn),Long)
            End Get
            Set
                Me(Me.tableRELATIES.RELATIEBESTANDNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIES_Id() As Integer
            Get
                Return CType(Me(Me.tableRELATIES.RELATIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableRELATIES.RELATIES_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetRELATIERows() As RELATIERow()
            If (Me.Table.ChildRelations("RELATIES_RELATIE") Is Nothing) Then
                Return New RELATIERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIES_RELATIE")),RELATIERow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RELATIERow
        Inherits Global.System.Data.DataRow
        
        Private tableRELATIE As RELATIEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRELATIE = CType(Me.Table,RELATIEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_NUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.NAW_NUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_NUMMER' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.NAW_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_ZOEKCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.NAW_ZOEKCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_ZOEKCODE' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.NAW_ZOEKCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_TAALCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.NAW_TAALCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_TAALCODE' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.NAW_TAALCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.NAW_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_OPMERKING' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.NAW_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_WEBSITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.NAW_WEBSITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_WEBSITE' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.NAW_WEBSITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIE_Id() As Integer
            Get
                Return CType(Me(Me.tableRELATIE.RELATIE_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableRELATIE.RELATIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRELATIE.RELATIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIES_Id' in table 'RELATIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRELATIE.RELATIES_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIESRow() As RELATIESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RELATIES_RELATIE")),RELATIESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RELATIES_RELATIE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_NUMMERNull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.NAW_NUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_NUMMERNull()
            Me(Me.tableRELATIE.NAW_NUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_ZOEKCODENull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.NAW_ZOEKCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_ZOEKCODENull()
            Me(Me.tableRELATIE.NAW_ZOEKCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_TAALCODENull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.NAW_TAALCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_TAALCODENull()
            Me(Me.tableRELATIE.NAW_TAALCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_OPMERKINGNull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.NAW_OPMERKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_OPMERKINGNull()
            Me(Me.tableRELATIE.NAW_OPMERKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_WEBSITENull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.NAW_WEBSITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_WEBSITENull()
            Me(Me.tableRELATIE.NAW_WEBSITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRELATIES_IdNull() As Boolean
            Return Me.IsNull(Me.tableRELATIE.RELATIES_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRELATIES_IdNull()
            Me(Me.tableRELATIE.RELATIES_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_VESTIGINGADRESRows() As NAW_VESTIGINGADRESRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_VESTIGINGADRES") Is Nothing) Then
                Return New NAW_VESTIGINGADRESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_VESTIGINGADRES")),NAW_VESTIGINGADRESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_CORRESPONDENTIEADRESRows() As NAW_CORRESPONDENTIEADRESRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_CORRESPONDENTIEADRES") Is Nothing) Then
                Return New NAW_CORRESPONDENTIEADRESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_CORRESPONDENTIEADRES")),NAW_CORRESPONDENTIEADRESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_CONTACTPERSONENRows() As NAW_CONTACTPERSONENRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_CONTACTPERSONEN") Is Nothing) Then
                Return New NAW_CONTACTPERSONENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_CONTACTPERSONEN")),NAW_CONTACTPERSONENRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_VERZENDADRESSENRows() As NAW_VERZENDADRESSENRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_VERZENDADRESSEN") Is Nothing) Then
                Return New NAW_VERZENDADRESSENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_VERZENDADRESSEN")),NAW_VERZENDADRESSENRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_SELECTIESRows() As NAW_SELECTIESRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_SELECTIES") Is Nothing) Then
                Return New NAW_SELECTIESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_SELECTIES")),NAW_SELECTIESRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_BANKREKENINGENRows() As NAW_BANKREKENINGENRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_BANKREKENINGEN") Is Nothing) Then
                Return New NAW_BANKREKENINGENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_BANKREKENINGEN")),NAW_BANKREKENINGENRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_DOCUMENTENRows() As NAW_DOCUMENTENRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_DOCUMENTEN") Is Nothing) Then
                Return New NAW_DOCUMENTENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_DOCUMENTEN")),NAW_DOCUMENTENRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_VRIJERUBRIEKENRows() As NAW_VRIJERUBRIEKENRow()
            If (Me.Table.ChildRelations("RELATIE_NAW_VRIJERUBRIEKEN") Is Nothing) Then
                Return New NAW_VRIJERUBRIEKENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RELATIE_NAW_VRIJERUBRIEKEN")),NAW_VRIJERUBRIEKENRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_VESTIGINGADRESRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_VESTIGINGADRES As NAW_VESTIGINGADRESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VESTIGINGADRES = CType(Me.Table,NAW_VESTIGINGADRESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM1' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM2' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_STRAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_STRAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_STRAAT' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_STRAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_HUISNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_HUISNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_HUISNUMMER' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_HUISNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_POSTCODE' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_WOONPLAATS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_WOONPLAATSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_WOONPLAATS' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_WOONPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_LAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_LANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_LAND' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_LANDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
