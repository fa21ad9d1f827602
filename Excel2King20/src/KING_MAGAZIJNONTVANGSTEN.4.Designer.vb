Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MAGAZIJNONTVANGSTREGELDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELDETAILRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_MAGAZIJNONTVANGSTEN = New KING_MAGAZIJNONTVANGSTEN()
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
            attribute2.FixedValue = "MAGAZIJNONTVANGSTREGELDETAILDataTable"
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
    Public Class MAGAZIJNONTVANGSTENRow
        Inherits Global.System.Data.DataRow
        
        Private tableMAGAZIJNONTVANGSTEN As MAGAZIJNONTVANGSTENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTEN = CType(Me.Table,MAGAZIJNONTVANGSTENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MAGAZIJNONTVANGSTEN_Id() As Integer
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTEN.MAGAZIJNONTVANGSTEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function GetMAGAZIJNONTVANGSTRows() As MAGAZIJNONTVANGSTRow()
            If (Me.Table.ChildRelations("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST") Is Nothing) Then
                Return New MAGAZIJNONTVANGSTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST")),MAGAZIJNONTVANGSTRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MAGAZIJNONTVANGSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMAGAZIJNONTVANGST As MAGAZIJNONTVANGSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGST = CType(Me.Table,MAGAZIJNONTVANGSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MAGAZIJNONTVANGST_Id() As Integer
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGST_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MAGAZIJNONTVANGSTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGSTEN_Id' in table 'MAGAZIJNONTVANGST' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MAGAZIJNONTVANGSTENRow() As MAGAZIJNONTVANGSTENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST")),MAGAZIJNONTVANGSTENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsMAGAZIJNONTVANGSTEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetMAGAZIJNONTVANGSTEN_IdNull()
            Me(Me.tableMAGAZIJNONTVANGST.MAGAZIJNONTVANGSTEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function GetMAGAZIJNONTVANGSTKOPRows() As MAGAZIJNONTVANGSTKOPRow()
            If (Me.Table.ChildRelations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP") Is Nothing) Then
                Return New MAGAZIJNONTVANGSTKOPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP")),MAGAZIJNONTVANGSTKOPRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function GetMAGAZIJNONTVANGSTREGELSRows() As MAGAZIJNONTVANGSTREGELSRow()
            If (Me.Table.ChildRelations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS") Is Nothing) Then
                Return New MAGAZIJNONTVANGSTREGELSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS")),MAGAZIJNONTVANGSTREGELSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MAGAZIJNONTVANGSTKOPRow
        Inherits Global.System.Data.DataRow
        
        Private tableMAGAZIJNONTVANGSTKOP As MAGAZIJNONTVANGSTKOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTKOP = CType(Me.Table,MAGAZIJNONTVANGSTKOPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_ONTVANGSTNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_ONTVANGSTNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_ONTVANGSTNUMMER' in table 'MAGAZIJNONTVANGSTKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_ONTVANGSTNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_LEVERANCIERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_LEVERANCIERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_LEVERANCIERNUMMER' in table 'MAGAZIJNONTVANGSTKOP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_LEVERANCIERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_LEVERANCIEREANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_LEVERANCIEREANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_LEVERANCIEREANCODE' in table 'MAGAZIJNONTVANGSTKOP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_LEVERANCIEREANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_ONTVANGSTDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_ONTVANGSTDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_ONTVANGSTDATUM' in table 'MAGAZIJNONTVANGSTKOP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_ONTVANGSTDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_MAGAZIJNCODE() As Long
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_MAGAZIJNCODEColumn),Long)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_MAGAZIJNCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_VALUTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_VALUTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_VALUTA' in table 'MAGAZIJNONTVANGSTKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_VALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_BEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_BEDRAG' in table 'MAGAZIJNONTVANGSTKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_BETALINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BETALINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_BETALINGSCONDITIE' in table 'MAGAZIJNONTVANGSTKOP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BETALINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_AANGEMAAKTDOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTDOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_AANGEMAAKTDOOR' in table 'MAGAZIJNONTVANGSTKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTDOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_AANGEMAAKTOP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTOPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_AANGEMAAKTOP' in table 'MAGAZIJNONTVANGSTKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_AANGEMAAKTOP_TIJDSTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTOP_TIJDSTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_AANGEMAAKTOP_TIJDSTIP' in table 'MAGAZIJNONTVANGSTKOP' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_AANGEMAAKTOP_TIJDSTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_OMSCHRIJVING' in table 'MAGAZIJNONTVANGSTKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_PAKBONNUMMERLEVERANCIER() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_PAKBONNUMMERLEVERANCIERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_PAKBONNUMMERLEVERANCIER' in table 'MAGAZIJNONTVANGSTKOP'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_PAKBONNUMMERLEVERANCIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_OPMERKING' in table 'MAGAZIJNONTVANGSTKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_FACTUURBOEKINGMAKEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURBOEKINGMAKENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_FACTUURBOEKINGMAKEN' in table 'MAGAZIJNONTVANGSTKOP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURBOEKINGMAKENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_FACTUURNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_FACTUURNUMMER' in table 'MAGAZIJNONTVANGSTKOP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_FACTUURDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_FACTUURDATUM' in table 'MAGAZIJNONTVANGSTKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_FACTUURDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_VERVALDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_VERVALDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_VERVALDATUM' in table 'MAGAZIJNONTVANGSTKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_VERVALDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MOK_BETALINGSKENMERK() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BETALINGSKENMERKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOK_BETALINGSKENMERK' in table 'MAGAZIJNONTVANGSTKOP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MOK_BETALINGSKENMERKColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
