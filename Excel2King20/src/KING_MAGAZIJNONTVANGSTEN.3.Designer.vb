Option Strict Off
Option Explicit On

Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MAGAZIJNONTVANGSTREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELRow)
        
        Private columnMOR_SOORT As Global.System.Data.DataColumn
        
        Private columnMOR_ARTIKELNUMMER As Global.System.Data.DataColumn
        
        Private columnMOR_ARTIKELEANCODE As Global.System.Data.DataColumn
        
        Private columnMOR_ARTIKELNUMMERLEVERANCIER As Global.System.Data.DataColumn
        
        Private columnMOR_BESTELNUMMER As Global.System.Data.DataColumn
        
        Private columnMOR_BESTELREGELNUMMER As Global.System.Data.DataColumn
        
        Private columnMOR_PARTIJNUMMER As Global.System.Data.DataColumn
        
        Private columnMOR_INKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnMOR_VOORRAADEENHEDENININKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnMOR_AANTALONTVANGEN As Global.System.Data.DataColumn
        
        Private columnMOR_INKOOPPRIJSPER As Global.System.Data.DataColumn
        
        Private columnMOR_PRIJS As Global.System.Data.DataColumn
        
        Private columnMOR_KORTINGSBEDRAG As Global.System.Data.DataColumn
        
        Private columnMOR_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnMOR_BTWCODE As Global.System.Data.DataColumn
        
        Private columnMOR_AANTALCORRECTIE As Global.System.Data.DataColumn
        
        Private columnMOR_OPMERKING As Global.System.Data.DataColumn
        
        Private columnMAGAZIJNONTVANGSTREGEL_Id As Global.System.Data.DataColumn
        
        Private columnMAGAZIJNONTVANGSTREGELS_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELRowChanging As MAGAZIJNONTVANGSTREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELRowChanged As MAGAZIJNONTVANGSTREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELRowDeleting As MAGAZIJNONTVANGSTREGELRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MAGAZIJNONTVANGSTREGELRowDeleted As MAGAZIJNONTVANGSTREGELRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMAGAZIJNONTVANGSTREGELRow(ByVal row As MAGAZIJNONTVANGSTREGELRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMAGAZIJNONTVANGSTREGELRow( _
                    ByVal MOR_SOORT As String,  _
                    ByVal MOR_ARTIKELNUMMER As String,  _
                    ByVal MOR_ARTIKELEANCODE As String,  _
                    ByVal MOR_ARTIKELNUMMERLEVERANCIER As String,  _
                    ByVal MOR_BESTELNUMMER As Long,  _
                    ByVal MOR_BESTELREGELNUMMER As Long,  _
                    ByVal MOR_PARTIJNUMMER As String,  _
                    ByVal MOR_INKOOPEENHEID As String,  _
                    ByVal MOR_VOORRAADEENHEDENININKOOPEENHEID As Decimal,  _
                    ByVal MOR_AANTALONTVANGEN As Decimal,  _
                    ByVal MOR_INKOOPPRIJSPER As String,  _
                    ByVal MOR_PRIJS As Decimal,  _
                    ByVal MOR_KORTINGSBEDRAG As Decimal,  _
                    ByVal MOR_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal MOR_BTWCODE As Long,  _
                    ByVal MOR_AANTALCORRECTIE As Decimal,  _
                    ByVal MOR_OPMERKING As String,  _
                    ByVal parentMAGAZIJNONTVANGSTREGELSRowByMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL As MAGAZIJNONTVANGSTREGELSRow) As MAGAZIJNONTVANGSTREGELRow
            Dim rowMAGAZIJNONTVANGSTREGELRow As MAGAZIJNONTVANGSTREGELRow = CType(Me.NewRow,MAGAZIJNONTVANGSTREGELRow)
            Dim columnValuesArray() As Object = New Object() {MOR_SOORT, MOR_ARTIKELNUMMER, MOR_ARTIKELEANCODE, MOR_ARTIKELNUMMERLEVERANCIER, MOR_BESTELNUMMER, MOR_BESTELREGELNUMMER, MOR_PARTIJNUMMER, MOR_INKOOPEENHEID, MOR_VOORRAADEENHEDENININKOOPEENHEID, MOR_AANTALONTVANGEN, MOR_INKOOPPRIJSPER, MOR_PRIJS, MOR_KORTINGSBEDRAG, MOR_KORTINGSPERCENTAGE, MOR_BTWCODE, MOR_AANTALCORRECTIE, MOR_OPMERKING, Nothing, Nothing}
            If (Not (parentMAGAZIJNONTVANGSTREGELSRowByMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL) Is Nothing) Then
                columnValuesArray(18) = parentMAGAZIJNONTVANGSTREGELSRowByMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL(0)
            End If
            rowMAGAZIJNONTVANGSTREGELRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMAGAZIJNONTVANGSTREGELRow)
            Return rowMAGAZIJNONTVANGSTREGELRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MAGAZIJNONTVANGSTREGELDataTable = CType(MyBase.Clone,MAGAZIJNONTVANGSTREGELDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MAGAZIJNONTVANGSTREGELDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMOR_SOORT = MyBase.Columns("MOR_SOORT")
            Me.columnMOR_ARTIKELNUMMER = MyBase.Columns("MOR_ARTIKELNUMMER")
            Me.columnMOR_ARTIKELEANCODE = MyBase.Columns("MOR_ARTIKELEANCODE")
            Me.columnMOR_ARTIKELNUMMERLEVERANCIER = MyBase.Columns("MOR_ARTIKELNUMMERLEVERANCIER")
            Me.columnMOR_BESTELNUMMER = MyBase.Columns("MOR_BESTELNUMMER")
            Me.columnMOR_BESTELREGELNUMMER = MyBase.Columns("MOR_BESTELREGELNUMMER")
            Me.columnMOR_PARTIJNUMMER = MyBase.Columns("MOR_PARTIJNUMMER")
            Me.columnMOR_INKOOPEENHEID = MyBase.Columns("MOR_INKOOPEENHEID")
            Me.columnMOR_VOORRAADEENHEDENININKOOPEENHEID = MyBase.Columns("MOR_VOORRAADEENHEDENININKOOPEENHEID")
            Me.columnMOR_AANTALONTVANGEN = MyBase.Columns("MOR_AANTALONTVANGEN")
            Me.columnMOR_INKOOPPRIJSPER = MyBase.Columns("MOR_INKOOPPRIJSPER")
            Me.columnMOR_PRIJS = MyBase.Columns("MOR_PRIJS")
            Me.columnMOR_KORTINGSBEDRAG = MyBase.Columns("MOR_KORTINGSBEDRAG")
            Me.columnMOR_KORTINGSPERCENTAGE = MyBase.Columns("MOR_KORTINGSPERCENTAGE")
            Me.columnMOR_BTWCODE = MyBase.Columns("MOR_BTWCODE")
            Me.columnMOR_AANTALCORRECTIE = MyBase.Columns("MOR_AANTALCORRECTIE")
            Me.columnMOR_OPMERKING = MyBase.Columns("MOR_OPMERKING")
            Me.columnMAGAZIJNONTVANGSTREGEL_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGEL_Id")
            Me.columnMAGAZIJNONTVANGSTREGELS_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGELS_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMOR_SOORT = New Global.System.Data.DataColumn("MOR_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_SOORT)
            Me.columnMOR_ARTIKELNUMMER = New Global.System.Data.DataColumn("MOR_ARTIKELNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_ARTIKELNUMMER)
            Me.columnMOR_ARTIKELEANCODE = New Global.System.Data.DataColumn("MOR_ARTIKELEANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_ARTIKELEANCODE)
            Me.columnMOR_ARTIKELNUMMERLEVERANCIER = New Global.System.Data.DataColumn("MOR_ARTIKELNUMMERLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_ARTIKELNUMMERLEVERANCIER)
            Me.columnMOR_BESTELNUMMER = New Global.System.Data.DataColumn("MOR_BESTELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_BESTELNUMMER)
            Me.columnMOR_BESTELREGELNUMMER = New Global.System.Data.DataColumn("MOR_BESTELREGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_BESTELREGELNUMMER)
            Me.columnMOR_PARTIJNUMMER = New Global.System.Data.DataColumn("MOR_PARTIJNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_PARTIJNUMMER)
            Me.columnMOR_INKOOPEENHEID = New Global.System.Data.DataColumn("MOR_INKOOPEENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_INKOOPEENHEID)
            Me.columnMOR_VOORRAADEENHEDENININKOOPEENHEID = New Global.System.Data.DataColumn("MOR_VOORRAADEENHEDENININKOOPEENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_VOORRAADEENHEDENININKOOPEENHEID)
            Me.columnMOR_AANTALONTVANGEN = New Global.System.Data.DataColumn("MOR_AANTALONTVANGEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_AANTALONTVANGEN)
            Me.columnMOR_INKOOPPRIJSPER = New Global.System.Data.DataColumn("MOR_INKOOPPRIJSPER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_INKOOPPRIJSPER)
            Me.columnMOR_PRIJS = New Global.System.Data.DataColumn("MOR_PRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_PRIJS)
            Me.columnMOR_KORTINGSBEDRAG = New Global.System.Data.DataColumn("MOR_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_KORTINGSBEDRAG)
            Me.columnMOR_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("MOR_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_KORTINGSPERCENTAGE)
            Me.columnMOR_BTWCODE = New Global.System.Data.DataColumn("MOR_BTWCODE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_BTWCODE)
            Me.columnMOR_AANTALCORRECTIE = New Global.System.Data.DataColumn("MOR_AANTALCORRECTIE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_AANTALCORRECTIE)
            Me.columnMOR_OPMERKING = New Global.System.Data.DataColumn("MOR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOR_OPMERKING)
            Me.columnMAGAZIJNONTVANGSTREGEL_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGEL_Id)
            Me.columnMAGAZIJNONTVANGSTREGELS_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGELS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAGAZIJNONTVANGSTREGEL_Id}, true))
            Me.columnMOR_SOORT.MaxLength = 3
            Me.columnMOR_ARTIKELNUMMER.MaxLength = 20
            Me.columnMOR_ARTIKELEANCODE.MaxLength = 14
            Me.columnMOR_ARTIKELNUMMERLEVERANCIER.MaxLength = 20
            Me.columnMOR_PARTIJNUMMER.MaxLength = 20
            Me.columnMOR_INKOOPEENHEID.MaxLength = 20
            Me.columnMAGAZIJNONTVANGSTREGEL_Id.AutoIncrement = true
            Me.columnMAGAZIJNONTVANGSTREGEL_Id.AllowDBNull = false
            Me.columnMAGAZIJNONTVANGSTREGEL_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMAGAZIJNONTVANGSTREGELRow() As MAGAZIJNONTVANGSTREGELRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTREGELRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTREGELRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MAGAZIJNONTVANGSTREGELRowChangedEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTREGELRowChanged(Me, New MAGAZIJNONTVANGSTREGELRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MAGAZIJNONTVANGSTREGELRowChangingEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTREGELRowChanging(Me, New MAGAZIJNONTVANGSTREGELRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MAGAZIJNONTVANGSTREGELRowDeletedEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTREGELRowDeleted(Me, New MAGAZIJNONTVANGSTREGELRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MAGAZIJNONTVANGSTREGELRowDeletingEvent) Is Nothing) Then
                RaiseEvent MAGAZIJNONTVANGSTREGELRowDeleting(Me, New MAGAZIJNONTVANGSTREGELRowChangeEvent(CType(e.Row,MAGAZIJNONTVANGSTREGELRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMAGAZIJNONTVANGSTREGELRow(ByVal row As MAGAZIJNONTVANGSTREGELRow)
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
            attribute2.FixedValue = "MAGAZIJNONTVANGSTREGELDataTable"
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
