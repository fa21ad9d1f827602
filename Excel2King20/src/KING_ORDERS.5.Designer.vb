Option Strict Off
Option Explicit On

Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDERREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELRow)
        
        Private columnaction As Global.System.Data.DataColumn
        
        Private columnORR_GID As Global.System.Data.DataColumn
        
        Private columnORR_EXTERNORDERREGELNUMMER As Global.System.Data.DataColumn
        
        Private columnORR_SOORT As Global.System.Data.DataColumn
        
        Private columnORR_ARTIKELNUMMER As Global.System.Data.DataColumn
        
        Private columnORR_ARTIKELEANCODE As Global.System.Data.DataColumn
        
        Private columnORR_PARTIJNUMMER As Global.System.Data.DataColumn
        
        Private columnORR_VERKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnORR_TEKSTOPFACTUUR As Global.System.Data.DataColumn
        
        Private columnORR_AANTALBESTELD As Global.System.Data.DataColumn
        
        Private columnORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnORR_AANTALDEZELEVERING As Global.System.Data.DataColumn
        
        Private columnORR_AANTALDEZEFACTURERING As Global.System.Data.DataColumn
        
        Private columnORR_AANTALDEZELEVERINGVRRDEENH As Global.System.Data.DataColumn
        
        Private columnORR_AANTALDEZEFACTURERINGVRRDEENH As Global.System.Data.DataColumn
        
        Private columnORR_KOSTPRIJS As Global.System.Data.DataColumn
        
        Private columnORR_EENHEIDPRIJSPER As Global.System.Data.DataColumn
        
        Private columnORR_PRIJS As Global.System.Data.DataColumn
        
        Private columnORR_KORTINGSPERCENTAGE1 As Global.System.Data.DataColumn
        
        Private columnORR_KORTINGSBEDRAG1 As Global.System.Data.DataColumn
        
        Private columnORR_KORTINGSPERCENTAGE2 As Global.System.Data.DataColumn
        
        Private columnORR_BTWCODE As Global.System.Data.DataColumn
        
        Private columnORR_LEVERDATUM As Global.System.Data.DataColumn
        
        Private columnORR_NEGATIEVE_AANTALLEN_RESERVEREN As Global.System.Data.DataColumn
        
        Private columnORR_MAGAZIJN As Global.System.Data.DataColumn
        
        Private columnORR_CBSTRANSACTIE As Global.System.Data.DataColumn
        
        Private columnORR_KOSTENPLAATS As Global.System.Data.DataColumn
        
        Private columnORR_KOSTENDRAGER As Global.System.Data.DataColumn
        
        Private columnORR_EDIBUFFER As Global.System.Data.DataColumn
        
        Private columnORR_DIRECTE_INKOOP As Global.System.Data.DataColumn
        
        Private columnORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING As Global.System.Data.DataColumn
        
        Private columnORR_LEVERANCIER_DIRECTE_INKOOP As Global.System.Data.DataColumn
        
        Private columnORR_DIR_INK_INKOOP_EENHEID As Global.System.Data.DataColumn
        
        Private columnORR_DIRECTE_LEVERING As Global.System.Data.DataColumn
        
        Private columnORDERREGEL_Id As Global.System.Data.DataColumn
        
        Private columnORDERREGELS_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnORR_GID = MyBase.Columns("ORR_GID")
            Me.columnORR_EXTERNORDERREGELNUMMER = MyBase.Columns("ORR_EXTERNORDERREGELNUMMER")
            Me.columnORR_SOORT = MyBase.Columns("ORR_SOORT")
            Me.columnORR_ARTIKELNUMMER = MyBase.Columns("ORR_ARTIKELNUMMER")
            Me.columnORR_ARTIKELEANCODE = MyBase.Columns("ORR_ARTIKELEANCODE")
            Me.columnORR_PARTIJNUMMER = MyBase.Columns("ORR_PARTIJNUMMER")
            Me.columnORR_VERKOOPEENHEID = MyBase.Columns("ORR_VERKOOPEENHEID")
            Me.columnORR_TEKSTOPFACTUUR = MyBase.Columns("ORR_TEKSTOPFACTUUR")
            Me.columnORR_AANTALBESTELD = MyBase.Columns("ORR_AANTALBESTELD")
            Me.columnORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID = MyBase.Columns("ORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID")
            Me.columnORR_AANTALDEZELEVERING = MyBase.Columns("ORR_AANTALDEZELEVERING")
            Me.columnORR_AANTALDEZEFACTURERING = MyBase.Columns("ORR_AANTALDEZEFACTURERING")
            Me.columnORR_AANTALDEZELEVERINGVRRDEENH = MyBase.Columns("ORR_AANTALDEZELEVERINGVRRDEENH")
            Me.columnORR_AANTALDEZEFACTURERINGVRRDEENH = MyBase.Columns("ORR_AANTALDEZEFACTURERINGVRRDEENH")
            Me.columnORR_KOSTPRIJS = MyBase.Columns("ORR_KOSTPRIJS")
            Me.columnORR_EENHEIDPRIJSPER = MyBase.Columns("ORR_EENHEIDPRIJSPER")
            Me.columnORR_PRIJS = MyBase.Columns("ORR_PRIJS")
            Me.columnORR_KORTINGSPERCENTAGE1 = MyBase.Columns("ORR_KORTINGSPERCENTAGE1")
            Me.columnORR_KORTINGSBEDRAG1 = MyBase.Columns("ORR_KORTINGSBEDRAG1")
            Me.columnORR_KORTINGSPERCENTAGE2 = MyBase.Columns("ORR_KORTINGSPERCENTAGE2")
            Me.columnORR_BTWCODE = MyBase.Columns("ORR_BTWCODE")
            Me.columnORR_LEVERDATUM = MyBase.Columns("ORR_LEVERDATUM")
            Me.columnORR_NEGATIEVE_AANTALLEN_RESERVEREN = MyBase.Columns("ORR_NEGATIEVE_AANTALLEN_RESERVEREN")
            Me.columnORR_MAGAZIJN = MyBase.Columns("ORR_MAGAZIJN")
            Me.columnORR_CBSTRANSACTIE = MyBase.Columns("ORR_CBSTRANSACTIE")
            Me.columnORR_KOSTENPLAATS = MyBase.Columns("ORR_KOSTENPLAATS")
            Me.columnORR_KOSTENDRAGER = MyBase.Columns("ORR_KOSTENDRAGER")
            Me.columnORR_EDIBUFFER = MyBase.Columns("ORR_EDIBUFFER")
            Me.columnORR_DIRECTE_INKOOP = MyBase.Columns("ORR_DIRECTE_INKOOP")
            Me.columnORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING = MyBase.Columns("ORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING")
            Me.columnORR_LEVERANCIER_DIRECTE_INKOOP = MyBase.Columns("ORR_LEVERANCIER_DIRECTE_INKOOP")
            Me.columnORR_DIR_INK_INKOOP_EENHEID = MyBase.Columns("ORR_DIR_INK_INKOOP_EENHEID")
            Me.columnORR_DIRECTE_LEVERING = MyBase.Columns("ORR_DIRECTE_LEVERING")
            Me.columnORDERREGEL_Id = MyBase.Columns("ORDERREGEL_Id")
            Me.columnORDERREGELS_Id = MyBase.Columns("ORDERREGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnORR_GID = New Global.System.Data.DataColumn("ORR_GID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_GID)
            Me.columnORR_EXTERNORDERREGELNUMMER = New Global.System.Data.DataColumn("ORR_EXTERNORDERREGELNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_EXTERNORDERREGELNUMMER)
            Me.columnORR_SOORT = New Global.System.Data.DataColumn("ORR_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_SOORT)
            Me.columnORR_ARTIKELNUMMER = New Global.System.Data.DataColumn("ORR_ARTIKELNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_ARTIKELNUMMER)
            Me.columnORR_ARTIKELEANCODE = New Global.System.Data.DataColumn("ORR_ARTIKELEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_ARTIKELEANCODE)
            Me.columnORR_PARTIJNUMMER = New Global.System.Data.DataColumn("ORR_PARTIJNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_PARTIJNUMMER)
            Me.columnORR_VERKOOPEENHEID = New Global.System.Data.DataColumn("ORR_VERKOOPEENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_VERKOOPEENHEID)
            Me.columnORR_TEKSTOPFACTUUR = New Global.System.Data.DataColumn("ORR_TEKSTOPFACTUUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_TEKSTOPFACTUUR)
            Me.columnORR_AANTALBESTELD = New Global.System.Data.DataColumn("ORR_AANTALBESTELD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTALBESTELD)
            Me.columnORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID = New Global.System.Data.DataColumn("ORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTAL_VOORRAADEENHEDEN_IN_VERKOOPEENHEID)
            Me.columnORR_AANTALDEZELEVERING = New Global.System.Data.DataColumn("ORR_AANTALDEZELEVERING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTALDEZELEVERING)
            Me.columnORR_AANTALDEZEFACTURERING = New Global.System.Data.DataColumn("ORR_AANTALDEZEFACTURERING", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTALDEZEFACTURERING)
            Me.columnORR_AANTALDEZELEVERINGVRRDEENH = New Global.System.Data.DataColumn("ORR_AANTALDEZELEVERINGVRRDEENH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTALDEZELEVERINGVRRDEENH)
            Me.columnORR_AANTALDEZEFACTURERINGVRRDEENH = New Global.System.Data.DataColumn("ORR_AANTALDEZEFACTURERINGVRRDEENH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_AANTALDEZEFACTURERINGVRRDEENH)
            Me.columnORR_KOSTPRIJS = New Global.System.Data.DataColumn("ORR_KOSTPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KOSTPRIJS)
            Me.columnORR_EENHEIDPRIJSPER = New Global.System.Data.DataColumn("ORR_EENHEIDPRIJSPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_EENHEIDPRIJSPER)
            Me.columnORR_PRIJS = New Global.System.Data.DataColumn("ORR_PRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_PRIJS)
            Me.columnORR_KORTINGSPERCENTAGE1 = New Global.System.Data.DataColumn("ORR_KORTINGSPERCENTAGE1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KORTINGSPERCENTAGE1)
            Me.columnORR_KORTINGSBEDRAG1 = New Global.System.Data.DataColumn("ORR_KORTINGSBEDRAG1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KORTINGSBEDRAG1)
            Me.columnORR_KORTINGSPERCENTAGE2 = New Global.System.Data.DataColumn("ORR_KORTINGSPERCENTAGE2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KORTINGSPERCENTAGE2)
            Me.columnORR_BTWCODE = New Global.System.Data.DataColumn("ORR_BTWCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_BTWCODE)
            Me.columnORR_LEVERDATUM = New Global.System.Data.DataColumn("ORR_LEVERDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_LEVERDATUM)
            Me.columnORR_NEGATIEVE_AANTALLEN_RESERVEREN = New Global.System.Data.DataColumn("ORR_NEGATIEVE_AANTALLEN_RESERVEREN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_NEGATIEVE_AANTALLEN_RESERVEREN)
            Me.columnORR_MAGAZIJN = New Global.System.Data.DataColumn("ORR_MAGAZIJN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_MAGAZIJN)
            Me.columnORR_CBSTRANSACTIE = New Global.System.Data.DataColumn("ORR_CBSTRANSACTIE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_CBSTRANSACTIE)
            Me.columnORR_KOSTENPLAATS = New Global.System.Data.DataColumn("ORR_KOSTENPLAATS", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KOSTENPLAATS)
            Me.columnORR_KOSTENDRAGER = New Global.System.Data.DataColumn("ORR_KOSTENDRAGER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_KOSTENDRAGER)
            Me.columnORR_EDIBUFFER = New Global.System.Data.DataColumn("ORR_EDIBUFFER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_EDIBUFFER)
            Me.columnORR_DIRECTE_INKOOP = New Global.System.Data.DataColumn("ORR_DIRECTE_INKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_DIRECTE_INKOOP)
            Me.columnORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING = New Global.System.Data.DataColumn("ORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_OMSCHRIJVING_OVERNEMEN_NAAR_BESTELLING)
            Me.columnORR_LEVERANCIER_DIRECTE_INKOOP = New Global.System.Data.DataColumn("ORR_LEVERANCIER_DIRECTE_INKOOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_LEVERANCIER_DIRECTE_INKOOP)
            Me.columnORR_DIR_INK_INKOOP_EENHEID = New Global.System.Data.DataColumn("ORR_DIR_INK_INKOOP_EENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_DIR_INK_INKOOP_EENHEID)
            Me.columnORR_DIRECTE_LEVERING = New Global.System.Data.DataColumn("ORR_DIRECTE_LEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORR_DIRECTE_LEVERING)
            Me.columnORDERREGEL_Id = New Global.System.Data.DataColumn("ORDERREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGEL_Id)
            Me.columnORDERREGELS_Id = New Global.System.Data.DataColumn("ORDERREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERREGEL_Id}, true))
            Me.columnaction.Namespace = ""
            Me.columnORR_EXTERNORDERREGELNUMMER.MaxLength = 20
            Me.columnORR_ARTIKELNUMMER.MaxLength = 20
            Me.columnORR_ARTIKELEANCODE.MaxLength = 14
            Me.columnORR_PARTIJNUMMER.MaxLength = 20
            Me.columnORR_VERKOOPEENHEID.MaxLength = 20
            Me.columnORR_CBSTRANSACTIE.MaxLength = 1
            Me.columnORR_DIR_INK_INKOOP_EENHEID.MaxLength = 20
            Me.columnORDERREGEL_Id.AutoIncrement = true
            Me.columnORDERREGEL_Id.AllowDBNull = false
            Me.columnORDERREGEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewORDERREGELRow() As ORDERREGELRow
            Return CType(Me.NewRow,ORDERREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERREGELRowChanged(Me, New ORDERREGELRowChangeEvent(CType(e.Row,ORDERREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERREGELRowChanging(Me, New ORDERREGELRowChangeEvent(CType(e.Row,ORDERREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERREGELRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERREGELRowDeleted(Me, New ORDERREGELRowChangeEvent(CType(e.Row,ORDERREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERREGELRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERREGELRowDeleting(Me, New ORDERREGELRowChangeEvent(CType(e.Row,ORDERREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveORDERREGELRow(ByVal row As ORDERREGELRow)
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
            attribute2.FixedValue = "ORDERREGELDataTable"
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
    Partial Public Class ORDERREGELDETAILSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELDETAILSRow)
        
        Private columnORDERREGELDETAILS_Id As Global.System.Data.DataColumn
        
        Private columnORDERREGEL_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERREGELDETAILS"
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
        Public ReadOnly Property ORDERREGELDETAILS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGELDETAILS_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ORDERREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGEL_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ORDERREGELDETAILSRow
            Get
                Return CType(Me.Rows(index),ORDERREGELDETAILSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERREGELDETAILSRowChanging As ORDERREGELDETAILSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ORDERREGELDETAILSRowChanged As ORDERREGELDETAILSRowChangeEventHandler
        
    End Class
    
End Class
