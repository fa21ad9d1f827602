Option Strict Off
Option Explicit On
Partial Public Class KING_DEBITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DEBITEURDataTable
        Inherits Global.System.Data.TypedTableBase(Of DEBITEURRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddDEBITEURRow( _
                    ByVal NAW_NUMMER As Long,  _
                    ByVal NAW_ZOEKCODE As String,  _
                    ByVal NAW_BETALINGSCONDITIE As Long,  _
                    ByVal NAW_LEVERINGSCONDITIE As Long,  _
                    ByVal NAW_VALUTACODE As String,  _
                    ByVal NAW_BTWCODE As Long,  _
                    ByVal NAW_TAALCODE As String,  _
                    ByVal NAW_KREDIETLIMIET As Decimal,  _
                    ByVal NAW_TEGENREKENING As String,  _
                    ByVal NAW_AANMANINGSTYPE As String,  _
                    ByVal NAW_BTWNUMMER As String,  _
                    ByVal NAW_DEELLEVERINGTOEGESTAAN As String,  _
                    ByVal NAW_APARTEFACTUREN As String,  _
                    ByVal NAW_FACTURERENINEXBTW As String,  _
                    ByVal NAW_FACTUURADRESSOORT As String,  _
                    ByVal NAW_VERZENDADRESSOORT As String,  _
                    ByVal NAW_VERZENDADRESNUMMER As Long,  _
                    ByVal NAW_EINDBESTEMMINGSOORT As String,  _
                    ByVal NAW_EINDBESTEMMINGADRESNUMMER As Long,  _
                    ByVal NAW_VERTEGENWOORDIGER As Long,  _
                    ByVal NAW_DEBITEURGROEP As Long,  _
                    ByVal NAW_AANTALKOPIEFACTUREN As Long,  _
                    ByVal NAW_ORDERKORTINGSOORT As String,  _
                    ByVal NAW_ORDERKORTING As Decimal,  _
                    ByVal NAW_CONTRIBUTIECODE As Long,  _
                    ByVal NAW_BLOKKEERORDERINVOER As String,  _
                    ByVal NAW_DEFAULT_VERVOERDER As String,  _
                    ByVal NAW_WEBKLANT As String,  _
                    ByVal NAW_KVKNUMMER As String,  _
                    ByVal NAW_INKOOPCOMBINATIE As String,  _
                    ByVal NAW_DEBITEURNUMMERFACTUUR As Long,  _
                    ByVal NAW_DEBITEURNUMMEROMZET As Long,  _
                    ByVal NAW_DEBITEURNUMMERPRIJZEN As Long,  _
                    ByVal NAW_OPMERKING As String,  _
                    ByVal NAW_WEBSITE As String,  _
                    ByVal parentDEBITEURENRowByDEBITEUREN_DEBITEUR As DEBITEURENRow) As DEBITEURRow
            Dim rowDEBITEURRow As DEBITEURRow = CType(Me.NewRow,DEBITEURRow)
            Dim columnValuesArray() As Object = New Object() {NAW_NUMMER, NAW_ZOEKCODE, NAW_BETALINGSCONDITIE, NAW_LEVERINGSCONDITIE, NAW_VALUTACODE, NAW_BTWCODE, NAW_TAALCODE, NAW_KREDIETLIMIET, NAW_TEGENREKENING, NAW_AANMANINGSTYPE, NAW_BTWNUMMER, NAW_DEELLEVERINGTOEGESTAAN, NAW_APARTEFACTUREN, NAW_FACTURERENINEXBTW, NAW_FACTUURADRESSOORT, NAW_VERZENDADRESSOORT, NAW_VERZENDADRESNUMMER, NAW_EINDBESTEMMINGSOORT, NAW_EINDBESTEMMINGADRESNUMMER, NAW_VERTEGENWOORDIGER, NAW_DEBITEURGROEP, NAW_AANTALKOPIEFACTUREN, NAW_ORDERKORTINGSOORT, NAW_ORDERKORTING, NAW_CONTRIBUTIECODE, NAW_BLOKKEERORDERINVOER, NAW_DEFAULT_VERVOERDER, NAW_WEBKLANT, NAW_KVKNUMMER, NAW_INKOOPCOMBINATIE, NAW_DEBITEURNUMMERFACTUUR, NAW_DEBITEURNUMMEROMZET, NAW_DEBITEURNUMMERPRIJZEN, NAW_OPMERKING, NAW_WEBSITE, Nothing, Nothing}
            If (Not (parentDEBITEURENRowByDEBITEUREN_DEBITEUR) Is Nothing) Then
                columnValuesArray(36) = parentDEBITEURENRowByDEBITEUREN_DEBITEUR(0)
            End If
            rowDEBITEURRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDEBITEURRow)
            Return rowDEBITEURRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public  Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DEBITEURDataTable = CType(MyBase.Clone,DEBITEURDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DEBITEURDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.columnNAW_AANMANINGSTYPE = MyBase.Columns("NAW_AANMANINGSTYPE")
            Me.columnNAW_BTWNUMMER = MyBase.Columns("NAW_BTWNUMMER")
            Me.columnNAW_DEELLEVERINGTOEGESTAAN = MyBase.Columns("NAW_DEELLEVERINGTOEGESTAAN")
            Me.columnNAW_APARTEFACTUREN = MyBase.Columns("NAW_APARTEFACTUREN")
            Me.columnNAW_FACTURERENINEXBTW = MyBase.Columns("NAW_FACTURERENINEXBTW")
            Me.columnNAW_FACTUURADRESSOORT = MyBase.Columns("NAW_FACTUURADRESSOORT")
            Me.columnNAW_VERZENDADRESSOORT = MyBase.Columns("NAW_VERZENDADRESSOORT")
            Me.columnNAW_VERZENDADRESNUMMER = MyBase.Columns("NAW_VERZENDADRESNUMMER")
            Me.columnNAW_EINDBESTEMMINGSOORT = MyBase.Columns("NAW_EINDBESTEMMINGSOORT")
            Me.columnNAW_EINDBESTEMMINGADRESNUMMER = MyBase.Columns("NAW_EINDBESTEMMINGADRESNUMMER")
            Me.columnNAW_VERTEGENWOORDIGER = MyBase.Columns("NAW_VERTEGENWOORDIGER")
            Me.columnNAW_DEBITEURGROEP = MyBase.Columns("NAW_DEBITEURGROEP")
            Me.columnNAW_AANTALKOPIEFACTUREN = MyBase.Columns("NAW_AANTALKOPIEFACTUREN")
            Me.columnNAW_ORDERKORTINGSOORT = MyBase.Columns("NAW_ORDERKORTINGSOORT")
            Me.columnNAW_ORDERKORTING = MyBase.Columns("NAW_ORDERKORTING")
            Me.columnNAW_CONTRIBUTIECODE = MyBase.Columns("NAW_CONTRIBUTIECODE")
            Me.columnNAW_BLOKKEERORDERINVOER = MyBase.Columns("NAW_BLOKKEERORDERINVOER")
            Me.columnNAW_DEFAULT_VERVOERDER = MyBase.Columns("NAW_DEFAULT_VERVOERDER")
            Me.columnNAW_WEBKLANT = MyBase.Columns("NAW_WEBKLANT")
            Me.columnNAW_KVKNUMMER = MyBase.Columns("NAW_KVKNUMMER")
            Me.columnNAW_INKOOPCOMBINATIE = MyBase.Columns("NAW_INKOOPCOMBINATIE")
            Me.columnNAW_DEBITEURNUMMERFACTUUR = MyBase.Columns("NAW_DEBITEURNUMMERFACTUUR")
            Me.columnNAW_DEBITEURNUMMEROMZET = MyBase.Columns("NAW_DEBITEURNUMMEROMZET")
            Me.columnNAW_DEBITEURNUMMERPRIJZEN = MyBase.Columns("NAW_DEBITEURNUMMERPRIJZEN")
            Me.columnNAW_OPMERKING = MyBase.Columns("NAW_OPMERKING")
            Me.columnNAW_WEBSITE = MyBase.Columns("NAW_WEBSITE")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
            Me.columnDEBITEUREN_Id = MyBase.Columns("DEBITEUREN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            Me.columnNAW_AANMANINGSTYPE = New Global.System.Data.DataColumn("NAW_AANMANINGSTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_AANMANINGSTYPE)
            Me.columnNAW_BTWNUMMER = New Global.System.Data.DataColumn("NAW_BTWNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BTWNUMMER)
            Me.columnNAW_DEELLEVERINGTOEGESTAAN = New Global.System.Data.DataColumn("NAW_DEELLEVERINGTOEGESTAAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEELLEVERINGTOEGESTAAN)
            Me.columnNAW_APARTEFACTUREN = New Global.System.Data.DataColumn("NAW_APARTEFACTUREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_APARTEFACTUREN)
            Me.columnNAW_FACTURERENINEXBTW = New Global.System.Data.DataColumn("NAW_FACTURERENINEXBTW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_FACTURERENINEXBTW)
            Me.columnNAW_FACTUURADRESSOORT = New Global.System.Data.DataColumn("NAW_FACTUURADRESSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_FACTUURADRESSOORT)
            Me.columnNAW_VERZENDADRESSOORT = New Global.System.Data.DataColumn("NAW_VERZENDADRESSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRESSOORT)
            Me.columnNAW_VERZENDADRESNUMMER = New Global.System.Data.DataColumn("NAW_VERZENDADRESNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRESNUMMER)
            Me.columnNAW_EINDBESTEMMINGSOORT = New Global.System.Data.DataColumn("NAW_EINDBESTEMMINGSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_EINDBESTEMMINGSOORT)
            Me.columnNAW_EINDBESTEMMINGADRESNUMMER = New Global.System.Data.DataColumn("NAW_EINDBESTEMMINGADRESNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_EINDBESTEMMINGADRESNUMMER)
            Me.columnNAW_VERTEGENWOORDIGER = New Global.System.Data.DataColumn("NAW_VERTEGENWOORDIGER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VERTEGENWOORDIGER)
            Me.columnNAW_DEBITEURGROEP = New Global.System.Data.DataColumn("NAW_DEBITEURGROEP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEBITEURGROEP)
            Me.columnNAW_AANTALKOPIEFACTUREN = New Global.System.Data.DataColumn("NAW_AANTALKOPIEFACTUREN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_AANTALKOPIEFACTUREN)
            Me.columnNAW_ORDERKORTINGSOORT = New Global.System.Data.DataColumn("NAW_ORDERKORTINGSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_ORDERKORTINGSOORT)
            Me.columnNAW_ORDERKORTING = New Global.System.Data.DataColumn("NAW_ORDERKORTING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_ORDERKORTING)
            Me.columnNAW_CONTRIBUTIECODE = New Global.System.Data.DataColumn("NAW_CONTRIBUTIECODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_CONTRIBUTIECODE)
            Me.columnNAW_BLOKKEERORDERINVOER = New Global.System.Data.DataColumn("NAW_BLOKKEERORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_BLOKKEERORDERINVOER)
            Me.columnNAW_DEFAULT_VERVOERDER = New Global.System.Data.DataColumn("NAW_DEFAULT_VERVOERDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEFAULT_VERVOERDER)
            Me.columnNAW_WEBKLANT = New Global.System.Data.DataColumn("NAW_WEBKLANT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_WEBKLANT)
            Me.columnNAW_KVKNUMMER = New Global.System.Data.DataColumn("NAW_KVKNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_KVKNUMMER)
            Me.columnNAW_INKOOPCOMBINATIE = New Global.System.Data.DataColumn("NAW_INKOOPCOMBINATIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_INKOOPCOMBINATIE)
            Me.columnNAW_DEBITEURNUMMERFACTUUR = New Global.System.Data.DataColumn("NAW_DEBITEURNUMMERFACTUUR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEBITEURNUMMERFACTUUR)
            Me.columnNAW_DEBITEURNUMMEROMZET = New Global.System.Data.DataColumn("NAW_DEBITEURNUMMEROMZET", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEBITEURNUMMEROMZET)
            Me.columnNAW_DEBITEURNUMMERPRIJZEN = New Global.System.Data.DataColumn("NAW_DEBITEURNUMMERPRIJZEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_DEBITEURNUMMERPRIJZEN)
            Me.columnNAW_OPMERKING = New Global.System.Data.DataColumn("NAW_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_OPMERKING)
            Me.columnNAW_WEBSITE = New Global.System.Data.DataColumn("NAW_WEBSITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_WEBSITE)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.columnDEBITEUREN_Id = New Global.System.Data.DataColumn("DEBITEUREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUREN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDEBITEUR_Id}, true))
            Me.columnNAW_ZOEKCODE.MaxLength = 10
            Me.columnNAW_VALUTACODE.MaxLength = 3
            Me.columnNAW_TAALCODE.MaxLength = 3
            Me.columnNAW_TEGENREKENING.MaxLength = 26
            Me.columnNAW_BTWNUMMER.MaxLength = 15
            Me.columnNAW_DEFAULT_VERVOERDER.MaxLength = 40
            Me.columnNAW_KVKNUMMER.MaxLength = 40
            Me.columnNAW_WEBSITE.MaxLength = 250
            Me.columnDEBITEUR_Id.AutoIncrement = true
            Me.columnDEBITEUR_Id.AllowDBNull = false
            Me.columnDEBITEUR_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewDEBITEURRow() As DEBITEURRow
            Return CType(Me.NewRow,DEBITEURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DEBITEURRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Function GetRowType() As Global.System.Type
            Return GetType(DEBITEURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DEBITEURRowChangedEvent) Is Nothing) Then
                RaiseEvent DEBITEURRowChanged(Me, New DEBITEURRowChangeEvent(CType(e.Row,DEBITEURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DEBITEURRowChangingEvent) Is Nothing) Then
                RaiseEvent DEBITEURRowChanging(Me, New DEBITEURRowChangeEvent(CType(e.Row,DEBITEURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DEBITEURRowDeletedEvent) Is Nothing) Then
                RaiseEvent DEBITEURRowDeleted(Me, New DEBITEURRowChangeEvent(CType(e.Row,DEBITEURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected  Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DEBITEURRowDeletingEvent) Is Nothing) Then
                RaiseEvent DEBITEURRowDeleting(Me, New DEBITEURRowChangeEvent(CType(e.Row,DEBITEURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveDEBITEURRow(ByVal row As DEBITEURRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_DEBITEUREN = New KING_DEBITEUREN()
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
            attribute2.FixedValue = "DEBITEURDataTable"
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
    Partial Public Class NAW_WEBWINKELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_WEBWINKELSRow)
        
        Private columnaction As Global.System.Data.DataColumn
        
        Private columnNAW_WEBWINKELS_Id As Global.System.Data.DataColumn
        
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_WEBWINKELS"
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
        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property NAW_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_WEBWINKELS_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAW_WEBWINKELSRow
            Get
                Return CType(Me.Rows(index),NAW_WEBWINKELSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NAW_WEBWINKELSRowChanging As NAW_WEBWINKELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NAW_WEBWINKELSRowChanged As NAW_WEBWINKELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NAW_WEBWINKELSRowDeleting As NAW_WEBWINKELSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event NAW_WEBWINKELSRowDeleted As NAW_WEBWINKELSRowChangeEventHandler
        
    End Class
    
End Class
