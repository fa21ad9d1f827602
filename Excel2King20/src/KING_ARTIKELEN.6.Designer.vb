Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ART_INKOOPEENHEIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPEENHEIDRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPEENHEIDRowDeleting As ART_INKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPEENHEIDRowDeleted As ART_INKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddART_INKOOPEENHEIDRow(ByVal row As ART_INKOOPEENHEIDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddART_INKOOPEENHEIDRow( _
                    ByVal ART_INKOOPEENHEID_OMSCHRIJVING As String,  _
                    ByVal ART_INKOOPEENHEID_ISSTANDAARD As String,  _
                    ByVal ART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER As String,  _
                    ByVal ART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID As Decimal,  _
                    ByVal ART_INKOOPEENHEID_AANTALKANVERSCHILLEN As String,  _
                    ByVal ART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER As String,  _
                    ByVal ART_INKOOPEENHEID_EANCODE As String,  _
                    ByVal ART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER As String,  _
                    ByVal ART_INKOOPEENHEID_LEVERTIJDINDAGEN As Long,  _
                    ByVal ART_INKOOPEENHEID_KWALITEIT As Long,  _
                    ByVal ART_INKOOPEENHEID_DIRECTELEVERING As String,  _
                    ByVal ART_INKOOPEENHEID_BESTELGROOTTE As Decimal,  _
                    ByVal ART_INKOOPEENHEID_MINIMUMAFNAME As Decimal,  _
                    ByVal ART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN As String,  _
                    ByVal ART_INKOOPEENHEID_INKOOPPRIJSPER As String,  _
                    ByVal ART_INKOOPEENHEID_VALUTACODE As String,  _
                    ByVal ART_INKOOPEENHEID_INKOOPPRIJS As Decimal,  _
                    ByVal ART_INKOOPEENHEID_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal ART_INKOOPEENHEID_KORTINGSBEDRAG As Decimal,  _
                    ByVal ART_INKOOPEENHEID_STAFFELTABEL As String,  _
                    ByVal ART_INKOOPEENHEID_KOSTPRIJSFACTOR As Decimal,  _
                    ByVal ART_INKOOPEENHEID_TOESLAG As Decimal,  _
                    ByVal ART_INKOOPEENHEID_OPMERKINGEN As String,  _
                    ByVal parentART_INKOOPEENHEDENRowByART_INKOOPEENHEDEN_ART_INKOOPEENHEID As ART_INKOOPEENHEDENRow) As ART_INKOOPEENHEIDRow
            Dim rowART_INKOOPEENHEIDRow As ART_INKOOPEENHEIDRow = CType(Me.NewRow,ART_INKOOPEENHEIDRow)
            Dim columnValuesArray() As Object = New Object() {ART_INKOOPEENHEID_OMSCHRIJVING, ART_INKOOPEENHEID_ISSTANDAARD, ART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER, ART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID, ART_INKOOPEENHEID_AANTALKANVERSCHILLEN, ART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER, ART_INKOOPEENHEID_EANCODE, ART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER, ART_INKOOPEENHEID_LEVERTIJDINDAGEN, ART_INKOOPEENHEID_KWALITEIT, ART_INKOOPEENHEID_DIRECTELEVERING, ART_INKOOPEENHEID_BESTELGROOTTE, ART_INKOOPEENHEID_MINIMUMAFNAME, ART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN, ART_INKOOPEENHEID_INKOOPPRIJSPER, ART_INKOOPEENHEID_VALUTACODE, ART_INKOOPEENHEID_INKOOPPRIJS, ART_INKOOPEENHEID_KORTINGSPERCENTAGE, ART_INKOOPEENHEID_KORTINGSBEDRAG, ART_INKOOPEENHEID_STAFFELTABEL, ART_INKOOPEENHEID_KOSTPRIJSFACTOR, ART_INKOOPEENHEID_TOESLAG, ART_INKOOPEENHEID_OPMERKINGEN, Nothing}
            If (Not (parentART_INKOOPEENHEDENRowByART_INKOOPEENHEDEN_ART_INKOOPEENHEID) Is Nothing) Then
                columnValuesArray(23) = parentART_INKOOPEENHEDENRowByART_INKOOPEENHEDEN_ART_INKOOPEENHEID(0)
            End If
            rowART_INKOOPEENHEIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowART_INKOOPEENHEIDRow)
            Return rowART_INKOOPEENHEIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_INKOOPEENHEIDDataTable = CType(MyBase.Clone,ART_INKOOPEENHEIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_INKOOPEENHEIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING = MyBase.Columns("ART_INKOOPEENHEID_OMSCHRIJVING")
            Me.columnART_INKOOPEENHEID_ISSTANDAARD = MyBase.Columns("ART_INKOOPEENHEID_ISSTANDAARD")
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER = MyBase.Columns("ART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER")
            Me.columnART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID = MyBase.Columns("ART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID")
            Me.columnART_INKOOPEENHEID_AANTALKANVERSCHILLEN = MyBase.Columns("ART_INKOOPEENHEID_AANTALKANVERSCHILLEN")
            Me.columnART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER = MyBase.Columns("ART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER")
            Me.columnART_INKOOPEENHEID_EANCODE = MyBase.Columns("ART_INKOOPEENHEID_EANCODE")
            Me.columnART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER = MyBase.Columns("ART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER")
            Me.columnART_INKOOPEENHEID_LEVERTIJDINDAGEN = MyBase.Columns("ART_INKOOPEENHEID_LEVERTIJDINDAGEN")
            Me.columnART_INKOOPEENHEID_KWALITEIT = MyBase.Columns("ART_INKOOPEENHEID_KWALITEIT")
            Me.columnART_INKOOPEENHEID_DIRECTELEVERING = MyBase.Columns("ART_INKOOPEENHEID_DIRECTELEVERING")
            Me.columnART_INKOOPEENHEID_BESTELGROOTTE = MyBase.Columns("ART_INKOOPEENHEID_BESTELGROOTTE")
            Me.columnART_INKOOPEENHEID_MINIMUMAFNAME = MyBase.Columns("ART_INKOOPEENHEID_MINIMUMAFNAME")
            Me.columnART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN = MyBase.Columns("ART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN")
            Me.columnART_INKOOPEENHEID_INKOOPPRIJSPER = MyBase.Columns("ART_INKOOPEENHEID_INKOOPPRIJSPER")
            Me.columnART_INKOOPEENHEID_VALUTACODE = MyBase.Columns("ART_INKOOPEENHEID_VALUTACODE")
            Me.columnART_INKOOPEENHEID_INKOOPPRIJS = MyBase.Columns("ART_INKOOPEENHEID_INKOOPPRIJS")
            Me.columnART_INKOOPEENHEID_KORTINGSPERCENTAGE = MyBase.Columns("ART_INKOOPEENHEID_KORTINGSPERCENTAGE")
            Me.columnART_INKOOPEENHEID_KORTINGSBEDRAG = MyBase.Columns("ART_INKOOPEENHEID_KORTINGSBEDRAG")
            Me.columnART_INKOOPEENHEID_STAFFELTABEL = MyBase.Columns("ART_INKOOPEENHEID_STAFFELTABEL")
            Me.columnART_INKOOPEENHEID_KOSTPRIJSFACTOR = MyBase.Columns("ART_INKOOPEENHEID_KOSTPRIJSFACTOR")
            Me.columnART_INKOOPEENHEID_TOESLAG = MyBase.Columns("ART_INKOOPEENHEID_TOESLAG")
            Me.columnART_INKOOPEENHEID_OPMERKINGEN = MyBase.Columns("ART_INKOOPEENHEID_OPMERKINGEN")
            Me.columnART_INKOOPEENHEDEN_Id = MyBase.Columns("ART_INKOOPEENHEDEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_OMSCHRIJVING)
            Me.columnART_INKOOPEENHEID_ISSTANDAARD = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_ISSTANDAARD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_ISSTANDAARD)
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER)
            Me.columnART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID)
            Me.columnART_INKOOPEENHEID_AANTALKANVERSCHILLEN = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_AANTALKANVERSCHILLEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_AANTALKANVERSCHILLEN)
            Me.columnART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER)
            Me.columnART_INKOOPEENHEID_EANCODE = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_EANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_EANCODE)
            Me.columnART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER)
            Me.columnART_INKOOPEENHEID_LEVERTIJDINDAGEN = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_LEVERTIJDINDAGEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_LEVERTIJDINDAGEN)
            Me.columnART_INKOOPEENHEID_KWALITEIT = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_KWALITEIT", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_KWALITEIT)
            Me.columnART_INKOOPEENHEID_DIRECTELEVERING = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_DIRECTELEVERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_DIRECTELEVERING)
            Me.columnART_INKOOPEENHEID_BESTELGROOTTE = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_BESTELGROOTTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_BESTELGROOTTE)
            Me.columnART_INKOOPEENHEID_MINIMUMAFNAME = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_MINIMUMAFNAME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_MINIMUMAFNAME)
            Me.columnART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN)
            Me.columnART_INKOOPEENHEID_INKOOPPRIJSPER = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_INKOOPPRIJSPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_INKOOPPRIJSPER)
            Me.columnART_INKOOPEENHEID_VALUTACODE = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_VALUTACODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_VALUTACODE)
            Me.columnART_INKOOPEENHEID_INKOOPPRIJS = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_INKOOPPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_INKOOPPRIJS)
            Me.columnART_INKOOPEENHEID_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_KORTINGSPERCENTAGE)
            Me.columnART_INKOOPEENHEID_KORTINGSBEDRAG = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_KORTINGSBEDRAG)
            Me.columnART_INKOOPEENHEID_STAFFELTABEL = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_STAFFELTABEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_STAFFELTABEL)
            Me.columnART_INKOOPEENHEID_KOSTPRIJSFACTOR = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_KOSTPRIJSFACTOR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_KOSTPRIJSFACTOR)
            Me.columnART_INKOOPEENHEID_TOESLAG = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_TOESLAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_TOESLAG)
            Me.columnART_INKOOPEENHEID_OPMERKINGEN = New Global.System.Data.DataColumn("ART_INKOOPEENHEID_OPMERKINGEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEID_OPMERKINGEN)
            Me.columnART_INKOOPEENHEDEN_Id = New Global.System.Data.DataColumn("ART_INKOOPEENHEDEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEDEN_Id)
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING.AllowDBNull = false
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING.MaxLength = 20
            Me.columnART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER.MaxLength = 20
            Me.columnART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER.MaxLength = 20
            Me.columnART_INKOOPEENHEID_EANCODE.MaxLength = 14
            Me.columnART_INKOOPEENHEID_VALUTACODE.MaxLength = 3
            Me.columnART_INKOOPEENHEID_KORTINGSBEDRAG.AllowDBNull = false
            Me.columnART_INKOOPEENHEID_STAFFELTABEL.AllowDBNull = false
            Me.columnART_INKOOPEENHEID_STAFFELTABEL.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewART_INKOOPEENHEIDRow() As ART_INKOOPEENHEIDRow
            Return CType(Me.NewRow,ART_INKOOPEENHEIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_INKOOPEENHEIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_INKOOPEENHEIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_INKOOPEENHEIDRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEIDRowChanged(Me, New ART_INKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_INKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_INKOOPEENHEIDRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEIDRowChanging(Me, New ART_INKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_INKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_INKOOPEENHEIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEIDRowDeleted(Me, New ART_INKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_INKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_INKOOPEENHEIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEIDRowDeleting(Me, New ART_INKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_INKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveART_INKOOPEENHEIDRow(ByVal row As ART_INKOOPEENHEIDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_ARTIKELEN = New KING_ARTIKELEN()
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
            attribute2.FixedValue = "ART_INKOOPEENHEIDDataTable"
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
    
End Class
