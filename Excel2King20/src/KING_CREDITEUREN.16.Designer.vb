Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_BANKREKENINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_BANKREKENINGRow)
        
        Private columnBANK_REKENINGNUMMER As Global.System.Data.DataColumn
        
        Private columnBANK_REKENINGHOUDER As Global.System.Data.DataColumn
        
        Private columnBANK_ADRES As Global.System.Data.DataColumn
        
        Private columnBANK_POSTCODE As Global.System.Data.DataColumn
        
        Private columnBANK_WOONPLAATS As Global.System.Data.DataColumn
        
        Private columnBANK_LANDCODE As Global.System.Data.DataColumn
        
        Private columnBANK_ISDEFAULTREKENING As Global.System.Data.DataColumn
        
        Private columnBANK_ISBETALINGSOPDRACHTENREKENING As Global.System.Data.DataColumn
        
        Private columnBANK_ISZUIVEREREKENING As Global.System.Data.DataColumn
        
        Private columnBANK_ISBINNENLAND As Global.System.Data.DataColumn
        
        Private columnBANK_BIC As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORNAAM As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORADRES As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORPOSTCODE As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORPLAATS As Global.System.Data.DataColumn
        
        Private columnBANK_KANTOORLANDCODE As Global.System.Data.DataColumn
        
        Private columnBANK_OPMERKING As Global.System.Data.DataColumn
        
        Private columnBANK_SOORTOPDRACHT As Global.System.Data.DataColumn
        
        Private columnBANK_SOORTUITVOERING As Global.System.Data.DataColumn
        
        Private columnBANK_KOSTENBINNENLAND As Global.System.Data.DataColumn
        
        Private columnBANK_KOSTENBUITENLAND As Global.System.Data.DataColumn
        
        Private columnBANK_INSTRUCTIE1 As Global.System.Data.DataColumn
        
        Private columnBANK_INSTRUCTIE2 As Global.System.Data.DataColumn
        
        Private columnBANK_INSTRUCTIE3 As Global.System.Data.DataColumn
        
        Private columnBANK_INSTRUCTIE4 As Global.System.Data.DataColumn
        
        Private columnNAW_BANKREKENINGEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BANK_KOSTENBUITENLANDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_KOSTENBUITENLAND
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BANK_INSTRUCTIE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INSTRUCTIE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BANK_INSTRUCTIE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INSTRUCTIE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BANK_INSTRUCTIE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INSTRUCTIE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BANK_INSTRUCTIE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INSTRUCTIE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAW_BANKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENINGEN_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAW_BANKREKENINGRow
            Get
                Return CType(Me.Rows(index),NAW_BANKREKENINGRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGRowChanging As NAW_BANKREKENINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGRowChanged As NAW_BANKREKENINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGRowDeleting As NAW_BANKREKENINGRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGRowDeleted As NAW_BANKREKENINGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_BANKREKENINGRow(ByVal row As NAW_BANKREKENINGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_BANKREKENINGRow(ByVal BANK_REKENINGNUMMER As String, ByVal BANK_REKENINGHOUDER As String, ByVal BANK_ADRES As String, ByVal BANK_POSTCODE As String, ByVal BANK_WOONPLAATS As String, ByVal BANK_LANDCODE As String, ByVal BANK_ISDEFAULTREKENING As String, ByVal BANK_ISBETALINGSOPDRACHTENREKENING As String, ByVal BANK_ISZUIVEREREKENING As String, ByVal BANK_ISBINNENLAND As String, ByVal BANK_BIC As String, ByVal BANK_KANTOORNAAM As String, ByVal BANK_KANTOORADRES As String, ByVal BANK_KANTOORPOSTCODE As String, ByVal BANK_KANTOORPLAATS As String, ByVal BANK_KANTOORLANDCODE As String, ByVal BANK_OPMERKING As String, ByVal BANK_SOORTOPDRACHT As String, ByVal BANK_SOORTUITVOERING As String, ByVal BANK_KOSTENBINNENLAND As String, ByVal BANK_KOSTENBUITENLAND As String, ByVal BANK_INSTRUCTIE1 As String, ByVal BANK_INSTRUCTIE2 As String, ByVal BANK_INSTRUCTIE3 As String, ByVal BANK_INSTRUCTIE4 As String, ByVal parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING As NAW_BANKREKENINGENRow) As NAW_BANKREKENINGRow
            Dim rowNAW_BANKREKENINGRow As NAW_BANKREKENINGRow = CType(Me.NewRow,NAW_BANKREKENINGRow)
            Dim columnValuesArray() As Object = New Object() {BANK_REKENINGNUMMER, BANK_REKENINGHOUDER, BANK_ADRES, BANK_POSTCODE, BANK_WOONPLAATS, BANK_LANDCODE, BANK_ISDEFAULTREKENING, BANK_ISBETALINGSOPDRACHTENREKENING, BANK_ISZUIVEREREKENING, BANK_ISBINNENLAND, BANK_BIC, BANK_KANTOORNAAM, BANK_KANTOORADRES, BANK_KANTOORPOSTCODE, BANK_KANTOORPLAATS, BANK_KANTOORLANDCODE, BANK_OPMERKING, BANK_SOORTOPDRACHT, BANK_SOORTUITVOERING, BANK_KOSTENBINNENLAND, BANK_KOSTENBUITENLAND, BANK_INSTRUCTIE1, BANK_INSTRUCTIE2, BANK_INSTRUCTIE3, BANK_INSTRUCTIE4, Nothing}
            If (Not (parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING) Is Nothing) Then
                columnValuesArray(25) = parentNAW_BANKREKENINGENRowByNAW_BANKREKENINGEN_NAW_BANKREKENING(0)
            End If
            rowNAW_BANKREKENINGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_BANKREKENINGRow)
            Return rowNAW_BANKREKENINGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NAW_BANKREKENINGDataTable = CType(MyBase.Clone,NAW_BANKREKENINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NAW_BANKREKENINGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBANK_REKENINGNUMMER = MyBase.Columns("BANK_REKENINGNUMMER")
            Me.columnBANK_REKENINGHOUDER = MyBase.Columns("BANK_REKENINGHOUDER")
            Me.columnBANK_ADRES = MyBase.Columns("BANK_ADRES")
            Me.columnBANK_POSTCODE = MyBase.Columns("BANK_POSTCODE")
            Me.columnBANK_WOONPLAATS = MyBase.Columns("BANK_WOONPLAATS")
            Me.columnBANK_LANDCODE = MyBase.Columns("BANK_LANDCODE")
            Me.columnBANK_ISDEFAULTREKENING = MyBase.Columns("BANK_ISDEFAULTREKENING")
            Me.columnBANK_ISBETALINGSOPDRACHTENREKENING = MyBase.Columns("BANK_ISBETALINGSOPDRACHTENREKENING")
            Me.columnBANK_ISZUIVEREREKENING = MyBase.Columns("BANK_ISZUIVEREREKENING")
            Me.columnBANK_ISBINNENLAND = MyBase.Columns("BANK_ISBINNENLAND")
            Me.columnBANK_BIC = MyBase.Columns("BANK_BIC")
            Me.columnBANK_KANTOORNAAM = MyBase.Columns("BANK_KANTOORNAAM")
            Me.columnBANK_KANTOORADRES = MyBase.Columns("BANK_KANTOORADRES")
            Me.columnBANK_KANTOORPOSTCODE = MyBase.Columns("BANK_KANTOORPOSTCODE")
            Me.columnBANK_KANTOORPLAATS = MyBase.Columns("BANK_KANTOORPLAATS")
            Me.columnBANK_KANTOORLANDCODE = MyBase.Columns("BANK_KANTOORLANDCODE")
            Me.columnBANK_OPMERKING = MyBase.Columns("BANK_OPMERKING")
            Me.columnBANK_SOORTOPDRACHT = MyBase.Columns("BANK_SOORTOPDRACHT")
            Me.columnBANK_SOORTUITVOERING = MyBase.Columns("BANK_SOORTUITVOERING")
            Me.columnBANK_KOSTENBINNENLAND = MyBase.Columns("BANK_KOSTENBINNENLAND")
            Me.columnBANK_KOSTENBUITENLAND = MyBase.Columns("BANK_KOSTENBUITENLAND")
            Me.columnBANK_INSTRUCTIE1 = MyBase.Columns("BANK_INSTRUCTIE1")
            Me.columnBANK_INSTRUCTIE2 = MyBase.Columns("BANK_INSTRUCTIE2")
            Me.columnBANK_INSTRUCTIE3 = MyBase.Columns("BANK_INSTRUCTIE3")
            Me.columnBANK_INSTRUCTIE4 = MyBase.Columns("BANK_INSTRUCTIE4")
            Me.columnNAW_BANKREKENINGEN_Id = MyBase.Columns("NAW_BANKREKENINGEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBANK_REKENINGNUMMER = New Global.System.Data.DataColumn("BANK_REKENINGNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_REKENINGNUMMER)
            Me.columnBANK_REKENINGHOUDER = New Global.System.Data.DataColumn("BANK_REKENINGHOUDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_REKENINGHOUDER)
            Me.columnBANK_ADRES = New Global.System.Data.DataColumn("BANK_ADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ADRES)
            Me.columnBANK_POSTCODE = New Global.System.Data.DataColumn("BANK_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_POSTCODE)
            Me.columnBANK_WOONPLAATS = New Global.System.Data.DataColumn("BANK_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_WOONPLAATS)
            Me.columnBANK_LANDCODE = New Global.System.Data.DataColumn("BANK_LANDCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_LANDCODE)
            Me.columnBANK_ISDEFAULTREKENING = New Global.System.Data.DataColumn("BANK_ISDEFAULTREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISDEFAULTREKENING)
            Me.columnBANK_ISBETALINGSOPDRACHTENREKENING = New Global.System.Data.DataColumn("BANK_ISBETALINGSOPDRACHTENREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISBETALINGSOPDRACHTENREKENING)
            Me.columnBANK_ISZUIVEREREKENING = New Global.System.Data.DataColumn("BANK_ISZUIVEREREKENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISZUIVEREREKENING)
            Me.columnBANK_ISBINNENLAND = New Global.System.Data.DataColumn("BANK_ISBINNENLAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_ISBINNENLAND)
            Me.columnBANK_BIC = New Global.System.Data.DataColumn("BANK_BIC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_BIC)
            Me.columnBANK_KANTOORNAAM = New Global.System.Data.DataColumn("BANK_KANTOORNAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORNAAM)
            Me.columnBANK_KANTOORADRES = New Global.System.Data.DataColumn("BANK_KANTOORADRES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORADRES)
            Me.columnBANK_KANTOORPOSTCODE = New Global.System.Data.DataColumn("BANK_KANTOORPOSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORPOSTCODE)
            Me.columnBANK_KANTOORPLAATS = New Global.System.Data.DataColumn("BANK_KANTOORPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORPLAATS)
            Me.columnBANK_KANTOORLANDCODE = New Global.System.Data.DataColumn("BANK_KANTOORLANDCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KANTOORLANDCODE)
            Me.columnBANK_OPMERKING = New Global.System.Data.DataColumn("BANK_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_OPMERKING)
            Me.columnBANK_SOORTOPDRACHT = New Global.System.Data.DataColumn("BANK_SOORTOPDRACHT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_SOORTOPDRACHT)
            Me.columnBANK_SOORTUITVOERING = New Global.System.Data.DataColumn("BANK_SOORTUITVOERING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_SOORTUITVOERING)
            Me.columnBANK_KOSTENBINNENLAND = New Global.System.Data.DataColumn("BANK_KOSTENBINNENLAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KOSTENBINNENLAND)
            Me.columnBANK_KOSTENBUITENLAND = New Global.System.Data.DataColumn("BANK_KOSTENBUITENLAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_KOSTENBUITENLAND)
            Me.columnBANK_INSTRUCTIE1 = New Global.System.Data.DataColumn("BANK_INSTRUCTIE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_INSTRUCTIE1)
            Me.columnBANK_INSTRUCTIE2 = New Global.System.Data.DataColumn("BANK_INSTRUCTIE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_INSTRUCTIE2)
            Me.columnBANK_INSTRUCTIE3 = New Global.System.Data.DataColumn("BANK_INSTRUCTIE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_INSTRUCTIE3)
            Me.columnBANK_INSTRUCTIE4 = New Global.System.Data.DataColumn("BANK_INSTRUCTIE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_INSTRUCTIE4)
            Me.columnNAW_BANKREKENINGEN_Id = New Global.System.Data.DataColumn("NAW_BANKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENINGEN_Id)
            Me.columnBANK_REKENINGNUMMER.AllowDBNull = false
            Me.columnBANK_REKENINGNUMMER.MaxLength = 34
            Me.columnBANK_REKENINGHOUDER.MaxLength = 70
            Me.columnBANK_ADRES.MaxLength = 70
            Me.columnBANK_POSTCODE.MaxLength = 70
            Me.columnBANK_WOONPLAATS.MaxLength = 70
            Me.columnBANK_LANDCODE.MaxLength = 3
            Me.columnBANK_BIC.MaxLength = 11
            Me.columnBANK_KANTOORNAAM.MaxLength = 70
            Me.columnBANK_KANTOORADRES.MaxLength = 70
            Me.columnBANK_KANTOORPOSTCODE.MaxLength = 70
            Me.columnBANK_KANTOORPLAATS.MaxLength = 70
            Me.columnBANK_KANTOORLANDCODE.MaxLength = 3
            Me.columnBANK_SOORTOPDRACHT.MaxLength = 1
            Me.columnBANK_SOORTUITVOERING.MaxLength = 1
            Me.columnBANK_KOSTENBINNENLAND.MaxLength = 1
            Me.columnBANK_KOSTENBUITENLAND.MaxLength = 1
            Me.columnBANK_INSTRUCTIE1.MaxLength = 2
            Me.columnBANK_INSTRUCTIE2.MaxLength = 2
            Me.columnBANK_INSTRUCTIE3.MaxLength = 2
            Me.columnBANK_INSTRUCTIE4.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_BANKREKENINGRow() As NAW_BANKREKENINGRow
            Return CType(Me.NewRow,NAW_BANKREKENINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_BANKREKENINGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_BANKREKENINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NAW_BANKREKENINGRowChangedEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowChanged(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAW_BANKREKENINGRowChangingEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowChanging(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAW_BANKREKENINGRowDeletedEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowDeleted(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAW_BANKREKENINGRowDeletingEvent) Is Nothing) Then
                RaiseEvent NAW_BANKREKENINGRowDeleting(Me, New NAW_BANKREKENINGRowChangeEvent(CType(e.Row,NAW_BANKREKENINGRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_BANKREKENINGRow(ByVal row As NAW_BANKREKENINGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
