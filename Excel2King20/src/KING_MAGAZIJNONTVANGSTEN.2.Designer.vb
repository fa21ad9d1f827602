Option Strict Off
Option Explicit On

Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MAGAZIJNONTVANGSTKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTKOPRow)
        
        Private columnMOK_ONTVANGSTNUMMER As Global.System.Data.DataColumn
        
        Private columnMOK_LEVERANCIERNUMMER As Global.System.Data.DataColumn
        
        Private columnMOK_LEVERANCIEREANCODE As Global.System.Data.DataColumn
        
        Private columnMOK_ONTVANGSTDATUM As Global.System.Data.DataColumn
        
        Private columnMOK_MAGAZIJNCODE As Global.System.Data.DataColumn
        
        Private columnMOK_VALUTA As Global.System.Data.DataColumn
        
        Private columnMOK_BEDRAG As Global.System.Data.DataColumn
        
        Private columnMOK_BETALINGSCONDITIE As Global.System.Data.DataColumn
        
        Private columnMOK_AANGEMAAKTDOOR As Global.System.Data.DataColumn
        
        Private columnMOK_AANGEMAAKTOP As Global.System.Data.DataColumn
        
        Private columnMOK_AANGEMAAKTOP_TIJDSTIP As Global.System.Data.DataColumn
        
        Private columnMOK_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnMOK_PAKBONNUMMERLEVERANCIER As Global.System.Data.DataColumn
        
        Private columnMOK_OPMERKING As Global.System.Data.DataColumn
        
        Private columnMOK_FACTUURBOEKINGMAKEN As Global.System.Data.DataColumn
        
        Private columnMOK_FACTUURNUMMER As Global.System.Data.DataColumn
        
        Private columnMOK_FACTUURDATUM As Global.System.Data.DataColumn
        
        Private columnMOK_VERVALDATUM As Global.System.Data.DataColumn
        
        Private columnMOK_BETALINGSKENMERK As Global.System.Data.DataColumn
        
        Private columnMAGAZIJNONTVANGST_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMAGAZIJNONTVANGSTKOPRow(ByVal MOK_ONTVANGSTNUMMER As Long, ByVal MOK_LEVERANCIERNUMMER As Long, ByVal MOK_LEVERANCIEREANCODE As String, ByVal MOK_ONTVANGSTDATUM As Date, ByVal MOK_MAGAZIJNCODE As Long, ByVal MOK_VALUTA As String, ByVal MOK_BEDRAG As Decimal, ByVal MOK_BETALINGSCONDITIE As Long, ByVal MOK_AANGEMAAKTDOOR As String, ByVal MOK_AANGEMAAKTOP As Date, ByVal MOK_AANGEMAAKTOP_TIJDSTIP As String, ByVal MOK_OMSCHRIJVING As String, ByVal MOK_PAKBONNUMMERLEVERANCIER As String, ByVal MOK_OPMERKING As String, ByVal MOK_FACTUURBOEKINGMAKEN As String, ByVal MOK_FACTUURNUMMER As String, ByVal MOK_FACTUURDATUM As Date, ByVal MOK_VERVALDATUM As Date, ByVal MOK_BETALINGSKENMERK As String, ByVal parentMAGAZIJNONTVANGSTRowByMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP As MAGAZIJNONTVANGSTRow) As MAGAZIJNONTVANGSTKOPRow
            Dim rowMAGAZIJNONTVANGSTKOPRow As MAGAZIJNONTVANGSTKOPRow = CType(Me.NewRow,MAGAZIJNONTVANGSTKOPRow)
            Dim columnValuesArray() As Object = New Object() {MOK_ONTVANGSTNUMMER, MOK_LEVERANCIERNUMMER, MOK_LEVERANCIEREANCODE, MOK_ONTVANGSTDATUM, MOK_MAGAZIJNCODE, MOK_VALUTA, MOK_BEDRAG, MOK_BETALINGSCONDITIE, MOK_AANGEMAAKTDOOR, MOK_AANGEMAAKTOP, MOK_AANGEMAAKTOP_TIJDSTIP, MOK_OMSCHRIJVING, MOK_PAKBONNUMMERLEVERANCIER, MOK_OPMERKING, MOK_FACTUURBOEKINGMAKEN, MOK_FACTUURNUMMER, MOK_FACTUURDATUM, MOK_VERVALDATUM, MOK_BETALINGSKENMERK, Nothing}
            If (Not (parentMAGAZIJNONTVANGSTRowByMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP) Is Nothing) Then
                columnValuesArray(19) = parentMAGAZIJNONTVANGSTRowByMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP(0)
            End If
            rowMAGAZIJNONTVANGSTKOPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMAGAZIJNONTVANGSTKOPRow)
            Return rowMAGAZIJNONTVANGSTKOPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MAGAZIJNONTVANGSTKOPDataTable = CType(MyBase.Clone,MAGAZIJNONTVANGSTKOPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MAGAZIJNONTVANGSTKOPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMOK_ONTVANGSTNUMMER = MyBase.Columns("MOK_ONTVANGSTNUMMER")
            Me.columnMOK_LEVERANCIERNUMMER = MyBase.Columns("MOK_LEVERANCIERNUMMER")
            Me.columnMOK_LEVERANCIEREANCODE = MyBase.Columns("MOK_LEVERANCIEREANCODE")
            Me.columnMOK_ONTVANGSTDATUM = MyBase.Columns("MOK_ONTVANGSTDATUM")
            Me.columnMOK_MAGAZIJNCODE = MyBase.Columns("MOK_MAGAZIJNCODE")
            Me.columnMOK_VALUTA = MyBase.Columns("MOK_VALUTA")
            Me.columnMOK_BEDRAG = MyBase.Columns("MOK_BEDRAG")
            Me.columnMOK_BETALINGSCONDITIE = MyBase.Columns("MOK_BETALINGSCONDITIE")
            Me.columnMOK_AANGEMAAKTDOOR = MyBase.Columns("MOK_AANGEMAAKTDOOR")
            Me.columnMOK_AANGEMAAKTOP = MyBase.Columns("MOK_AANGEMAAKTOP")
            Me.columnMOK_AANGEMAAKTOP_TIJDSTIP = MyBase.Columns("MOK_AANGEMAAKTOP_TIJDSTIP")
            Me.columnMOK_OMSCHRIJVING = MyBase.Columns("MOK_OMSCHRIJVING")
            Me.columnMOK_PAKBONNUMMERLEVERANCIER = MyBase.Columns("MOK_PAKBONNUMMERLEVERANCIER")
            Me.columnMOK_OPMERKING = MyBase.Columns("MOK_OPMERKING")
            Me.columnMOK_FACTUURBOEKINGMAKEN = MyBase.Columns("MOK_FACTUURBOEKINGMAKEN")
            Me.columnMOK_FACTUURNUMMER = MyBase.Columns("MOK_FACTUURNUMMER")
            Me.columnMOK_FACTUURDATUM = MyBase.Columns("MOK_FACTUURDATUM")
            Me.columnMOK_VERVALDATUM = MyBase.Columns("MOK_VERVALDATUM")
            Me.columnMOK_BETALINGSKENMERK = MyBase.Columns("MOK_BETALINGSKENMERK")
            Me.columnMAGAZIJNONTVANGST_Id = MyBase.Columns("MAGAZIJNONTVANGST_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMOK_ONTVANGSTNUMMER = New Global.System.Data.DataColumn("MOK_ONTVANGSTNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_ONTVANGSTNUMMER)
            Me.columnMOK_LEVERANCIERNUMMER = New Global.System.Data.DataColumn("MOK_LEVERANCIERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_LEVERANCIERNUMMER)
            Me.columnMOK_LEVERANCIEREANCODE = New Global.System.Data.DataColumn("MOK_LEVERANCIEREANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_LEVERANCIEREANCODE)
            Me.columnMOK_ONTVANGSTDATUM = New Global.System.Data.DataColumn("MOK_ONTVANGSTDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_ONTVANGSTDATUM)
            Me.columnMOK_MAGAZIJNCODE = New Global.System.Data.DataColumn("MOK_MAGAZIJNCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_MAGAZIJNCODE)
            Me.columnMOK_VALUTA = New Global.System.Data.DataColumn("MOK_VALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_VALUTA)
            Me.columnMOK_BEDRAG = New Global.System.Data.DataColumn("MOK_BEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_BEDRAG)
            Me.columnMOK_BETALINGSCONDITIE = New Global.System.Data.DataColumn("MOK_BETALINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_BETALINGSCONDITIE)
            Me.columnMOK_AANGEMAAKTDOOR = New Global.System.Data.DataColumn("MOK_AANGEMAAKTDOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_AANGEMAAKTDOOR)
            Me.columnMOK_AANGEMAAKTOP = New Global.System.Data.DataColumn("MOK_AANGEMAAKTOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_AANGEMAAKTOP)
            Me.columnMOK_AANGEMAAKTOP_TIJDSTIP = New Global.System.Data.DataColumn("MOK_AANGEMAAKTOP_TIJDSTIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_AANGEMAAKTOP_TIJDSTIP)
            Me.columnMOK_OMSCHRIJVING = New Global.System.Data.DataColumn("MOK_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_OMSCHRIJVING)
            Me.columnMOK_PAKBONNUMMERLEVERANCIER = New Global.System.Data.DataColumn("MOK_PAKBONNUMMERLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_PAKBONNUMMERLEVERANCIER)
            Me.columnMOK_OPMERKING = New Global.System.Data.DataColumn("MOK_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_OPMERKING)
            Me.columnMOK_FACTUURBOEKINGMAKEN = New Global.System.Data.DataColumn("MOK_FACTUURBOEKINGMAKEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_FACTUURBOEKINGMAKEN)
            Me.columnMOK_FACTUURNUMMER = New Global.System.Data.DataColumn("MOK_FACTUURNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_FACTUURNUMMER)
            Me.columnMOK_FACTUURDATUM = New Global.System.Data.DataColumn("MOK_FACTUURDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_FACTUURDATUM)
            Me.columnMOK_VERVALDATUM = New Global.System.Data.DataColumn("MOK_VERVALDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_VERVALDATUM)
            Me.columnMOK_BETALINGSKENMERK = New Global.System.Data.DataColumn("MOK_BETALINGSKENMERK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOK_BETALINGSKENMERK)
            Me.columnMAGAZIJNONTVANGST_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGST_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGST_Id)
            Me.columnMOK_LEVERANCIEREANCODE.MaxLength = 14
            Me.columnMOK_MAGAZIJNCODE.AllowDBNull = false
            Me.columnMOK_VALUTA.MaxLength = 3
            Me.columnMOK_AANGEMAAKTDOOR.MaxLength = 40
            Me.columnMOK_OMSCHRIJVING.MaxLength = 40
            Me.columnMOK_PAKBONNUMMERLEVERANCIER.MaxLength = 20
            Me.columnMOK_FACTUURNUMMER.MaxLength = 10
            Me.columnMOK_BETALINGSKENMERK.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMAGAZIJNONTVANGSTKOPRow() As MAGAZIJNONTVANGSTKOPRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTKOPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MAGAZIJNONTVANGSTKOPRowChangedEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTKOPRowChanged(Me, New MAGAZIJNONTVANGSTKOPRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MAGAZIJNONTVANGSTKOPRowChangingEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTKOPRowChanging(Me, New MAGAZIJNONTVANGSTKOPRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MAGAZIJNONTVANGSTKOPRowDeletedEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTKOPRowDeleted(Me, New MAGAZIJNONTVANGSTKOPRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MAGAZIJNONTVANGSTKOPRowDeletingEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTKOPRowDeleting(Me, New MAGAZIJNONTVANGSTKOPRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMAGAZIJNONTVANGSTKOPRow(ByVal row As MAGAZIJNONTVANGSTKOPRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "MAGAZIJNONTVANGSTKOPDataTable"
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
    Partial Public Class MAGAZIJNONTVANGSTREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELSRow)
        
        Private columnMAGAZIJNONTVANGSTREGELS_Id As Global.System.Data.DataColumn
        
        Private columnMAGAZIJNONTVANGST_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTREGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MAGAZIJNONTVANGSTREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGELS_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MAGAZIJNONTVANGST_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGST_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MAGAZIJNONTVANGSTREGELSRow
            Get
                Return CType(Me.Rows(index),MAGAZIJNONTVANGSTREGELSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELSRowChanging As MAGAZIJNONTVANGSTREGELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELSRowChanged As MAGAZIJNONTVANGSTREGELSRowChangeEventHandler
        
    End Class
    
End Class
