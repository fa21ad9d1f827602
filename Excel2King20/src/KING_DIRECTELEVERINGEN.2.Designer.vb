Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIRECTELEVERINGKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGKOPRow)
        
        Private columnDLK_ONTVANGSTNUMMER As Global.System.Data.DataColumn
        
        Private columnDLK_LEVERANCIERNUMMER As Global.System.Data.DataColumn
        
        Private columnDLK_LEVERANCIEREANCODE As Global.System.Data.DataColumn
        
        Private columnDLK_ONTVANGSTDATUM As Global.System.Data.DataColumn
        
        Private columnDLK_VALUTA As Global.System.Data.DataColumn
        
        Private columnDLK_BEDRAG As Global.System.Data.DataColumn
        
        Private columnDLK_BETALINGSCONDITIE As Global.System.Data.DataColumn
        
        Private columnDLK_AANGEMAAKTDOOR As Global.System.Data.DataColumn
        
        Private columnDLK_AANGEMAAKTOP As Global.System.Data.DataColumn
        
        Private columnDLK_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnDLK_PAKBONNUMMERLEVERANCIER As Global.System.Data.DataColumn
        
        Private columnDLK_OPMERKING As Global.System.Data.DataColumn
        
        Private columnDLK_FACTUURBOEKINGMAKEN As Global.System.Data.DataColumn
        
        Private columnDLK_FACTUURNUMMER As Global.System.Data.DataColumn
        
        Private columnDLK_FACTUURDATUM As Global.System.Data.DataColumn
        
        Private columnDLK_VERVALDATUM As Global.System.Data.DataColumn
        
        Private columnDLK_BETALINGSKENMERK As Global.System.Data.DataColumn
        
        Private columnDIRECTELEVERING_Id As Global.System.Data.DataColumn
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DIRECTELEVERINGKOPRow
            Get
                Return CType(Me.Rows(index),DIRECTELEVERINGKOPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGKOPRowChanging As DIRECTELEVERINGKOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGKOPRowChanged As DIRECTELEVERINGKOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGKOPRowDeleting As DIRECTELEVERINGKOPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DIRECTELEVERINGKOPRowDeleted As DIRECTELEVERINGKOPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDIRECTELEVERINGKOPRow(ByVal row As DIRECTELEVERINGKOPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDIRECTELEVERINGKOPRow( _
                    ByVal DLK_ONTVANGSTNUMMER As Long,  _
                    ByVal DLK_LEVERANCIERNUMMER As Long,  _
                    ByVal DLK_LEVERANCIEREANCODE As String,  _
                    ByVal DLK_ONTVANGSTDATUM As Date,  _
                    ByVal DLK_VALUTA As String,  _
                    ByVal DLK_BEDRAG As Decimal,  _
                    ByVal DLK_BETALINGSCONDITIE As Long,  _
                    ByVal DLK_AANGEMAAKTDOOR As String,  _
                    ByVal DLK_AANGEMAAKTOP As Date,  _
                    ByVal DLK_OMSCHRIJVING As String,  _
                    ByVal DLK_PAKBONNUMMERLEVERANCIER As String,  _
                    ByVal DLK_OPMERKING As String,  _
                    ByVal DLK_FACTUURBOEKINGMAKEN As String,  _
                    ByVal DLK_FACTUURNUMMER As String,  _
                    ByVal DLK_FACTUURDATUM As Date,  _
                    ByVal DLK_VERVALDATUM As Date,  _
                    ByVal DLK_BETALINGSKENMERK As String,  _
                    ByVal parentDIRECTELEVERINGRowByDIRECTELEVERING_DIRECTELEVERINGKOP As DIRECTELEVERINGRow) As DIRECTELEVERINGKOPRow
            Dim rowDIRECTELEVERINGKOPRow As DIRECTELEVERINGKOPRow = CType(Me.NewRow,DIRECTELEVERINGKOPRow)
            Dim columnValuesArray() As Object = New Object() {DLK_ONTVANGSTNUMMER, DLK_LEVERANCIERNUMMER, DLK_LEVERANCIEREANCODE, DLK_ONTVANGSTDATUM, DLK_VALUTA, DLK_BEDRAG, DLK_BETALINGSCONDITIE, DLK_AANGEMAAKTDOOR, DLK_AANGEMAAKTOP, DLK_OMSCHRIJVING, DLK_PAKBONNUMMERLEVERANCIER, DLK_OPMERKING, DLK_FACTUURBOEKINGMAKEN, DLK_FACTUURNUMMER, DLK_FACTUURDATUM, DLK_VERVALDATUM, DLK_BETALINGSKENMERK, Nothing}
            If (Not (parentDIRECTELEVERINGRowByDIRECTELEVERING_DIRECTELEVERINGKOP) Is Nothing) Then
                columnValuesArray(17) = parentDIRECTELEVERINGRowByDIRECTELEVERING_DIRECTELEVERINGKOP(0)
            End If
            rowDIRECTELEVERINGKOPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDIRECTELEVERINGKOPRow)
            Return rowDIRECTELEVERINGKOPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DIRECTELEVERINGKOPDataTable = CType(MyBase.Clone,DIRECTELEVERINGKOPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DIRECTELEVERINGKOPDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDLK_ONTVANGSTNUMMER = MyBase.Columns("DLK_ONTVANGSTNUMMER")
            Me.columnDLK_LEVERANCIERNUMMER = MyBase.Columns("DLK_LEVERANCIERNUMMER")
            Me.columnDLK_LEVERANCIEREANCODE = MyBase.Columns("DLK_LEVERANCIEREANCODE")
            Me.columnDLK_ONTVANGSTDATUM = MyBase.Columns("DLK_ONTVANGSTDATUM")
            Me.columnDLK_VALUTA = MyBase.Columns("DLK_VALUTA")
            Me.columnDLK_BEDRAG = MyBase.Columns("DLK_BEDRAG")
            Me.columnDLK_BETALINGSCONDITIE = MyBase.Columns("DLK_BETALINGSCONDITIE")
            Me.columnDLK_AANGEMAAKTDOOR = MyBase.Columns("DLK_AANGEMAAKTDOOR")
            Me.columnDLK_AANGEMAAKTOP = MyBase.Columns("DLK_AANGEMAAKTOP")
            Me.columnDLK_OMSCHRIJVING = MyBase.Columns("DLK_OMSCHRIJVING")
            Me.columnDLK_PAKBONNUMMERLEVERANCIER = MyBase.Columns("DLK_PAKBONNUMMERLEVERANCIER")
            Me.columnDLK_OPMERKING = MyBase.Columns("DLK_OPMERKING")
            Me.columnDLK_FACTUURBOEKINGMAKEN = MyBase.Columns("DLK_FACTUURBOEKINGMAKEN")
            Me.columnDLK_FACTUURNUMMER = MyBase.Columns("DLK_FACTUURNUMMER")
            Me.columnDLK_FACTUURDATUM = MyBase.Columns("DLK_FACTUURDATUM")
            Me.columnDLK_VERVALDATUM = MyBase.Columns("DLK_VERVALDATUM")
            Me.columnDLK_BETALINGSKENMERK = MyBase.Columns("DLK_BETALINGSKENMERK")
            Me.columnDIRECTELEVERING_Id = MyBase.Columns("DIRECTELEVERING_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDLK_ONTVANGSTNUMMER = New Global.System.Data.DataColumn("DLK_ONTVANGSTNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_ONTVANGSTNUMMER)
            Me.columnDLK_LEVERANCIERNUMMER = New Global.System.Data.DataColumn("DLK_LEVERANCIERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_LEVERANCIERNUMMER)
            Me.columnDLK_LEVERANCIEREANCODE = New Global.System.Data.DataColumn("DLK_LEVERANCIEREANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_LEVERANCIEREANCODE)
            Me.columnDLK_ONTVANGSTDATUM = New Global.System.Data.DataColumn("DLK_ONTVANGSTDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_ONTVANGSTDATUM)
            Me.columnDLK_VALUTA = New Global.System.Data.DataColumn("DLK_VALUTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_VALUTA)
            Me.columnDLK_BEDRAG = New Global.System.Data.DataColumn("DLK_BEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_BEDRAG)
            Me.columnDLK_BETALINGSCONDITIE = New Global.System.Data.DataColumn("DLK_BETALINGSCONDITIE", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_BETALINGSCONDITIE)
            Me.columnDLK_AANGEMAAKTDOOR = New Global.System.Data.DataColumn("DLK_AANGEMAAKTDOOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_AANGEMAAKTDOOR)
            Me.columnDLK_AANGEMAAKTOP = New Global.System.Data.DataColumn("DLK_AANGEMAAKTOP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_AANGEMAAKTOP)
            Me.columnDLK_OMSCHRIJVING = New Global.System.Data.DataColumn("DLK_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_OMSCHRIJVING)
            Me.columnDLK_PAKBONNUMMERLEVERANCIER = New Global.System.Data.DataColumn("DLK_PAKBONNUMMERLEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_PAKBONNUMMERLEVERANCIER)
            Me.columnDLK_OPMERKING = New Global.System.Data.DataColumn("DLK_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_OPMERKING)
            Me.columnDLK_FACTUURBOEKINGMAKEN = New Global.System.Data.DataColumn("DLK_FACTUURBOEKINGMAKEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_FACTUURBOEKINGMAKEN)
            Me.columnDLK_FACTUURNUMMER = New Global.System.Data.DataColumn("DLK_FACTUURNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_FACTUURNUMMER)
            Me.columnDLK_FACTUURDATUM = New Global.System.Data.DataColumn("DLK_FACTUURDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_FACTUURDATUM)
            Me.columnDLK_VERVALDATUM = New Global.System.Data.DataColumn("DLK_VERVALDATUM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_VERVALDATUM)
            Me.columnDLK_BETALINGSKENMERK = New Global.System.Data.DataColumn("DLK_BETALINGSKENMERK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLK_BETALINGSKENMERK)
            Me.columnDIRECTELEVERING_Id = New Global.System.Data.DataColumn("DIRECTELEVERING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERING_Id)
            Me.columnDLK_LEVERANCIEREANCODE.MaxLength = 14
            Me.columnDLK_VALUTA.MaxLength = 3
            Me.columnDLK_AANGEMAAKTDOOR.MaxLength = 40
            Me.columnDLK_OMSCHRIJVING.MaxLength = 40
            Me.columnDLK_PAKBONNUMMERLEVERANCIER.MaxLength = 20
            Me.columnDLK_FACTUURNUMMER.MaxLength = 40
            Me.columnDLK_BETALINGSKENMERK.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDIRECTELEVERINGKOPRow() As DIRECTELEVERINGKOPRow
            Return CType(Me.NewRow,DIRECTELEVERINGKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGKOPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGKOPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DIRECTELEVERINGKOPRowChangedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGKOPRowChanged(Me, New DIRECTELEVERINGKOPRowChangeEvent(CType(e.Row,DIRECTELEVERINGKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DIRECTELEVERINGKOPRowChangingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGKOPRowChanging(Me, New DIRECTELEVERINGKOPRowChangeEvent(CType(e.Row,DIRECTELEVERINGKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DIRECTELEVERINGKOPRowDeletedEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGKOPRowDeleted(Me, New DIRECTELEVERINGKOPRowChangeEvent(CType(e.Row,DIRECTELEVERINGKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DIRECTELEVERINGKOPRowDeletingEvent) Is Nothing) Then
                RaiseEvent DIRECTELEVERINGKOPRowDeleting(Me, New DIRECTELEVERINGKOPRowChangeEvent(CType(e.Row,DIRECTELEVERINGKOPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDIRECTELEVERINGKOPRow(ByVal row As DIRECTELEVERINGKOPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_DIRECTELEVERINGEN = New KING_DIRECTELEVERINGEN()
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
            attribute2.FixedValue = "DIRECTELEVERINGKOPDataTable"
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
    Partial Public Class DIRECTELEVERINGREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGREGELSRow)
        
        Private columnDIRECTELEVERINGREGELS_Id As Global.System.Data.DataColumn
        
        Private columnDIRECTELEVERING_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERINGREGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
