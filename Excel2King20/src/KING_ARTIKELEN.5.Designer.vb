Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ART_VERKOOPEENHEIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VERKOOPEENHEIDRow)
        
        Private columnART_VERKOOPEENHEID_VERKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_AANTAL_IN_EENHEID As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_EANCODE As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_DECIMALEN_AANTAL As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_GEWICHT_PER As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_GEWICHT As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_VOLUME_PER As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_VOLUME As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_PRIJZEN_PER As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_VERKOOPPRIJS As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_STAFFELTABEL As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_KORTINGSBEDRAG As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEID_ADVIESPRIJS As Global.System.Data.DataColumn
        
        Private columnART_VERKOOPEENHEDEN_Id As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_VERKOOPEENHEIDRowChanging As ART_VERKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_VERKOOPEENHEIDRowChanged As ART_VERKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_VERKOOPEENHEIDRowDeleting As ART_VERKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_VERKOOPEENHEIDRowDeleted As ART_VERKOOPEENHEIDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddART_VERKOOPEENHEIDRow(ByVal ART_VERKOOPEENHEID_VERKOOPEENHEID As String, ByVal ART_VERKOOPEENHEID_AANTAL_IN_EENHEID As Decimal, ByVal ART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN As String, ByVal ART_VERKOOPEENHEID_EANCODE As String, ByVal ART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP As String, ByVal ART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID As String, ByVal ART_VERKOOPEENHEID_DECIMALEN_AANTAL As Long, ByVal ART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME As String, ByVal ART_VERKOOPEENHEID_GEWICHT_PER As Decimal, ByVal ART_VERKOOPEENHEID_GEWICHT As Decimal, ByVal ART_VERKOOPEENHEID_VOLUME_PER As Decimal, ByVal ART_VERKOOPEENHEID_VOLUME As Decimal, ByVal ART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS As String, ByVal ART_VERKOOPEENHEID_PRIJZEN_PER As String, ByVal ART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW As String, ByVal ART_VERKOOPEENHEID_VERKOOPPRIJS As Decimal, ByVal ART_VERKOOPEENHEID_STAFFELTABEL As String, ByVal ART_VERKOOPEENHEID_KORTINGSPERCENTAGE As Decimal, ByVal ART_VERKOOPEENHEID_KORTINGSBEDRAG As Decimal, ByVal ART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW As String, ByVal ART_VERKOOPEENHEID_ADVIESPRIJS As Decimal, ByVal parentART_VERKOOPEENHEDENRowByART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID As ART_VERKOOPEENHEDENRow) As ART_VERKOOPEENHEIDRow
            Dim rowART_VERKOOPEENHEIDRow As ART_VERKOOPEENHEIDRow = CType(Me.NewRow,ART_VERKOOPEENHEIDRow)
            Dim columnValuesArray() As Object = New Object() {ART_VERKOOPEENHEID_VERKOOPEENHEID, ART_VERKOOPEENHEID_AANTAL_IN_EENHEID, ART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN, ART_VERKOOPEENHEID_EANCODE, ART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP, ART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID, ART_VERKOOPEENHEID_DECIMALEN_AANTAL, ART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME, ART_VERKOOPEENHEID_GEWICHT_PER, ART_VERKOOPEENHEID_GEWICHT, ART_VERKOOPEENHEID_VOLUME_PER, ART_VERKOOPEENHEID_VOLUME, ART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS, ART_VERKOOPEENHEID_PRIJZEN_PER, ART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW, ART_VERKOOPEENHEID_VERKOOPPRIJS, ART_VERKOOPEENHEID_STAFFELTABEL, ART_VERKOOPEENHEID_KORTINGSPERCENTAGE, ART_VERKOOPEENHEID_KORTINGSBEDRAG, ART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW, ART_VERKOOPEENHEID_ADVIESPRIJS, Nothing}
            If (Not (parentART_VERKOOPEENHEDENRowByART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID) Is Nothing) Then
                columnValuesArray(21) = parentART_VERKOOPEENHEDENRowByART_VERKOOPEENHEDEN_ART_VERKOOPEENHEID(0)
            End If
            rowART_VERKOOPEENHEIDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowART_VERKOOPEENHEIDRow)
            Return rowART_VERKOOPEENHEIDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VERKOOPEENHEIDDataTable = CType(MyBase.Clone,ART_VERKOOPEENHEIDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VERKOOPEENHEIDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnART_VERKOOPEENHEID_VERKOOPEENHEID = MyBase.Columns("ART_VERKOOPEENHEID_VERKOOPEENHEID")
            Me.columnART_VERKOOPEENHEID_AANTAL_IN_EENHEID = MyBase.Columns("ART_VERKOOPEENHEID_AANTAL_IN_EENHEID")
            Me.columnART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN = MyBase.Columns("ART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN")
            Me.columnART_VERKOOPEENHEID_EANCODE = MyBase.Columns("ART_VERKOOPEENHEID_EANCODE")
            Me.columnART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP = MyBase.Columns("ART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP")
            Me.columnART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID = MyBase.Columns("ART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID")
            Me.columnART_VERKOOPEENHEID_DECIMALEN_AANTAL = MyBase.Columns("ART_VERKOOPEENHEID_DECIMALEN_AANTAL")
            Me.columnART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME = MyBase.Columns("ART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME")
            Me.columnART_VERKOOPEENHEID_GEWICHT_PER = MyBase.Columns("ART_VERKOOPEENHEID_GEWICHT_PER")
            Me.columnART_VERKOOPEENHEID_GEWICHT = MyBase.Columns("ART_VERKOOPEENHEID_GEWICHT")
            Me.columnART_VERKOOPEENHEID_VOLUME_PER = MyBase.Columns("ART_VERKOOPEENHEID_VOLUME_PER")
            Me.columnART_VERKOOPEENHEID_VOLUME = MyBase.Columns("ART_VERKOOPEENHEID_VOLUME")
            Me.columnART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS = MyBase.Columns("ART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS")
            Me.columnART_VERKOOPEENHEID_PRIJZEN_PER = MyBase.Columns("ART_VERKOOPEENHEID_PRIJZEN_PER")
            Me.columnART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW = MyBase.Columns("ART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW")
            Me.columnART_VERKOOPEENHEID_VERKOOPPRIJS = MyBase.Columns("ART_VERKOOPEENHEID_VERKOOPPRIJS")
            Me.columnART_VERKOOPEENHEID_STAFFELTABEL = MyBase.Columns("ART_VERKOOPEENHEID_STAFFELTABEL")
            Me.columnART_VERKOOPEENHEID_KORTINGSPERCENTAGE = MyBase.Columns("ART_VERKOOPEENHEID_KORTINGSPERCENTAGE")
            Me.columnART_VERKOOPEENHEID_KORTINGSBEDRAG = MyBase.Columns("ART_VERKOOPEENHEID_KORTINGSBEDRAG")
            Me.columnART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW = MyBase.Columns("ART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW")
            Me.columnART_VERKOOPEENHEID_ADVIESPRIJS = MyBase.Columns("ART_VERKOOPEENHEID_ADVIESPRIJS")
            Me.columnART_VERKOOPEENHEDEN_Id = MyBase.Columns("ART_VERKOOPEENHEDEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnART_VERKOOPEENHEID_VERKOOPEENHEID = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_VERKOOPEENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_VERKOOPEENHEID)
            Me.columnART_VERKOOPEENHEID_AANTAL_IN_EENHEID = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_AANTAL_IN_EENHEID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_AANTAL_IN_EENHEID)
            Me.columnART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_AANTAL_KAN_VERSCHILLEN)
            Me.columnART_VERKOOPEENHEID_EANCODE = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_EANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_EANCODE)
            Me.columnART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_IS_GEBLOKKEERD_VOOR_VERKOOP)
            Me.columnART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_IS_STANDAARD_VERKOOPEENHEID)
            Me.columnART_VERKOOPEENHEID_DECIMALEN_AANTAL = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_DECIMALEN_AANTAL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_DECIMALEN_AANTAL)
            Me.columnART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_HEEFT_AFWIJKEND_GEWICHT_VOLUME)
            Me.columnART_VERKOOPEENHEID_GEWICHT_PER = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_GEWICHT_PER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_GEWICHT_PER)
            Me.columnART_VERKOOPEENHEID_GEWICHT = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_GEWICHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_GEWICHT)
            Me.columnART_VERKOOPEENHEID_VOLUME_PER = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_VOLUME_PER", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_VOLUME_PER)
            Me.columnART_VERKOOPEENHEID_VOLUME = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_VOLUME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_VOLUME)
            Me.columnART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_HEEFT_APARTE_VERKOOPPRIJS)
            Me.columnART_VERKOOPEENHEID_PRIJZEN_PER = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_PRIJZEN_PER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_PRIJZEN_PER)
            Me.columnART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_IS_VERKOOPPRIJS_INCLUSIEF_BTW)
            Me.columnART_VERKOOPEENHEID_VERKOOPPRIJS = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_VERKOOPPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_VERKOOPPRIJS)
            Me.columnART_VERKOOPEENHEID_STAFFELTABEL = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_STAFFELTABEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_STAFFELTABEL)
            Me.columnART_VERKOOPEENHEID_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_KORTINGSPERCENTAGE)
            Me.columnART_VERKOOPEENHEID_KORTINGSBEDRAG = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_KORTINGSBEDRAG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_KORTINGSBEDRAG)
            Me.columnART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_IS_ADVIESPRIJS_INCLUSIEF_BTW)
            Me.columnART_VERKOOPEENHEID_ADVIESPRIJS = New Global.System.Data.DataColumn("ART_VERKOOPEENHEID_ADVIESPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEID_ADVIESPRIJS)
            Me.columnART_VERKOOPEENHEDEN_Id = New Global.System.Data.DataColumn("ART_VERKOOPEENHEDEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEDEN_Id)
            Me.columnART_VERKOOPEENHEID_VERKOOPEENHEID.AllowDBNull = false
            Me.columnART_VERKOOPEENHEID_VERKOOPEENHEID.MaxLength = 20
            Me.columnART_VERKOOPEENHEID_EANCODE.MaxLength = 14
            Me.columnART_VERKOOPEENHEID_STAFFELTABEL.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewART_VERKOOPEENHEIDRow() As ART_VERKOOPEENHEIDRow
            Return CType(Me.NewRow,ART_VERKOOPEENHEIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VERKOOPEENHEIDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VERKOOPEENHEIDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VERKOOPEENHEIDRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEIDRowChanged(Me, New ART_VERKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VERKOOPEENHEIDRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEIDRowChanging(Me, New ART_VERKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VERKOOPEENHEIDRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEIDRowDeleted(Me, New ART_VERKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VERKOOPEENHEIDRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEIDRowDeleting(Me, New ART_VERKOOPEENHEIDRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEIDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveART_VERKOOPEENHEIDRow(ByVal row As ART_VERKOOPEENHEIDRow)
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
            attribute2.FixedValue = "ART_VERKOOPEENHEIDDataTable"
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
    Partial Public Class ART_INKOOPGEGEVENSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPGEGEVENSRow)
        
        Private columnART_INKOOPGEGEVENS_Id As Global.System.Data.DataColumn
        
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_INKOOPGEGEVENS"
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
        Public ReadOnly Property ART_INKOOPGEGEVENS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPGEGEVENS_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ART_INKOOPGEGEVENSRow
            Get
                Return CType(Me.Rows(index),ART_INKOOPGEGEVENSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPGEGEVENSRowChanging As ART_INKOOPGEGEVENSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPGEGEVENSRowChanged As ART_INKOOPGEGEVENSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPGEGEVENSRowDeleting As ART_INKOOPGEGEVENSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ART_INKOOPGEGEVENSRowDeleted As ART_INKOOPGEGEVENSRowChangeEventHandler
        
    End Class
    
End Class
