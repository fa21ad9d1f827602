Option Strict Off
Option Explicit On

Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_CONTACTPERSOONDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_CONTACTPERSOONRow)
        
        Private columnCP_NUMMER As Global.System.Data.DataColumn
        
        Private columnCP_ACHTERNAAM As Global.System.Data.DataColumn
        
        Private columnCP_VOORVOEGSEL As Global.System.Data.DataColumn
        
        Private columnCP_VOORLETTERS As Global.System.Data.DataColumn
        
        Private columnCP_VOORNAAM As Global.System.Data.DataColumn
        
        Private columnCP_TITEL As Global.System.Data.DataColumn
        
        Private columnCP_ACHTERVOEGSEL As Global.System.Data.DataColumn
        
        Private columnCP_VOLLEDIGENAAM As Global.System.Data.DataColumn
        
        Private columnCP_GESLACHT As Global.System.Data.DataColumn
        
        Private columnCP_TELEFOON As Global.System.Data.DataColumn
        
        Private columnCP_TELEFOON2 As Global.System.Data.DataColumn
        
        Private columnCP_TELEFAX As Global.System.Data.DataColumn
        
        Private columnCP_EMAIL As Global.System.Data.DataColumn
        
        Private columnCP_NAAMINADRES As Global.System.Data.DataColumn
        
        Private columnCP_NAAMINAANHEF As Global.System.Data.DataColumn
        
        Private columnCP_NAAMINBRIEF As Global.System.Data.DataColumn
        
        Private columnCP_OPMERKING As Global.System.Data.DataColumn
        
        Private columnNAW_CONTACTPERSOON_Id As Global.System.Data.DataColumn
        
        Private columnNAW_CONTACTPERSONEN_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_CONTACTPERSOONRowChanging As NAW_CONTACTPERSOONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_CONTACTPERSOONRowChanged As NAW_CONTACTPERSOONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_CONTACTPERSOONRowDeleting As NAW_CONTACTPERSOONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_CONTACTPERSOONRowDeleted As NAW_CONTACTPERSOONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_CONTACTPERSOONRow(ByVal row As NAW_CONTACTPERSOONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_CONTACTPERSOONRow( _
                    ByVal CP_NUMMER As Long,  _
                    ByVal CP_ACHTERNAAM As String,  _
                    ByVal CP_VOORVOEGSEL As String,  _
                    ByVal CP_VOORLETTERS As String,  _
                    ByVal CP_VOORNAAM As String,  _
                    ByVal CP_TITEL As String,  _
                    ByVal CP_ACHTERVOEGSEL As String,  _
                    ByVal CP_VOLLEDIGENAAM As String,  _
                    ByVal CP_GESLACHT As String,  _
                    ByVal CP_TELEFOON As String,  _
                    ByVal CP_TELEFOON2 As String,  _
                    ByVal CP_TELEFAX As String,  _
                    ByVal CP_EMAIL As String,  _
                    ByVal CP_NAAMINADRES As String,  _
                    ByVal CP_NAAMINAANHEF As String,  _
                    ByVal CP_NAAMINBRIEF As String,  _
                    ByVal CP_OPMERKING As String,  _
                    ByVal parentNAW_CONTACTPERSONENRowByNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON As NAW_CONTACTPERSONENRow) As NAW_CONTACTPERSOONRow
            Dim rowNAW_CONTACTPERSOONRow As NAW_CONTACTPERSOONRow = CType(Me.NewRow,NAW_CONTACTPERSOONRow)
            Dim columnValuesArray() As Object = New Object() {CP_NUMMER, CP_ACHTERNAAM, CP_VOORVOEGSEL, CP_VOORLETTERS, CP_VOORNAAM, CP_TITEL, CP_ACHTERVOEGSEL, CP_VOLLEDIGENAAM, CP_GESLACHT, CP_TELEFOON, CP_TELEFOON2, CP_TELEFAX, CP_EMAIL, CP_NAAMINADRES, CP_NAAMINAANHEF, CP_NAAMINBRIEF, CP_OPMERKING, Nothing, Nothing}
            If (Not (parentNAW_CONTACTPERSONENRowByNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON) Is Nothing) Then
                columnValuesArray(18) = parentNAW_CONTACTPERSONENRowByNAW_CONTACTPERSONEN_NAW_CONTACTPERSOON(0)
            End If
            rowNAW_CONTACTPERSOONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_CONTACTPERSOONRow)
            Return rowNAW_CONTACTPERSOONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_CONTACTPERSOONDataTable = CType(MyBase.Clone,NAW_CONTACTPERSOONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAW_CONTACTPERSOONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCP_NUMMER = MyBase.Columns("CP_NUMMER")
            Me.columnCP_ACHTERNAAM = MyBase.Columns("CP_ACHTERNAAM")
            Me.columnCP_VOORVOEGSEL = MyBase.Columns("CP_VOORVOEGSEL")
            Me.columnCP_VOORLETTERS = MyBase.Columns("CP_VOORLETTERS")
            Me.columnCP_VOORNAAM = MyBase.Columns("CP_VOORNAAM")
            Me.columnCP_TITEL = MyBase.Columns("CP_TITEL")
            Me.columnCP_ACHTERVOEGSEL = MyBase.Columns("CP_ACHTERVOEGSEL")
            Me.columnCP_VOLLEDIGENAAM = MyBase.Columns("CP_VOLLEDIGENAAM")
            Me.columnCP_GESLACHT = MyBase.Columns("CP_GESLACHT")
            Me.columnCP_TELEFOON = MyBase.Columns("CP_TELEFOON")
            Me.columnCP_TELEFOON2 = MyBase.Columns("CP_TELEFOON2")
            Me.columnCP_TELEFAX = MyBase.Columns("CP_TELEFAX")
            Me.columnCP_EMAIL = MyBase.Columns("CP_EMAIL")
            Me.columnCP_NAAMINADRES = MyBase.Columns("CP_NAAMINADRES")
            Me.columnCP_NAAMINAANHEF = MyBase.Columns("CP_NAAMINAANHEF")
            Me.columnCP_NAAMINBRIEF = MyBase.Columns("CP_NAAMINBRIEF")
            Me.columnCP_OPMERKING = MyBase.Columns("CP_OPMERKING")
            Me.columnNAW_CONTACTPERSOON_Id = MyBase.Columns("NAW_CONTACTPERSOON_Id")
            Me.columnNAW_CONTACTPERSONEN_Id = MyBase.Columns("NAW_CONTACTPERSONEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCP_NUMMER = New Global.System.Data.DataColumn("CP_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_NUMMER)
            Me.columnCP_ACHTERNAAM = New Global.System.Data.DataColumn("CP_ACHTERNAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_ACHTERNAAM)
            Me.columnCP_VOORVOEGSEL = New Global.System.Data.DataColumn("CP_VOORVOEGSEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VOORVOEGSEL)
            Me.columnCP_VOORLETTERS = New Global.System.Data.DataColumn("CP_VOORLETTERS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VOORLETTERS)
            Me.columnCP_VOORNAAM = New Global.System.Data.DataColumn("CP_VOORNAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VOORNAAM)
            Me.columnCP_TITEL = New Global.System.Data.DataColumn("CP_TITEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_TITEL)
            Me.columnCP_ACHTERVOEGSEL = New Global.System.Data.DataColumn("CP_ACHTERVOEGSEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_ACHTERVOEGSEL)
            Me.columnCP_VOLLEDIGENAAM = New Global.System.Data.DataColumn("CP_VOLLEDIGENAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VOLLEDIGENAAM)
            Me.columnCP_GESLACHT = New Global.System.Data.DataColumn("CP_GESLACHT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_GESLACHT)
            Me.columnCP_TELEFOON = New Global.System.Data.DataColumn("CP_TELEFOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_TELEFOON)
            Me.columnCP_TELEFOON2 = New Global.System.Data.DataColumn("CP_TELEFOON2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_TELEFOON2)
            Me.columnCP_TELEFAX = New Global.System.Data.DataColumn("CP_TELEFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_TELEFAX)
            Me.columnCP_EMAIL = New Global.System.Data.DataColumn("CP_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_EMAIL)
            Me.columnCP_NAAMINADRES = New Global.System.Data.DataColumn("CP_NAAMINADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_NAAMINADRES)
            Me.columnCP_NAAMINAANHEF = New Global.System.Data.DataColumn("CP_NAAMINAANHEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_NAAMINAANHEF)
            Me.columnCP_NAAMINBRIEF = New Global.System.Data.DataColumn("CP_NAAMINBRIEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_NAAMINBRIEF)
            Me.columnCP_OPMERKING = New Global.System.Data.DataColumn("CP_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_OPMERKING)
            Me.columnNAW_CONTACTPERSOON_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSOON_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSOON_Id)
            Me.columnNAW_CONTACTPERSONEN_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSONEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSONEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_CONTACTPERSOON_Id}, true))
            Me.columnCP_NUMMER.AllowDBNull = false
            Me.columnCP_ACHTERNAAM.MaxLength = 40
            Me.columnCP_VOORVOEGSEL.MaxLength = 40
            Me.columnCP_VOORLETTERS.MaxLength = 15
            Me.columnCP_VOORNAAM.MaxLength = 40
            Me.columnCP_TITEL.MaxLength = 15
            Me.columnCP_ACHTERVOEGSEL.MaxLength = 15
            Me.columnCP_VOLLEDIGENAAM.MaxLength = 40
            Me.columnCP_TELEFOON.MaxLength = 25
            Me.columnCP_TELEFOON2.MaxLength = 25
            Me.columnCP_TELEFAX.MaxLength = 25
            Me.columnCP_EMAIL.MaxLength = 80
            Me.columnCP_NAAMINADRES.MaxLength = 60
            Me.columnCP_NAAMINAANHEF.MaxLength = 60
            Me.columnCP_NAAMINBRIEF.MaxLength = 60
            Me.columnNAW_CONTACTPERSOON_Id.AutoIncrement = true
            Me.columnNAW_CONTACTPERSOON_Id.AllowDBNull = false
            Me.columnNAW_CONTACTPERSOON_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_CONTACTPERSOONRow() As NAW_CONTACTPERSOONRow
            Return CType(Me.NewRow,NAW_CONTACTPERSOONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_CONTACTPERSOONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_CONTACTPERSOONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAW_CONTACTPERSOONRowChangedEvent) Is Nothing) Then
                RaiseEvent NAW_CONTACTPERSOONRowChanged(Me, New NAW_CONTACTPERSOONRowChangeEvent(CType(e.Row,NAW_CONTACTPERSOONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAW_CONTACTPERSOONRowChangingEvent) Is Nothing) Then
                RaiseEvent NAW_CONTACTPERSOONRowChanging(Me, New NAW_CONTACTPERSOONRowChangeEvent(CType(e.Row,NAW_CONTACTPERSOONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAW_CONTACTPERSOONRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAW_CONTACTPERSOONRowDeleted(Me, New NAW_CONTACTPERSOONRowChangeEvent(CType(e.Row,NAW_CONTACTPERSOONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAW_CONTACTPERSOONRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAW_CONTACTPERSOONRowDeleting(Me, New NAW_CONTACTPERSOONRowChangeEvent(CType(e.Row,NAW_CONTACTPERSOONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_CONTACTPERSOONRow(ByVal row As NAW_CONTACTPERSOONRow)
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
            attribute2.FixedValue = "NAW_CONTACTPERSOONDataTable"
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
    Partial Public Class CP_FUNCTIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_FUNCTIESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CP_FUNCTIES"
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
        Public ReadOnly Property CP_FUNCTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_FUNCTIES_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CP_FUNCTIESRow
            Get
                Return CType(Me.Rows(index),CP_FUNCTIESRow)
            End Get
        End Property
        
    End Class
    
End Class
