Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDERKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERKOPRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnORK_ORDERNUMMER = New Global.System.Data.DataColumn("ORK_ORDERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_ORDERNUMMER)
            Me.columnORK_EXTERNORDERNUMMER = New Global.System.Data.DataColumn("ORK_EXTERNORDERNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EXTERNORDERNUMMER)
            Me.columnORK_DEBITEURNUMMER = New Global.System.Data.DataColumn("ORK_DEBITEURNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEURNUMMER)
            Me.columnORK_DEBITEUREANCODE = New Global.System.Data.DataColumn("ORK_DEBITEUREANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEUREANCODE)
            Me.columnORK_CONTACTPERSOON = New Global.System.Data.DataColumn("ORK_CONTACTPERSOON", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CONTACTPERSOON)
            Me.columnORK_VERTEGENWOORDIGER = New Global.System.Data.DataColumn("ORK_VERTEGENWOORDIGER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERTEGENWOORDIGER)
            Me.columnORK_REFERENTIE = New Global.System.Data.DataColumn("ORK_REFERENTIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_REFERENTIE)
            Me.columnORK_ORDERDATUM = New Global.System.Data.DataColumn("ORK_ORDERDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_ORDERDATUM)
            Me.columnORK_LEVERDATUM = New Global.System.Data.DataColumn("ORK_LEVERDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_LEVERDATUM)
            Me.columnORK_INKOOPCOMBINATIE = New Global.System.Data.DataColumn("ORK_INKOOPCOMBINATIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_INKOOPCOMBINATIE)
            Me.columnORK_DEBITEURNUMMERFACTUUR = New Global.System.Data.DataColumn("ORK_DEBITEURNUMMERFACTUUR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEURNUMMERFACTUUR)
            Me.columnORK_DEBITEUREANCODEFACTUUR = New Global.System.Data.DataColumn("ORK_DEBITEUREANCODEFACTUUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEUREANCODEFACTUUR)
            Me.columnORK_DEBITEURNUMMEROMZET = New Global.System.Data.DataColumn("ORK_DEBITEURNUMMEROMZET", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEURNUMMEROMZET)
            Me.columnORK_DEBITEUREANCODEOMZET = New Global.System.Data.DataColumn("ORK_DEBITEUREANCODEOMZET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEUREANCODEOMZET)
            Me.columnORK_DEBITEURNUMMERPRIJZEN = New Global.System.Data.DataColumn("ORK_DEBITEURNUMMERPRIJZEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEURNUMMERPRIJZEN)
            Me.columnORK_DEBITEUREANCODEPRIJZEN = New Global.System.Data.DataColumn("ORK_DEBITEUREANCODEPRIJZEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEBITEUREANCODEPRIJZEN)
            Me.columnORK_FACTUURADRESSOORT = New Global.System.Data.DataColumn("ORK_FACTUURADRESSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_FACTUURADRESSOORT)
            Me.columnORK_FACTUURADRESEANCODE = New Global.System.Data.DataColumn("ORK_FACTUURADRESEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_FACTUURADRESEANCODE)
            Me.columnORK_VERZENDADRESSOORT = New Global.System.Data.DataColumn("ORK_VERZENDADRESSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZENDADRESSOORT)
            Me.columnORK_VERZENDADRESNUMMER = New Global.System.Data.DataColumn("ORK_VERZENDADRESNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZENDADRESNUMMER)
            Me.columnORK_VERZENDADRESEANCODE = New Global.System.Data.DataColumn("ORK_VERZENDADRESEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZENDADRESEANCODE)
            Me.columnORK_EINDBESTEMMINGSOORT = New Global.System.Data.DataColumn("ORK_EINDBESTEMMINGSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EINDBESTEMMINGSOORT)
            Me.columnORK_EINDBESTEMMINGADRESNUMMER = New Global.System.Data.DataColumn("ORK_EINDBESTEMMINGADRESNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EINDBESTEMMINGADRESNUMMER)
            Me.columnORK_EINDBESTEMMINGADRESEANCODE = New Global.System.Data.DataColumn("ORK_EINDBESTEMMINGADRESEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EINDBESTEMMINGADRESEANCODE)
            Me.columnORK_PRIJZENINEXBTW = New Global.System.Data.DataColumn("ORK_PRIJZENINEXBTW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_PRIJZENINEXBTW)
            Me.columnORK_VERZAMELLIJST = New Global.System.Data.DataColumn("ORK_VERZAMELLIJST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZAMELLIJST)
            Me.columnORK_DEELLEVERING_TOEGESTAAN = New Global.System.Data.DataColumn("ORK_DEELLEVERING_TOEGESTAAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_DEELLEVERING_TOEGESTAAN)
            Me.columnORK_APARTEFACTUUR = New Global.System.Data.DataColumn("ORK_APARTEFACTUUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_APARTEFACTUUR)
            Me.columnORK_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("ORK_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_KORTINGSPERCENTAGE)
            Me.columnORK_MAGAZIJN = New Global.System.Data.DataColumn("ORK_MAGAZIJN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_MAGAZIJN)
            Me.columnORK_VALUTACODE = New Global.System.Data.DataColumn("ORK_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VALUTACODE)
            Me.columnORK_BETALINGSCONDITIE = New Global.System.Data.DataColumn("ORK_BETALINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_BETALINGSCONDITIE)
            Me.columnORK_LEVERINGSCONDITIE = New Global.System.Data.DataColumn("ORK_LEVERINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_LEVERINGSCONDITIE)
            Me.columnORK_KOSTENPLAATS = New Global.System.Data.DataColumn("ORK_KOSTENPLAATS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_KOSTENPLAATS)
            Me.columnORK_KOSTENDRAGER = New Global.System.Data.DataColumn("ORK_KOSTENDRAGER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_KOSTENDRAGER)
            Me.columnORK_INCASSOREKENING = New Global.System.Data.DataColumn("ORK_INCASSOREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_INCASSOREKENING)
            Me.columnORK_EDIORDER = New Global.System.Data.DataColumn("ORK_EDIORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EDIORDER)
            Me.columnORK_EDIBUFFER = New Global.System.Data.DataColumn("ORK_EDIBUFFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_EDIBUFFER)
            Me.columnORK_MEENEMENINCBSAANGIFTE = New Global.System.Data.DataColumn("ORK_MEENEMENINCBSAANGIFTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_MEENEMENINCBSAANGIFTE)
            Me.columnORK_CBSGOEDERENSTROOM = New Global.System.Data.DataColumn("ORK_CBSGOEDERENSTROOM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSGOEDERENSTROOM)
            Me.columnORK_CBSSTATISCHSTELSEL = New Global.System.Data.DataColumn("ORK_CBSSTATISCHSTELSEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSSTATISCHSTELSEL)
            Me.columnORK_CBSLANDBESTEMMING = New Global.System.Data.DataColumn("ORK_CBSLANDBESTEMMING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSLANDBESTEMMING)
            Me.columnORK_CBSVERKEERSGEBIED = New Global.System.Data.DataColumn("ORK_CBSVERKEERSGEBIED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSVERKEERSGEBIED)
            Me.columnORK_CBSVERVOERSWIJZE = New Global.System.Data.DataColumn("ORK_CBSVERVOERSWIJZE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSVERVOERSWIJZE)
            Me.columnORK_CBSCONTAINERVERVOER = New Global.System.Data.DataColumn("ORK_CBSCONTAINERVERVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_CBSCONTAINERVERVOER)
            Me.columnORK_GOEDGEKEURD = New Global.System.Data.DataColumn("ORK_GOEDGEKEURD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_GOEDGEKEURD)
            Me.columnORK_VRIJVOORVERZAMELLIJST = New Global.System.Data.DataColumn("ORK_VRIJVOORVERZAMELLIJST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VRIJVOORVERZAMELLIJST)
            Me.columnORK_VERZAMELLIJSTAFGEDRUKT = New Global.System.Data.DataColumn("ORK_VERZAMELLIJSTAFGEDRUKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZAMELLIJSTAFGEDRUKT)
            Me.columnORK_VERZAMELLIJSTVERWERKT = New Global.System.Data.DataColumn("ORK_VERZAMELLIJSTVERWERKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERZAMELLIJSTVERWERKT)
            Me.columnORK_VRIJVOORLEVERING = New Global.System.Data.DataColumn("ORK_VRIJVOORLEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VRIJVOORLEVERING)
            Me.columnORK_VRIJVOORFACTURERING = New Global.System.Data.DataColumn("ORK_VRIJVOORFACTURERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VRIJVOORFACTURERING)
            Me.columnORK_OPMERKING = New Global.System.Data.DataColumn("ORK_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_OPMERKING)
            Me.columnORK_ISABCLEVERING = New Global.System.Data.DataColumn("ORK_ISABCLEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_ISABCLEVERING)
            Me.columnORK_VERVOERDER = New Global.System.Data.DataColumn("ORK_VERVOERDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VERVOERDER)
            Me.columnORK_WEBWINKEL_ID = New Global.System.Data.DataColumn("ORK_WEBWINKEL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_WEBWINKEL_ID)
            Me.columnORDERKOP_Id = New Global.System.Data.DataColumn("ORDERKOP_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERKOP_Id)
            Me.columnORDER_Id = New Global.System.Data.DataColumn("ORDER_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDER_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERKOP_Id}, true))
            Me.columnORK_EXTERNORDERNUMMER.MaxLength = 20
            Me.columnORK_DEBITEUREANCODE.MaxLength = 13
            Me.columnORK_DEBITEUREANCODEFACTUUR.MaxLength = 13
            Me.columnORK_DEBITEUREANCODEOMZET.MaxLength = 13
            Me.columnORK_DEBITEUREANCODEPRIJZEN.MaxLength = 13
            Me.columnORK_FACTUURADRESEANCODE.MaxLength = 13
            Me.columnORK_VERZENDADRESEANCODE.MaxLength = 13
            Me.columnORK_EINDBESTEMMINGADRESEANCODE.MaxLength = 13
            Me.columnORK_VALUTACODE.MaxLength = 3
            Me.columnORK_INCASSOREKENING.MaxLength = 34
            Me.columnORK_CBSGOEDERENSTROOM.MaxLength = 1
            Me.columnORK_CBSSTATISCHSTELSEL.MaxLength = 2
            Me.columnORK_CBSLANDBESTEMMING.MaxLength = 3
            Me.columnORK_CBSVERKEERSGEBIED.MaxLength = 40
            Me.columnORK_CBSVERVOERSWIJZE.MaxLength = 1
            Me.columnORK_CBSCONTAINERVERVOER.MaxLength = 1
            Me.columnORK_VERVOERDER.MaxLength = 40
            Me.columnORK_WEBWINKEL_ID.MaxLength = 20
            Me.columnORDERKOP_Id.AutoIncrement = true
            Me.columnORDERKOP_Id.AllowDBNull = false
            Me.columnORDERKOP_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewORDERKOPRow() As ORDERKOPRow
            Return CType(Me.NewRow,ORDERKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERKOPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERKOPRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERKOPRowChanged(Me, New ORDERKOPRowChangeEvent(CType(e.Row,ORDERKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERKOPRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERKOPRowChanging(Me, New ORDERKOPRowChangeEvent(CType(e.Row,ORDERKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERKOPRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERKOPRowDeleted(Me, New ORDERKOPRowChangeEvent(CType(e.Row,ORDERKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERKOPRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERKOPRowDeleting(Me, New ORDERKOPRowChangeEvent(CType(e.Row,ORDERKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveORDERKOPRow(ByVal row As ORDERKOPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_ORDERS = New KING_ORDERS()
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
            attribute2.FixedValue = "ORDERKOPDataTable"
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
    Partial Public Class ORK_VERZENDADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORK_VERZENDADRESRow)
        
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
        
        Private columnADR_OPMERKING As Global.System.Data.DataColumn
        
        Private columnORDERKOP_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORK_VERZENDADRES"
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
        Public ReadOnly Property ADR_NAAM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_NAAM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_NAAM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_STRAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_STRAAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_HUISNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_HUISNUMMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_POSTCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_POSTCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_WOONPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_WOONPLAATS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_LANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_LAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_EMAILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_EMAIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFOON2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFOON2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_TELEFAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_TELEFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ADR_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_OPMERKING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ORDERKOP_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERKOP_Id
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORK_VERZENDADRESRowChanging As ORK_VERZENDADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORK_VERZENDADRESRowChanged As ORK_VERZENDADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORK_VERZENDADRESRowDeleting As ORK_VERZENDADRESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORK_VERZENDADRESRowDeleted As ORK_VERZENDADRESRowChangeEventHandler
        
    End Class
    
End Class
