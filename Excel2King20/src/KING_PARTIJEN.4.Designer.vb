Option Strict Off
Option Explicit On

Partial Public Class KING_PARTIJEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTIJDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTIJRow)
        
        Private columnPARTIJ_NUMMER As Global.System.Data.DataColumn
        
        Private columnPARTIJ_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnPARTIJ_LEVERANCIER As Global.System.Data.DataColumn
        
        Private columnPARTIJ_NUMMER_BIJ_LEVERANCIER As Global.System.Data.DataColumn
        
        Private columnPARTIJ_VALUTACODE_INKOOPPRIJS As Global.System.Data.DataColumn
        
        Private columnPARTIJ_INKOOPPRIJS As Global.System.Data.DataColumn
        
        Private columnPARTIJ_KOSTPRIJS As Global.System.Data.DataColumn
        
        Private columnPARTIJ_PRODUCTIEDATUM As Global.System.Data.DataColumn
        
        Private columnPARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST As Global.System.Data.DataColumn
        
        Private columnPARTIJ_BTWCODE_VERKOOP As Global.System.Data.DataColumn
        
        Private columnPARTIJ_VERKOOPPRIJS_INCLBTW As Global.System.Data.DataColumn
        
        Private columnPARTIJ_VERKOOPPRIJS_EXCLBTW As Global.System.Data.DataColumn
        
        Private columnPARTIJ_KORTINGSBEDRAG As Global.System.Data.DataColumn
        
        Private columnPARTIJ_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnPARTIJ_VERKOOP_TOEGESTAAN_VANAF As Global.System.Data.DataColumn
        
        Private columnPARTIJ_VERKOOP_TOEGESTAAN_TM As Global.System.Data.DataColumn
        
        Private columnPARTIJ_THT_DATUM As Global.System.Data.DataColumn
        
        Private columnPARTIJ_GEBLOKKEERD_VOOR_VERKOOP As Global.System.Data.DataColumn
        
        Private columnPARTIJ_OPMERKING As Global.System.Data.DataColumn
        
        Private columnPARTIJ_TEKSTWIJZIGEN_BIJ_ORDERINVOER As Global.System.Data.DataColumn
        
        Private columnPARTIJ_Id As Global.System.Data.DataColumn
        
        Private columnPARTIJEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPARTIJ_NUMMER = New Global.System.Data.DataColumn("PARTIJ_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_NUMMER)
            Me.columnPARTIJ_OMSCHRIJVING = New Global.System.Data.DataColumn("PARTIJ_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_OMSCHRIJVING)
            Me.columnPARTIJ_LEVERANCIER = New Global.System.Data.DataColumn("PARTIJ_LEVERANCIER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_LEVERANCIER)
            Me.columnPARTIJ_NUMMER_BIJ_LEVERANCIER = New Global.System.Data.DataColumn("PARTIJ_NUMMER_BIJ_LEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_NUMMER_BIJ_LEVERANCIER)
            Me.columnPARTIJ_VALUTACODE_INKOOPPRIJS = New Global.System.Data.DataColumn("PARTIJ_VALUTACODE_INKOOPPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_VALUTACODE_INKOOPPRIJS)
            Me.columnPARTIJ_INKOOPPRIJS = New Global.System.Data.DataColumn("PARTIJ_INKOOPPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_INKOOPPRIJS)
            Me.columnPARTIJ_KOSTPRIJS = New Global.System.Data.DataColumn("PARTIJ_KOSTPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_KOSTPRIJS)
            Me.columnPARTIJ_PRODUCTIEDATUM = New Global.System.Data.DataColumn("PARTIJ_PRODUCTIEDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_PRODUCTIEDATUM)
            Me.columnPARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST = New Global.System.Data.DataColumn("PARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_GEBLOKKEERD_VOOR_MAGAZIJNONTVANGST)
            Me.columnPARTIJ_BTWCODE_VERKOOP = New Global.System.Data.DataColumn("PARTIJ_BTWCODE_VERKOOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_BTWCODE_VERKOOP)
            Me.columnPARTIJ_VERKOOPPRIJS_INCLBTW = New Global.System.Data.DataColumn("PARTIJ_VERKOOPPRIJS_INCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_VERKOOPPRIJS_INCLBTW)
            Me.columnPARTIJ_VERKOOPPRIJS_EXCLBTW = New Global.System.Data.DataColumn("PARTIJ_VERKOOPPRIJS_EXCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_VERKOOPPRIJS_EXCLBTW)
            Me.columnPARTIJ_KORTINGSBEDRAG = New Global.System.Data.DataColumn("PARTIJ_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_KORTINGSBEDRAG)
            Me.columnPARTIJ_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("PARTIJ_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_KORTINGSPERCENTAGE)
            Me.columnPARTIJ_VERKOOP_TOEGESTAAN_VANAF = New Global.System.Data.DataColumn("PARTIJ_VERKOOP_TOEGESTAAN_VANAF", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_VERKOOP_TOEGESTAAN_VANAF)
            Me.columnPARTIJ_VERKOOP_TOEGESTAAN_TM = New Global.System.Data.DataColumn("PARTIJ_VERKOOP_TOEGESTAAN_TM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_VERKOOP_TOEGESTAAN_TM)
            Me.columnPARTIJ_THT_DATUM = New Global.System.Data.DataColumn("PARTIJ_THT_DATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_THT_DATUM)
            Me.columnPARTIJ_GEBLOKKEERD_VOOR_VERKOOP = New Global.System.Data.DataColumn("PARTIJ_GEBLOKKEERD_VOOR_VERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_GEBLOKKEERD_VOOR_VERKOOP)
            Me.columnPARTIJ_OPMERKING = New Global.System.Data.DataColumn("PARTIJ_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_OPMERKING)
            Me.columnPARTIJ_TEKSTWIJZIGEN_BIJ_ORDERINVOER = New Global.System.Data.DataColumn("PARTIJ_TEKSTWIJZIGEN_BIJ_ORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARTIJ_TEKSTWIJZIGEN_BIJ_ORDERINVOER)
            Me.columnPARTIJ_Id = New Global.System.Data.DataColumn("PARTIJ_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPARTIJ_Id)
            Me.columnPARTIJEN_Id = New Global.System.Data.DataColumn("PARTIJEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPARTIJEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPARTIJ_Id}, true))
            Me.columnPARTIJ_NUMMER.MaxLength = 20
            Me.columnPARTIJ_OMSCHRIJVING.MaxLength = 40
            Me.columnPARTIJ_NUMMER_BIJ_LEVERANCIER.MaxLength = 20
            Me.columnPARTIJ_VALUTACODE_INKOOPPRIJS.MaxLength = 3
            Me.columnPARTIJ_VERKOOPPRIJS_INCLBTW.AllowDBNull = false
            Me.columnPARTIJ_Id.AutoIncrement = true
            Me.columnPARTIJ_Id.AllowDBNull = false
            Me.columnPARTIJ_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPARTIJRow() As PARTIJRow
            Return CType(Me.NewRow,PARTIJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PARTIJRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PARTIJRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PARTIJRowChangedEvent) Is Nothing) Then
                RaiseEvent PARTIJRowChanged(Me, New PARTIJRowChangeEvent(CType(e.Row,PARTIJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PARTIJRowChangingEvent) Is Nothing) Then
                RaiseEvent PARTIJRowChanging(Me, New PARTIJRowChangeEvent(CType(e.Row,PARTIJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PARTIJRowDeletedEvent) Is Nothing) Then
                RaiseEvent PARTIJRowDeleted(Me, New PARTIJRowChangeEvent(CType(e.Row,PARTIJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PARTIJRowDeletingEvent) Is Nothing) Then
                RaiseEvent PARTIJRowDeleting(Me, New PARTIJRowChangeEvent(CType(e.Row,PARTIJRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePARTIJRow(ByVal row As PARTIJRow)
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
            attribute2.FixedValue = "PARTIJDataTable"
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
    Partial Public Class PARTIJ_FACTUURTEKSTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTIJ_FACTUURTEKSTENRow)
        
        Private columnPARTIJ_FACTUURTEKSTEN_Id As Global.System.Data.DataColumn
        
        Private columnPARTIJ_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PARTIJ_FACTUURTEKSTEN"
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
        Public ReadOnly Property PARTIJ_FACTUURTEKSTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTIJ_FACTUURTEKSTEN_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARTIJ_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARTIJ_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PARTIJ_FACTUURTEKSTENRow
            Get
                Return CType(Me.Rows(index),PARTIJ_FACTUURTEKSTENRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTENRowChanging As PARTIJ_FACTUURTEKSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTENRowChanged As PARTIJ_FACTUURTEKSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTENRowDeleting As PARTIJ_FACTUURTEKSTENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PARTIJ_FACTUURTEKSTENRowDeleted As PARTIJ_FACTUURTEKSTENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPARTIJ_FACTUURTEKSTENRow(ByVal row As PARTIJ_FACTUURTEKSTENRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPARTIJ_FACTUURTEKSTENRow(ByVal parentPARTIJRowByPARTIJ_PARTIJ_FACTUURTEKSTEN As PARTIJRow) As PARTIJ_FACTUURTEKSTENRow
            Dim rowPARTIJ_FACTUURTEKSTENRow As PARTIJ_FACTUURTEKSTENRow = CType(Me.NewRow,PARTIJ_FACTUURTEKSTENRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentPARTIJRowByPARTIJ_PARTIJ_FACTUURTEKSTEN) Is Nothing) Then
                columnValuesArray(1) = parentPARTIJRowByPARTIJ_PARTIJ_FACTUURTEKSTEN(20)
            End If
            rowPARTIJ_FACTUURTEKSTENRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPARTIJ_FACTUURTEKSTENRow)
            Return rowPARTIJ_FACTUURTEKSTENRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PARTIJ_FACTUURTEKSTENDataTable = CType(MyBase.Clone,PARTIJ_FACTUURTEKSTENDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PARTIJ_FACTUURTEKSTENDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPARTIJ_FACTUURTEKSTEN_Id = MyBase.Columns("PARTIJ_FACTUURTEKSTEN_Id")
            Me.columnPARTIJ_Id = MyBase.Columns("PARTIJ_Id")
        End Sub
        
    End Class
    
End Class
