Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CREDITEURDataTable
        Inherits Global.System.Data.TypedTableBase(Of CREDITEURRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNAW_NUMMER = MyBase.Columns("NAW_NUMMER")
            Me.columnNAW_ZOEKCODE = MyBase.Columns("NAW_ZOEKCODE")
            Me.columnNAW_BETALINGSCONDITIE = MyBase.Columns("NAW_BETALINGSCONDITIE")
            Me.columnNAW_LEVERINGSCONDITIE = MyBase.Columns("NAW_LEVERINGSCONDITIE")
            Me.columnNAW_VALUTACODE = MyBase.Columns("NAW_VALUTACODE")
            Me.columnNAW_BTWCODE = MyBase.Columns("NAW_BTWCODE")
            Me.columnNAW_TAALCODE = MyBase.Columns("NAW_TAALCODE")
            Me.columnNAW_KREDIETLIMIET = MyBase.Columns("NAW_KREDIETLIMIET")
            Me.columnNAW_TEGENREKENING = MyBase.Columns("NAW_TEGENREKENING")
            Me.columnNAW_BTWNUMMER = MyBase.Columns("NAW_BTWNUMMER")
            Me.columnNAW_ONSDEBITEURNUMMER = MyBase.Columns("NAW_ONSDEBITEURNUMMER")
            Me.columnNAW_KVKNUMMER = MyBase.Columns("NAW_KVKNUMMER")
            Me.columnNAW_OPMERKING = MyBase.Columns("NAW_OPMERKING")
            Me.columnNAW_WEBSITE = MyBase.Columns("NAW_WEBSITE")
            Me.columnNAW_INKOOPGEGEVENSBIJHOUDEN = MyBase.Columns("NAW_INKOOPGEGEVENSBIJHOUDEN")
            Me.columnNAW_BLOKKERENVOORBESTELLEN = MyBase.Columns("NAW_BLOKKERENVOORBESTELLEN")
            Me.columnNAW_BESTELADRESSOORT = MyBase.Columns("NAW_BESTELADRESSOORT")
            Me.columnNAW_BESTELADRESNUMMER = MyBase.Columns("NAW_BESTELADRESNUMMER")
            Me.columnNAW_INKOPERNUMMER = MyBase.Columns("NAW_INKOPERNUMMER")
            Me.columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE = MyBase.Columns("NAW_MINIMUMBESTELBEDRAG_VALUTACODE")
            Me.columnNAW_MINIMUMBESTELBEDRAG = MyBase.Columns("NAW_MINIMUMBESTELBEDRAG")
            Me.columnNAW_BESTELKOSTEN_VALUTACODE = MyBase.Columns("NAW_BESTELKOSTEN_VALUTACODE")
            Me.columnNAW_BESTELKOSTEN_BEDRAG = MyBase.Columns("NAW_BESTELKOSTEN_BEDRAG")
            Me.columnNAW_BESTELKOSTEN_VANAFBEDRAG = MyBase.Columns("NAW_BESTELKOSTEN_VANAFBEDRAG")
            Me.columnNAW_BESTELKOSTEN_TMBEDRAG = MyBase.Columns("NAW_BESTELKOSTEN_TMBEDRAG")
            Me.columnNAW_INKOOP_LEVERTIJDINDAGEN = MyBase.Columns("NAW_INKOOP_LEVERTIJDINDAGEN")
            Me.columnNAW_INKOOP_KWALITEIT = MyBase.Columns("NAW_INKOOP_KWALITEIT")
            Me.columnNAW_INKOOPPRIJSPER = MyBase.Columns("NAW_INKOOPPRIJSPER")
            Me.columnNAW_INKOOP_KORTINGSPERCENTAGE = MyBase.Columns("NAW_INKOOP_KORTINGSPERCENTAGE")
            Me.columnNAW_INKOOP_BEREKENINGKOSTPRIJS = MyBase.Columns("NAW_INKOOP_BEREKENINGKOSTPRIJS")
            Me.columnNAW_INKOOP_KOSTPRIJSFACTOR = MyBase.Columns("NAW_INKOOP_KOSTPRIJSFACTOR")
            Me.columnNAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN = MyBase.Columns("NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN")
            Me.columnNAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING = MyBase.Columns("NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING")
            Me.columnCREDITEUR_Id = MyBase.Columns("CREDITEUR_Id")
            Me.columnCREDITEUREN_Id = MyBase.Columns("CREDITEUREN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNAW_NUMMER = New Global.System.Data.DataColumn("NAW_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_NUMMER)
            Me.columnNAW_ZOEKCODE = New Global.System.Data.DataColumn("NAW_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_ZOEKCODE)
            Me.columnNAW_BETALINGSCONDITIE = New Global.System.Data.DataColumn("NAW_BETALINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BETALINGSCONDITIE)
            Me.columnNAW_LEVERINGSCONDITIE = New Global.System.Data.DataColumn("NAW_LEVERINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_LEVERINGSCONDITIE)
            Me.columnNAW_VALUTACODE = New Global.System.Data.DataColumn("NAW_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VALUTACODE)
            Me.columnNAW_BTWCODE = New Global.System.Data.DataColumn("NAW_BTWCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BTWCODE)
            Me.columnNAW_TAALCODE = New Global.System.Data.DataColumn("NAW_TAALCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_TAALCODE)
            Me.columnNAW_KREDIETLIMIET = New Global.System.Data.DataColumn("NAW_KREDIETLIMIET", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_KREDIETLIMIET)
            Me.columnNAW_TEGENREKENING = New Global.System.Data.DataColumn("NAW_TEGENREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_TEGENREKENING)
            Me.columnNAW_BTWNUMMER = New Global.System.Data.DataColumn("NAW_BTWNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BTWNUMMER)
            Me.columnNAW_ONSDEBITEURNUMMER = New Global.System.Data.DataColumn("NAW_ONSDEBITEURNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_ONSDEBITEURNUMMER)
            Me.columnNAW_KVKNUMMER = New Global.System.Data.DataColumn("NAW_KVKNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_KVKNUMMER)
            Me.columnNAW_OPMERKING = New Global.System.Data.DataColumn("NAW_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_OPMERKING)
            Me.columnNAW_WEBSITE = New Global.System.Data.DataColumn("NAW_WEBSITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_WEBSITE)
            Me.columnNAW_INKOOPGEGEVENSBIJHOUDEN = New Global.System.Data.DataColumn("NAW_INKOOPGEGEVENSBIJHOUDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOPGEGEVENSBIJHOUDEN)
            Me.columnNAW_BLOKKERENVOORBESTELLEN = New Global.System.Data.DataColumn("NAW_BLOKKERENVOORBESTELLEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BLOKKERENVOORBESTELLEN)
            Me.columnNAW_BESTELADRESSOORT = New Global.System.Data.DataColumn("NAW_BESTELADRESSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELADRESSOORT)
            Me.columnNAW_BESTELADRESNUMMER = New Global.System.Data.DataColumn("NAW_BESTELADRESNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELADRESNUMMER)
            Me.columnNAW_INKOPERNUMMER = New Global.System.Data.DataColumn("NAW_INKOPERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOPERNUMMER)
            Me.columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE = New Global.System.Data.DataColumn("NAW_MINIMUMBESTELBEDRAG_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE)
            Me.columnNAW_MINIMUMBESTELBEDRAG = New Global.System.Data.DataColumn("NAW_MINIMUMBESTELBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_MINIMUMBESTELBEDRAG)
            Me.columnNAW_BESTELKOSTEN_VALUTACODE = New Global.System.Data.DataColumn("NAW_BESTELKOSTEN_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELKOSTEN_VALUTACODE)
            Me.columnNAW_BESTELKOSTEN_BEDRAG = New Global.System.Data.DataColumn("NAW_BESTELKOSTEN_BEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELKOSTEN_BEDRAG)
            Me.columnNAW_BESTELKOSTEN_VANAFBEDRAG = New Global.System.Data.DataColumn("NAW_BESTELKOSTEN_VANAFBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELKOSTEN_VANAFBEDRAG)
            Me.columnNAW_BESTELKOSTEN_TMBEDRAG = New Global.System.Data.DataColumn("NAW_BESTELKOSTEN_TMBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BESTELKOSTEN_TMBEDRAG)
            Me.columnNAW_INKOOP_LEVERTIJDINDAGEN = New Global.System.Data.DataColumn("NAW_INKOOP_LEVERTIJDINDAGEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_LEVERTIJDINDAGEN)
            Me.columnNAW_INKOOP_KWALITEIT = New Global.System.Data.DataColumn("NAW_INKOOP_KWALITEIT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_KWALITEIT)
            Me.columnNAW_INKOOPPRIJSPER = New Global.System.Data.DataColumn("NAW_INKOOPPRIJSPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOPPRIJSPER)
            Me.columnNAW_INKOOP_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("NAW_INKOOP_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_KORTINGSPERCENTAGE)
            Me.columnNAW_INKOOP_BEREKENINGKOSTPRIJS = New Global.System.Data.DataColumn("NAW_INKOOP_BEREKENINGKOSTPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_BEREKENINGKOSTPRIJS)
            Me.columnNAW_INKOOP_KOSTPRIJSFACTOR = New Global.System.Data.DataColumn("NAW_INKOOP_KOSTPRIJSFACTOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_KOSTPRIJSFACTOR)
            Me.columnNAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN = New Global.System.Data.DataColumn("NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN)
            Me.columnNAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING = New Global.System.Data.DataColumn("NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING)
            Me.columnCREDITEUR_Id = New Global.System.Data.DataColumn("CREDITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUR_Id)
            Me.columnCREDITEUREN_Id = New Global.System.Data.DataColumn("CREDITEUREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCREDITEUREN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCREDITEUR_Id}, true))
            Me.columnNAW_ZOEKCODE.MaxLength = 10
            Me.columnNAW_VALUTACODE.MaxLength = 3
            Me.columnNAW_TAALCODE.MaxLength = 3
            Me.columnNAW_TEGENREKENING.MaxLength = 28
            Me.columnNAW_BTWNUMMER.MaxLength = 15
            Me.columnNAW_ONSDEBITEURNUMMER.MaxLength = 20
            Me.columnNAW_KVKNUMMER.MaxLength = 40
            Me.columnNAW_WEBSITE.MaxLength = 250
            Me.columnNAW_MINIMUMBESTELBEDRAG_VALUTACODE.MaxLength = 3
            Me.columnNAW_BESTELKOSTEN_VALUTACODE.MaxLength = 3
            Me.columnCREDITEUR_Id.AutoIncrement = true
            Me.columnCREDITEUR_Id.AllowDBNull = false
            Me.columnCREDITEUR_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCREDITEURRow() As CREDITEURRow
            Return CType(Me.NewRow,CREDITEURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CREDITEURRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CREDITEURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CREDITEURRowChanged(Me, New CREDITEURRowChangeEvent(CType(e.Row,CREDITEURRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CREDITEURRowChanging(Me, New CREDITEURRowChangeEvent(CType(e.Row,CREDITEURRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CREDITEURRowDeleted(Me, New CREDITEURRowChangeEvent(CType(e.Row,CREDITEURRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CREDITEURRowDeleting(Me, New CREDITEURRowChangeEvent(CType(e.Row,CREDITEURRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCREDITEURRow(ByVal row As CREDITEURRow)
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
            attribute2.FixedValue = "CREDITEURDataTable"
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
    Partial Public Class NAW_VESTIGINGADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VESTIGINGADRESRow)
        
        Private columnADR_NAAM1 As Global.System.Data.DataColumn
        
        Private columnADR_NAAM2 As Global.System.Data.DataColumn
        
        Private columnADR_STRAAT As Global.System.Data.DataColumn
        
        Private columnADR_HUISNUMMER As Global.System.Data.DataColumn
        
        Private columnADR_POSTCODE As Global.System.Data.DataColumn
        
        Private columnADR_WOONPLAATS As Global.System.Data.DataColumn
        
        Private columnADR_LAND As Global.System.Data.DataColumn
        
        Private columnADR_EMAIL As Global.System.Data.DataColumn
        
        Private columnADR_TELEFOON As Global.System.Data.DataColumn
        
        Private columnADR_TELEFOON2 As Global.System.Data.DataColumn
        
        Private columnADR_TELEFAX As Global.System.Data.DataColumn
        
        Private columnADR_EAN As Global.System.Data.DataColumn
        
        Private columnCREDITEUR_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VESTIGINGADRES"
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
        Public ReadOnly Property ADR_NAAM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_NAAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_STRAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_STRAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_HUISNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_HUISNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_POSTCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_WOONPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_WOONPLAATS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_LANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_LAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOON2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ADR_EANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_EAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREDITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDITEUR_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAW_VESTIGINGADRESRow
            Get
                Return CType(Me.Rows(index),NAW_VESTIGINGADRESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VESTIGINGADRESRowChanging As NAW_VESTIGINGADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VESTIGINGADRESRowChanged As NAW_VESTIGINGADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VESTIGINGADRESRowDeleting As NAW_VESTIGINGADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_VESTIGINGADRESRowDeleted As NAW_VESTIGINGADRESRowChangeEventHandler
        
    End Class
    
End Class
