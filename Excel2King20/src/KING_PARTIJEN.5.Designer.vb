Option Strict Off
Option Explicit On

Partial Public Class KING_PARTIJEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTIJ_FACTUURTEKSTDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTIJ_FACTUURTEKSTRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTRowDeleting As PARTIJ_FACTUURTEKSTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTRowDeleted As PARTIJ_FACTUURTEKSTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PARTIJ_FACTUURTEKSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent PARTIJ_FACTUURTEKSTRowDeleted(Me, New PARTIJ_FACTUURTEKSTRowChangeEvent(CType(e.Row,PARTIJ_FACTUURTEKSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PARTIJ_FACTUURTEKSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent PARTIJ_FACTUURTEKSTRowDeleting(Me, New PARTIJ_FACTUURTEKSTRowChangeEvent(CType(e.Row,PARTIJ_FACTUURTEKSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePARTIJ_FACTUURTEKSTRow(ByVal row As PARTIJ_FACTUURTEKSTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_PARTIJEN = New KING_PARTIJEN()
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
            attribute2.FixedValue = "PARTIJ_FACTUURTEKSTDataTable"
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
    Public Class ARTIKELENRow
        Inherits Global.System.Data.DataRow
        
        Private tableARTIKELEN As ARTIKELENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTIKELEN = CType(Me.Table,ARTIKELENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKELEN_Id() As Integer
            Get
                Return CType(Me(Me.tableARTIKELEN.ARTIKELEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableARTIKELEN.ARTIKELEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetARTIKELRows() As ARTIKELRow()
            If (Me.Table.ChildRelations("ARTIKELEN_ARTIKEL") Is Nothing) Then
                Return New ARTIKELRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ARTIKELEN_ARTIKEL")),ARTIKELRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ARTIKELRow
        Inherits Global.System.Data.DataRow
        
        Private tableARTIKEL As ARTIKELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTIKEL = CType(Me.Table,ARTIKELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ART_NUMMER() As String
            Get
                Return CType(Me(Me.tableARTIKEL.ART_NUMMERColumn),String)
            End Get
            Set
                Me(Me.tableARTIKEL.ART_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKEL_Id() As Integer
            Get
                Return CType(Me(Me.tableARTIKEL.ARTIKEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableARTIKEL.ARTIKEL_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKELEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ARTIKELEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKELEN_Id' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ARTIKELEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKELENRow() As ARTIKELENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ARTIKELEN_ARTIKEL")),ARTIKELENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ARTIKELEN_ARTIKEL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKELEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableARTIKEL.ARTIKELEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKELEN_IdNull()
            Me(Me.tableARTIKEL.ARTIKELEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPARTIJENRows() As PARTIJENRow()
            If (Me.Table.ChildRelations("ARTIKEL_PARTIJEN") Is Nothing) Then
                Return New PARTIJENRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ARTIKEL_PARTIJEN")),PARTIJENRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class PARTIJENRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARTIJEN As PARTIJENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePARTIJEN = CType(Me.Table,PARTIJENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJEN_Id() As Integer
            Get
                Return CType(Me(Me.tablePARTIJEN.PARTIJEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePARTIJEN.PARTIJEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'PARTIJEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARTIKELRow() As ARTIKELRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ARTIKEL_PARTIJEN")),ARTIKELRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ARTIKEL_PARTIJEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsARTIKEL_IdNull() As Boolean
            Return Me.IsNull(Me.tablePARTIJEN.ARTIKEL_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetARTIKEL_IdNull()
            Me(Me.tablePARTIJEN.ARTIKEL_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPARTIJRows() As PARTIJRow()
            If (Me.Table.ChildRelations("PARTIJEN_PARTIJ") Is Nothing) Then
                Return New PARTIJRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PARTIJEN_PARTIJ")),PARTIJRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PARTIJRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARTIJ As PARTIJDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePARTIJ = CType(Me.Table,PARTIJDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_NUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_NUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_NUMMER' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_OMSCHRIJVING' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_LEVERANCIER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_LEVERANCIERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_LEVERANCIER' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_LEVERANCIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_NUMMER_BIJ_LEVERANCIER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_NUMMER_BIJ_LEVERANCIERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_NUMMER_BIJ_LEVERANCIER' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_NUMMER_BIJ_LEVERANCIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_VALUTACODE_INKOOPPRIJS() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_VALUTACODE_INKOOPPRIJSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_VALUTACODE_INKOOPPRIJS' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_VALUTACODE_INKOOPPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_INKOOPPRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_INKOOPPRIJSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_INKOOPPRIJS' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_INKOOPPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_KOSTPRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_KOSTPRIJSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_KOSTPRIJS' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_KOSTPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_PRODUCTIEDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_PRODUCTIEDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_PRODUCTIEDATUM' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_PRODUCTIEDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_BTWCODE_VERKOOP() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_BTWCODE_VERKOOPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_BTWCODE_VERKOOP' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_BTWCODE_VERKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_VERKOOPPRIJS_INCLBTW() As Decimal
            Get
                Return CType(Me(Me.tablePARTIJ.PARTIJ_VERKOOPPRIJS_INCLBTWColumn),Decimal)
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_VERKOOPPRIJS_INCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_VERKOOPPRIJS_EXCLBTW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_VERKOOPPRIJS_EXCLBTWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_VERKOOPPRIJS_EXCLBTW' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_VERKOOPPRIJS_EXCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_KORTINGSBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_KORTINGSBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_KORTINGSBEDRAG' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_KORTINGSBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_KORTINGSPERCENTAGE' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_VERKOOP_TOEGESTAAN_VANAF() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_VERKOOP_TOEGESTAAN_VANAFColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_VERKOOP_TOEGESTAAN_VANAF' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_VERKOOP_TOEGESTAAN_VANAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARTIJ_VERKOOP_TOEGESTAAN_TM() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePARTIJ.PARTIJ_VERKOOP_TOEGESTAAN_TMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARTIJ_VERKOOP_TOEGESTAAN_TM' in table 'PARTIJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTIJ.PARTIJ_VERKOOP_TOEGESTAAN_TMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
