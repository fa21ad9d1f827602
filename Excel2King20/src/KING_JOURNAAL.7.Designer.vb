Option Strict Off
Option Explicit On

Partial Public Class KING_JOURNAAL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HULPREKENINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of HULPREKENINGRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_JOURNAAL = New KING_JOURNAAL()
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
            attribute2.FixedValue = "HULPREKENINGDataTable"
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
    Public Class BOEKINGSGANGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableBOEKINGSGANGEN As BOEKINGSGANGENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBOEKINGSGANGEN = CType(Me.Table,BOEKINGSGANGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableBOEKINGSGANGEN.BOEKINGSGANGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableBOEKINGSGANGEN.BOEKINGSGANGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetBOEKINGSGANGRows() As BOEKINGSGANGRow()
            If (Me.Table.ChildRelations("BOEKINGSGANGEN_BOEKINGSGANG") Is Nothing) Then
                Return New BOEKINGSGANGRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BOEKINGSGANGEN_BOEKINGSGANG")),BOEKINGSGANGRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BOEKINGSGANGRow
        Inherits Global.System.Data.DataRow
        
        Private tableBOEKINGSGANG As BOEKINGSGANGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBOEKINGSGANG = CType(Me.Table,BOEKINGSGANGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BG_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tableBOEKINGSGANG.BG_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BG_OMSCHRIJVING' in table 'BOEKINGSGANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBOEKINGSGANG.BG_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BG_DEFINITIEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableBOEKINGSGANG.BG_DEFINITIEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BG_DEFINITIEF' in table 'BOEKINGSGANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBOEKINGSGANG.BG_DEFINITIEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANG_Id() As Integer
            Get
                Return CType(Me(Me.tableBOEKINGSGANG.BOEKINGSGANG_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableBOEKINGSGANG.BOEKINGSGANG_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOEKINGSGANGEN_Id' in table 'BOEKINGSGANG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANGENRow() As BOEKINGSGANGENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BOEKINGSGANGEN_BOEKINGSGANG")),BOEKINGSGANGENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BOEKINGSGANGEN_BOEKINGSGANG"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBG_OMSCHRIJVINGNull() As Boolean
            Return Me.IsNull(Me.tableBOEKINGSGANG.BG_OMSCHRIJVINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBG_OMSCHRIJVINGNull()
            Me(Me.tableBOEKINGSGANG.BG_OMSCHRIJVINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBG_DEFINITIEFNull() As Boolean
            Return Me.IsNull(Me.tableBOEKINGSGANG.BG_DEFINITIEFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBG_DEFINITIEFNull()
            Me(Me.tableBOEKINGSGANG.BG_DEFINITIEFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBOEKINGSGANGEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBOEKINGSGANGEN_IdNull()
            Me(Me.tableBOEKINGSGANG.BOEKINGSGANGEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetJOURNAALPOSTENRows() As JOURNAALPOSTENRow()
            If (Me.Table.ChildRelations("BOEKINGSGANG_JOURNAALPOSTEN") Is Nothing) Then
                Return New JOURNAALPOSTENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BOEKINGSGANG_JOURNAALPOSTEN")),JOURNAALPOSTENRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class JOURNAALPOSTENRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOURNAALPOSTEN As JOURNAALPOSTENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOURNAALPOSTEN = CType(Me.Table,JOURNAALPOSTENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOSTEN_Id() As Integer
            Get
                Return CType(Me(Me.tableJOURNAALPOSTEN.JOURNAALPOSTEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableJOURNAALPOSTEN.JOURNAALPOSTEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANG_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOEKINGSGANG_Id' in table 'JOURNAALPOSTEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOEKINGSGANGRow() As BOEKINGSGANGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BOEKINGSGANG_JOURNAALPOSTEN")),BOEKINGSGANGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BOEKINGSGANG_JOURNAALPOSTEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBOEKINGSGANG_IdNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBOEKINGSGANG_IdNull()
            Me(Me.tableJOURNAALPOSTEN.BOEKINGSGANG_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetJOURNAALPOSTRows() As JOURNAALPOSTRow()
            If (Me.Table.ChildRelations("JOURNAALPOSTEN_JOURNAALPOST") Is Nothing) Then
                Return New JOURNAALPOSTRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("JOURNAALPOSTEN_JOURNAALPOST")),JOURNAALPOSTRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class JOURNAALPOSTRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOURNAALPOST As JOURNAALPOSTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOURNAALPOST = CType(Me.Table,JOURNAALPOSTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JP_DAGBOEKCODE() As String
            Get
                Return CType(Me(Me.tableJOURNAALPOST.JP_DAGBOEKCODEColumn),String)
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JP_DAGBOEKCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JP_BOEKDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALPOST.JP_BOEKDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JP_BOEKDATUM' in table 'JOURNAALPOST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JP_BOEKDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JP_STUKNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALPOST.JP_STUKNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JP_STUKNUMMER' in table 'JOURNAALPOST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JP_STUKNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JP_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALPOST.JP_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JP_OMSCHRIJVING' in table 'JOURNAALPOST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JP_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOST_Id() As Integer
            Get
                Return CType(Me(Me.tableJOURNAALPOST.JOURNAALPOST_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JOURNAALPOST_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOSTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOURNAALPOSTEN_Id' in table 'JOURNAALPOST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOSTENRow() As JOURNAALPOSTENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("JOURNAALPOSTEN_JOURNAALPOST")),JOURNAALPOSTENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("JOURNAALPOSTEN_JOURNAALPOST"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJP_BOEKDATUMNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALPOST.JP_BOEKDATUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJP_BOEKDATUMNull()
            Me(Me.tableJOURNAALPOST.JP_BOEKDATUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJP_STUKNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALPOST.JP_STUKNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJP_STUKNUMMERNull()
            Me(Me.tableJOURNAALPOST.JP_STUKNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJP_OMSCHRIJVINGNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALPOST.JP_OMSCHRIJVINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJP_OMSCHRIJVINGNull()
            Me(Me.tableJOURNAALPOST.JP_OMSCHRIJVINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOURNAALPOSTEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOURNAALPOSTEN_IdNull()
            Me(Me.tableJOURNAALPOST.JOURNAALPOSTEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetJOURNAALREGELSRows() As JOURNAALREGELSRow()
            If (Me.Table.ChildRelations("JOURNAALPOST_JOURNAALREGELS") Is Nothing) Then
                Return New JOURNAALREGELSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("JOURNAALPOST_JOURNAALREGELS")),JOURNAALREGELSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class JOURNAALREGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOURNAALREGELS As JOURNAALREGELSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOURNAALREGELS = CType(Me.Table,JOURNAALREGELSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableJOURNAALREGELS.JOURNAALREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableJOURNAALREGELS.JOURNAALREGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOST_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOURNAALPOST_Id' in table 'JOURNAALREGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOURNAALPOSTRow() As JOURNAALPOSTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("JOURNAALPOST_JOURNAALREGELS")),JOURNAALPOSTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("JOURNAALPOST_JOURNAALREGELS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOURNAALPOST_IdNull() As Boolean
            Return Me.IsNull(Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOURNAALPOST_IdNull()
            Me(Me.tableJOURNAALREGELS.JOURNAALPOST_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetJOURNAALREGELRows() As JOURNAALREGELRow()
            If (Me.Table.ChildRelations("JOURNAALREGELS_JOURNAALREGEL") Is Nothing) Then
                Return New JOURNAALREGELRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("JOURNAALREGELS_JOURNAALREGEL")),JOURNAALREGELRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOURNAALREGELRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOURNAALREGEL As JOURNAALREGELDataTable
        
    End Class
    
End Class
