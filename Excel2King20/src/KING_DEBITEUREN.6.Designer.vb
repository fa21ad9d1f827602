Option Strict Off
Option Explicit On

Partial Public Class KING_DEBITEUREN
    Inherits Global.System.Data.DataSet

    Partial Public Class DEBITEURENDataTable
        Inherits Global.System.Data.TypedTableBase(Of DEBITEURENRow)

        Private columnDEBITEUREN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DEBITEUREN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DEBITEUREN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUREN_Id
            End Get
        End Property

        Public Event DEBITEURENRowChanging As DEBITEURENRowChangeEventHandler
        Public Event DEBITEURENRowChanged As DEBITEURENRowChangeEventHandler
        Public Event DEBITEURENRowDeleting As DEBITEURENRowChangeEventHandler
        Public Event DEBITEURENRowDeleted As DEBITEURENRowChangeEventHandler

        Public Overloads Sub AddDEBITEURENRow(ByVal row As DEBITEURENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDEBITEUREN_Id = MyBase.Columns("DEBITEUREN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDEBITEUREN_Id = New Global.System.Data.DataColumn("DEBITEUREN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUREN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDEBITEUREN_Id}, true))
            Me.columnDEBITEUREN_Id.AutoIncrement = true
            Me.columnDEBITEUREN_Id.AllowDBNull = false
            Me.columnDEBITEUREN_Id.Unique = true
        End Sub

        Public Function NewDEBITEURENRow() As DEBITEURENRow
            Return CType(Me.NewRow,DEBITEURENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DEBITEURENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DEBITEURENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DEBITEURENRowChanged(Me, New DEBITEURENRowChangeEvent(CType(e.Row,DEBITEURENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DEBITEURENRowChanging(Me, New DEBITEURENRowChangeEvent(CType(e.Row,DEBITEURENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DEBITEURENRowDeleted(Me, New DEBITEURENRowChangeEvent(CType(e.Row,DEBITEURENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DEBITEURENRowDeleting(Me, New DEBITEURENRowChangeEvent(CType(e.Row,DEBITEURENRow), e.Action))
        End Sub

        Public Sub RemoveDEBITEURENRow(ByVal row As DEBITEURENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ' No source holds this table's columns: NAW_WEBWINKEL_ID is inferred from the table name and ORK_WEBWINKEL_ID of KING_ORDERS.
    Partial Public Class NAW_WEBWINKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_WEBWINKELRow)

        Private columnNAW_WEBWINKEL_ID As Global.System.Data.DataColumn
        Private columnNAW_WEBWINKELS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_WEBWINKEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_WEBWINKELS_Id
            End Get
        End Property

        Public Event NAW_WEBWINKELRowChanging As NAW_WEBWINKELRowChangeEventHandler
        Public Event NAW_WEBWINKELRowChanged As NAW_WEBWINKELRowChangeEventHandler
        Public Event NAW_WEBWINKELRowDeleting As NAW_WEBWINKELRowChangeEventHandler
        Public Event NAW_WEBWINKELRowDeleted As NAW_WEBWINKELRowChangeEventHandler

        Public Overloads Sub AddNAW_WEBWINKELRow(ByVal row As NAW_WEBWINKELRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_WEBWINKEL_ID = MyBase.Columns("NAW_WEBWINKEL_ID")
            Me.columnNAW_WEBWINKELS_Id = MyBase.Columns("NAW_WEBWINKELS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_WEBWINKEL_ID = New Global.System.Data.DataColumn("NAW_WEBWINKEL_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_WEBWINKEL_ID)
            Me.columnNAW_WEBWINKELS_Id = New Global.System.Data.DataColumn("NAW_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_WEBWINKELS_Id)
            Me.columnNAW_WEBWINKEL_ID.MaxLength = 20
        End Sub

        Public Function NewNAW_WEBWINKELRow() As NAW_WEBWINKELRow
            Return CType(Me.NewRow,NAW_WEBWINKELRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_WEBWINKELRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_WEBWINKELRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_WEBWINKELRowChanged(Me, New NAW_WEBWINKELRowChangeEvent(CType(e.Row,NAW_WEBWINKELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_WEBWINKELRowChanging(Me, New NAW_WEBWINKELRowChangeEvent(CType(e.Row,NAW_WEBWINKELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_WEBWINKELRowDeleted(Me, New NAW_WEBWINKELRowChangeEvent(CType(e.Row,NAW_WEBWINKELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_WEBWINKELRowDeleting(Me, New NAW_WEBWINKELRowChangeEvent(CType(e.Row,NAW_WEBWINKELRow), e.Action))
        End Sub

        Public Sub RemoveNAW_WEBWINKELRow(ByVal row As NAW_WEBWINKELRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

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
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VESTIGINGADRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_VESTIGINGADRESRowChanging As NAW_VESTIGINGADRESRowChangeEventHandler
        Public Event NAW_VESTIGINGADRESRowChanged As NAW_VESTIGINGADRESRowChangeEventHandler
        Public Event NAW_VESTIGINGADRESRowDeleting As NAW_VESTIGINGADRESRowChangeEventHandler
        Public Event NAW_VESTIGINGADRESRowDeleted As NAW_VESTIGINGADRESRowChangeEventHandler

        Public Overloads Sub AddNAW_VESTIGINGADRESRow(ByVal row As NAW_VESTIGINGADRESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnADR_NAAM1 = MyBase.Columns("ADR_NAAM1")
            Me.columnADR_NAAM2 = MyBase.Columns("ADR_NAAM2")
            Me.columnADR_STRAAT = MyBase.Columns("ADR_STRAAT")
            Me.columnADR_HUISNUMMER = MyBase.Columns("ADR_HUISNUMMER")
            Me.columnADR_POSTCODE = MyBase.Columns("ADR_POSTCODE")
            Me.columnADR_WOONPLAATS = MyBase.Columns("ADR_WOONPLAATS")
            Me.columnADR_LAND = MyBase.Columns("ADR_LAND")
            Me.columnADR_EMAIL = MyBase.Columns("ADR_EMAIL")
            Me.columnADR_TELEFOON = MyBase.Columns("ADR_TELEFOON")
            Me.columnADR_TELEFOON2 = MyBase.Columns("ADR_TELEFOON2")
            Me.columnADR_TELEFAX = MyBase.Columns("ADR_TELEFAX")
            Me.columnADR_EAN = MyBase.Columns("ADR_EAN")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnADR_NAAM1 = New Global.System.Data.DataColumn("ADR_NAAM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM1)
            Me.columnADR_NAAM2 = New Global.System.Data.DataColumn("ADR_NAAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM2)
            Me.columnADR_STRAAT = New Global.System.Data.DataColumn("ADR_STRAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_STRAAT)
            Me.columnADR_HUISNUMMER = New Global.System.Data.DataColumn("ADR_HUISNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_HUISNUMMER)
            Me.columnADR_POSTCODE = New Global.System.Data.DataColumn("ADR_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_POSTCODE)
            Me.columnADR_WOONPLAATS = New Global.System.Data.DataColumn("ADR_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_WOONPLAATS)
            Me.columnADR_LAND = New Global.System.Data.DataColumn("ADR_LAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_LAND)
            Me.columnADR_EMAIL = New Global.System.Data.DataColumn("ADR_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EMAIL)
            Me.columnADR_TELEFOON = New Global.System.Data.DataColumn("ADR_TELEFOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON)
            Me.columnADR_TELEFOON2 = New Global.System.Data.DataColumn("ADR_TELEFOON2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON2)
            Me.columnADR_TELEFAX = New Global.System.Data.DataColumn("ADR_TELEFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFAX)
            Me.columnADR_EAN = New Global.System.Data.DataColumn("ADR_EAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EAN)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.columnADR_NAAM1.MaxLength = 40
            Me.columnADR_NAAM2.MaxLength = 40
            Me.columnADR_STRAAT.MaxLength = 40
            Me.columnADR_HUISNUMMER.MaxLength = 10
            Me.columnADR_POSTCODE.MaxLength = 40
            Me.columnADR_WOONPLAATS.MaxLength = 40
            Me.columnADR_LAND.MaxLength = 3
            Me.columnADR_EMAIL.MaxLength = 80
            Me.columnADR_TELEFOON.MaxLength = 25
            Me.columnADR_TELEFOON2.MaxLength = 25
            Me.columnADR_TELEFAX.MaxLength = 25
            Me.columnADR_EAN.MaxLength = 13
        End Sub

        Public Function NewNAW_VESTIGINGADRESRow() As NAW_VESTIGINGADRESRow
            Return CType(Me.NewRow,NAW_VESTIGINGADRESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VESTIGINGADRESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VESTIGINGADRESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VESTIGINGADRESRowChanged(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VESTIGINGADRESRowChanging(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VESTIGINGADRESRowDeleted(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VESTIGINGADRESRowDeleting(Me, New NAW_VESTIGINGADRESRowChangeEvent(CType(e.Row,NAW_VESTIGINGADRESRow), e.Action))
        End Sub

        Public Sub RemoveNAW_VESTIGINGADRESRow(ByVal row As NAW_VESTIGINGADRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_CORRESPONDENTIEADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_CORRESPONDENTIEADRESRow)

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
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CORRESPONDENTIEADRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_CORRESPONDENTIEADRESRowChanging As NAW_CORRESPONDENTIEADRESRowChangeEventHandler
        Public Event NAW_CORRESPONDENTIEADRESRowChanged As NAW_CORRESPONDENTIEADRESRowChangeEventHandler
        Public Event NAW_CORRESPONDENTIEADRESRowDeleting As NAW_CORRESPONDENTIEADRESRowChangeEventHandler
        Public Event NAW_CORRESPONDENTIEADRESRowDeleted As NAW_CORRESPONDENTIEADRESRowChangeEventHandler

        Public Overloads Sub AddNAW_CORRESPONDENTIEADRESRow(ByVal row As NAW_CORRESPONDENTIEADRESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnADR_NAAM1 = MyBase.Columns("ADR_NAAM1")
            Me.columnADR_NAAM2 = MyBase.Columns("ADR_NAAM2")
            Me.columnADR_STRAAT = MyBase.Columns("ADR_STRAAT")
            Me.columnADR_HUISNUMMER = MyBase.Columns("ADR_HUISNUMMER")
            Me.columnADR_POSTCODE = MyBase.Columns("ADR_POSTCODE")
            Me.columnADR_WOONPLAATS = MyBase.Columns("ADR_WOONPLAATS")
            Me.columnADR_LAND = MyBase.Columns("ADR_LAND")
            Me.columnADR_EMAIL = MyBase.Columns("ADR_EMAIL")
            Me.columnADR_TELEFOON = MyBase.Columns("ADR_TELEFOON")
            Me.columnADR_TELEFOON2 = MyBase.Columns("ADR_TELEFOON2")
            Me.columnADR_TELEFAX = MyBase.Columns("ADR_TELEFAX")
            Me.columnADR_EAN = MyBase.Columns("ADR_EAN")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnADR_NAAM1 = New Global.System.Data.DataColumn("ADR_NAAM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM1)
            Me.columnADR_NAAM2 = New Global.System.Data.DataColumn("ADR_NAAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM2)
            Me.columnADR_STRAAT = New Global.System.Data.DataColumn("ADR_STRAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_STRAAT)
            Me.columnADR_HUISNUMMER = New Global.System.Data.DataColumn("ADR_HUISNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_HUISNUMMER)
            Me.columnADR_POSTCODE = New Global.System.Data.DataColumn("ADR_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_POSTCODE)
            Me.columnADR_WOONPLAATS = New Global.System.Data.DataColumn("ADR_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_WOONPLAATS)
            Me.columnADR_LAND = New Global.System.Data.DataColumn("ADR_LAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_LAND)
            Me.columnADR_EMAIL = New Global.System.Data.DataColumn("ADR_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EMAIL)
            Me.columnADR_TELEFOON = New Global.System.Data.DataColumn("ADR_TELEFOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON)
            Me.columnADR_TELEFOON2 = New Global.System.Data.DataColumn("ADR_TELEFOON2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON2)
            Me.columnADR_TELEFAX = New Global.System.Data.DataColumn("ADR_TELEFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFAX)
            Me.columnADR_EAN = New Global.System.Data.DataColumn("ADR_EAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EAN)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.columnADR_NAAM1.MaxLength = 40
            Me.columnADR_NAAM2.MaxLength = 40
            Me.columnADR_STRAAT.MaxLength = 40
            Me.columnADR_HUISNUMMER.MaxLength = 10
            Me.columnADR_POSTCODE.MaxLength = 40
            Me.columnADR_WOONPLAATS.MaxLength = 40
            Me.columnADR_LAND.MaxLength = 3
            Me.columnADR_EMAIL.MaxLength = 80
            Me.columnADR_TELEFOON.MaxLength = 25
            Me.columnADR_TELEFOON2.MaxLength = 25
            Me.columnADR_TELEFAX.MaxLength = 25
            Me.columnADR_EAN.MaxLength = 13
        End Sub

        Public Function NewNAW_CORRESPONDENTIEADRESRow() As NAW_CORRESPONDENTIEADRESRow
            Return CType(Me.NewRow,NAW_CORRESPONDENTIEADRESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_CORRESPONDENTIEADRESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_CORRESPONDENTIEADRESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_CORRESPONDENTIEADRESRowChanged(Me, New NAW_CORRESPONDENTIEADRESRowChangeEvent(CType(e.Row,NAW_CORRESPONDENTIEADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_CORRESPONDENTIEADRESRowChanging(Me, New NAW_CORRESPONDENTIEADRESRowChangeEvent(CType(e.Row,NAW_CORRESPONDENTIEADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_CORRESPONDENTIEADRESRowDeleted(Me, New NAW_CORRESPONDENTIEADRESRowChangeEvent(CType(e.Row,NAW_CORRESPONDENTIEADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_CORRESPONDENTIEADRESRowDeleting(Me, New NAW_CORRESPONDENTIEADRESRowChangeEvent(CType(e.Row,NAW_CORRESPONDENTIEADRESRow), e.Action))
        End Sub

        Public Sub RemoveNAW_CORRESPONDENTIEADRESRow(ByVal row As NAW_CORRESPONDENTIEADRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_CONTACTPERSONENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_CONTACTPERSONENRow)

        Private columnNAW_CONTACTPERSONEN_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_CONTACTPERSONEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_CONTACTPERSONEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSONEN_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_CONTACTPERSONENRowChanging As NAW_CONTACTPERSONENRowChangeEventHandler
        Public Event NAW_CONTACTPERSONENRowChanged As NAW_CONTACTPERSONENRowChangeEventHandler
        Public Event NAW_CONTACTPERSONENRowDeleting As NAW_CONTACTPERSONENRowChangeEventHandler
        Public Event NAW_CONTACTPERSONENRowDeleted As NAW_CONTACTPERSONENRowChangeEventHandler

        Public Overloads Sub AddNAW_CONTACTPERSONENRow(ByVal row As NAW_CONTACTPERSONENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_CONTACTPERSONEN_Id = MyBase.Columns("NAW_CONTACTPERSONEN_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_CONTACTPERSONEN_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSONEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSONEN_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_CONTACTPERSONEN_Id}, true))
            Me.columnNAW_CONTACTPERSONEN_Id.AutoIncrement = true
            Me.columnNAW_CONTACTPERSONEN_Id.AllowDBNull = false
            Me.columnNAW_CONTACTPERSONEN_Id.Unique = true
        End Sub

        Public Function NewNAW_CONTACTPERSONENRow() As NAW_CONTACTPERSONENRow
            Return CType(Me.NewRow,NAW_CONTACTPERSONENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_CONTACTPERSONENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_CONTACTPERSONENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_CONTACTPERSONENRowChanged(Me, New NAW_CONTACTPERSONENRowChangeEvent(CType(e.Row,NAW_CONTACTPERSONENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_CONTACTPERSONENRowChanging(Me, New NAW_CONTACTPERSONENRowChangeEvent(CType(e.Row,NAW_CONTACTPERSONENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_CONTACTPERSONENRowDeleted(Me, New NAW_CONTACTPERSONENRowChangeEvent(CType(e.Row,NAW_CONTACTPERSONENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_CONTACTPERSONENRowDeleting(Me, New NAW_CONTACTPERSONENRowChangeEvent(CType(e.Row,NAW_CONTACTPERSONENRow), e.Action))
        End Sub

        Public Sub RemoveNAW_CONTACTPERSONENRow(ByVal row As NAW_CONTACTPERSONENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_FUNCTIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_FUNCTIERow)

        Private columnCP_FUNCTIENUMMER As Global.System.Data.DataColumn
        Private columnCP_VOORKEUR As Global.System.Data.DataColumn
        Private columnCP_FUNCTIES_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_FUNCTIE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CP_FUNCTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_FUNCTIES_Id
            End Get
        End Property

        Public Event CP_FUNCTIERowChanging As CP_FUNCTIERowChangeEventHandler
        Public Event CP_FUNCTIERowChanged As CP_FUNCTIERowChangeEventHandler
        Public Event CP_FUNCTIERowDeleting As CP_FUNCTIERowChangeEventHandler
        Public Event CP_FUNCTIERowDeleted As CP_FUNCTIERowChangeEventHandler

        Public Overloads Sub AddCP_FUNCTIERow(ByVal row As CP_FUNCTIERow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCP_FUNCTIENUMMER = MyBase.Columns("CP_FUNCTIENUMMER")
            Me.columnCP_VOORKEUR = MyBase.Columns("CP_VOORKEUR")
            Me.columnCP_FUNCTIES_Id = MyBase.Columns("CP_FUNCTIES_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCP_FUNCTIENUMMER = New Global.System.Data.DataColumn("CP_FUNCTIENUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_FUNCTIENUMMER)
            Me.columnCP_VOORKEUR = New Global.System.Data.DataColumn("CP_VOORKEUR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VOORKEUR)
            Me.columnCP_FUNCTIES_Id = New Global.System.Data.DataColumn("CP_FUNCTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_FUNCTIES_Id)
            Me.columnCP_FUNCTIENUMMER.AllowDBNull = false
        End Sub

        Public Function NewCP_FUNCTIERow() As CP_FUNCTIERow
            Return CType(Me.NewRow,CP_FUNCTIERow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_FUNCTIERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_FUNCTIERow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_FUNCTIERowChanged(Me, New CP_FUNCTIERowChangeEvent(CType(e.Row,CP_FUNCTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_FUNCTIERowChanging(Me, New CP_FUNCTIERowChangeEvent(CType(e.Row,CP_FUNCTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_FUNCTIERowDeleted(Me, New CP_FUNCTIERowChangeEvent(CType(e.Row,CP_FUNCTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_FUNCTIERowDeleting(Me, New CP_FUNCTIERowChangeEvent(CType(e.Row,CP_FUNCTIERow), e.Action))
        End Sub

        Public Sub RemoveCP_FUNCTIERow(ByVal row As CP_FUNCTIERow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_SELECTIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_SELECTIESRow)

        Private columnaction As Global.System.Data.DataColumn
        Private columnCP_SELECTIES_Id As Global.System.Data.DataColumn
        Private columnNAW_CONTACTPERSOON_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_SELECTIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property

        Public ReadOnly Property CP_SELECTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_SELECTIES_Id
            End Get
        End Property

        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
            End Get
        End Property

        Public Event CP_SELECTIESRowChanging As CP_SELECTIESRowChangeEventHandler
        Public Event CP_SELECTIESRowChanged As CP_SELECTIESRowChangeEventHandler
        Public Event CP_SELECTIESRowDeleting As CP_SELECTIESRowChangeEventHandler
        Public Event CP_SELECTIESRowDeleted As CP_SELECTIESRowChangeEventHandler

        Public Overloads Sub AddCP_SELECTIESRow(ByVal row As CP_SELECTIESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnCP_SELECTIES_Id = MyBase.Columns("CP_SELECTIES_Id")
            Me.columnNAW_CONTACTPERSOON_Id = MyBase.Columns("NAW_CONTACTPERSOON_Id")
        End Sub

        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnCP_SELECTIES_Id = New Global.System.Data.DataColumn("CP_SELECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_SELECTIES_Id)
            Me.columnNAW_CONTACTPERSOON_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSOON_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSOON_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCP_SELECTIES_Id}, true))
            Me.columnCP_SELECTIES_Id.AutoIncrement = true
            Me.columnCP_SELECTIES_Id.AllowDBNull = false
            Me.columnCP_SELECTIES_Id.Unique = true
        End Sub

        Public Function NewCP_SELECTIESRow() As CP_SELECTIESRow
            Return CType(Me.NewRow,CP_SELECTIESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_SELECTIESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_SELECTIESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_SELECTIESRowChanged(Me, New CP_SELECTIESRowChangeEvent(CType(e.Row,CP_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_SELECTIESRowChanging(Me, New CP_SELECTIESRowChangeEvent(CType(e.Row,CP_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_SELECTIESRowDeleted(Me, New CP_SELECTIESRowChangeEvent(CType(e.Row,CP_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_SELECTIESRowDeleting(Me, New CP_SELECTIESRowChangeEvent(CType(e.Row,CP_SELECTIESRow), e.Action))
        End Sub

        Public Sub RemoveCP_SELECTIESRow(ByVal row As CP_SELECTIESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_SELECTIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_SELECTIERow)

        Private columnCP_SELECTIECODE As Global.System.Data.DataColumn
        Private columnCP_SELECTIES_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_SELECTIE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CP_SELECTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_SELECTIES_Id
            End Get
        End Property

        Public Event CP_SELECTIERowChanging As CP_SELECTIERowChangeEventHandler
        Public Event CP_SELECTIERowChanged As CP_SELECTIERowChangeEventHandler
        Public Event CP_SELECTIERowDeleting As CP_SELECTIERowChangeEventHandler
        Public Event CP_SELECTIERowDeleted As CP_SELECTIERowChangeEventHandler

        Public Overloads Sub AddCP_SELECTIERow(ByVal row As CP_SELECTIERow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCP_SELECTIECODE = MyBase.Columns("CP_SELECTIECODE")
            Me.columnCP_SELECTIES_Id = MyBase.Columns("CP_SELECTIES_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCP_SELECTIECODE = New Global.System.Data.DataColumn("CP_SELECTIECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_SELECTIECODE)
            Me.columnCP_SELECTIES_Id = New Global.System.Data.DataColumn("CP_SELECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_SELECTIES_Id)
            Me.columnCP_SELECTIECODE.AllowDBNull = false
            Me.columnCP_SELECTIECODE.MaxLength = 3
        End Sub

        Public Function NewCP_SELECTIERow() As CP_SELECTIERow
            Return CType(Me.NewRow,CP_SELECTIERow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_SELECTIERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_SELECTIERow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_SELECTIERowChanged(Me, New CP_SELECTIERowChangeEvent(CType(e.Row,CP_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_SELECTIERowChanging(Me, New CP_SELECTIERowChangeEvent(CType(e.Row,CP_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_SELECTIERowDeleted(Me, New CP_SELECTIERowChangeEvent(CType(e.Row,CP_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_SELECTIERowDeleting(Me, New CP_SELECTIERowChangeEvent(CType(e.Row,CP_SELECTIERow), e.Action))
        End Sub

        Public Sub RemoveCP_SELECTIERow(ByVal row As CP_SELECTIERow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_VRIJERUBRIEKENRow)

        Private columnCP_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        Private columnNAW_CONTACTPERSOON_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CP_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public ReadOnly Property NAW_CONTACTPERSOON_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_CONTACTPERSOON_Id
            End Get
        End Property

        Public Event CP_VRIJERUBRIEKENRowChanging As CP_VRIJERUBRIEKENRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKENRowChanged As CP_VRIJERUBRIEKENRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKENRowDeleting As CP_VRIJERUBRIEKENRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKENRowDeleted As CP_VRIJERUBRIEKENRowChangeEventHandler

        Public Overloads Sub AddCP_VRIJERUBRIEKENRow(ByVal row As CP_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCP_VRIJERUBRIEKEN_Id = MyBase.Columns("CP_VRIJERUBRIEKEN_Id")
            Me.columnNAW_CONTACTPERSOON_Id = MyBase.Columns("NAW_CONTACTPERSOON_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCP_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("CP_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_VRIJERUBRIEKEN_Id)
            Me.columnNAW_CONTACTPERSOON_Id = New Global.System.Data.DataColumn("NAW_CONTACTPERSOON_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_CONTACTPERSOON_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCP_VRIJERUBRIEKEN_Id}, true))
            Me.columnCP_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnCP_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnCP_VRIJERUBRIEKEN_Id.Unique = true
        End Sub

        Public Function NewCP_VRIJERUBRIEKENRow() As CP_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,CP_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_VRIJERUBRIEKENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_VRIJERUBRIEKENRowChanged(Me, New CP_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_VRIJERUBRIEKENRowChanging(Me, New CP_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_VRIJERUBRIEKENRowDeleted(Me, New CP_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_VRIJERUBRIEKENRowDeleting(Me, New CP_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Public Sub RemoveCP_VRIJERUBRIEKENRow(ByVal row As CP_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CP_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_VRIJERUBRIEKRow)

        Private columnCP_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        Private columnCP_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        Private columnCP_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CP_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VRIJERUBRIEK_NAAM
            End Get
        End Property

        Public ReadOnly Property CP_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VRIJERUBRIEK_WAARDE
            End Get
        End Property

        Public ReadOnly Property CP_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public Event CP_VRIJERUBRIEKRowChanging As CP_VRIJERUBRIEKRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKRowChanged As CP_VRIJERUBRIEKRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKRowDeleting As CP_VRIJERUBRIEKRowChangeEventHandler
        Public Event CP_VRIJERUBRIEKRowDeleted As CP_VRIJERUBRIEKRowChangeEventHandler

        Public Overloads Sub AddCP_VRIJERUBRIEKRow(ByVal row As CP_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCP_VRIJERUBRIEK_NAAM = MyBase.Columns("CP_VRIJERUBRIEK_NAAM")
            Me.columnCP_VRIJERUBRIEK_WAARDE = MyBase.Columns("CP_VRIJERUBRIEK_WAARDE")
            Me.columnCP_VRIJERUBRIEKEN_Id = MyBase.Columns("CP_VRIJERUBRIEKEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCP_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("CP_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VRIJERUBRIEK_NAAM)
            Me.columnCP_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("CP_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCP_VRIJERUBRIEK_WAARDE)
            Me.columnCP_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("CP_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCP_VRIJERUBRIEKEN_Id)
            Me.columnCP_VRIJERUBRIEK_NAAM.AllowDBNull = false
            Me.columnCP_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub

        Public Function NewCP_VRIJERUBRIEKRow() As CP_VRIJERUBRIEKRow
            Return CType(Me.NewRow,CP_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_VRIJERUBRIEKRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CP_VRIJERUBRIEKRowChanged(Me, New CP_VRIJERUBRIEKRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CP_VRIJERUBRIEKRowChanging(Me, New CP_VRIJERUBRIEKRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CP_VRIJERUBRIEKRowDeleted(Me, New CP_VRIJERUBRIEKRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CP_VRIJERUBRIEKRowDeleting(Me, New CP_VRIJERUBRIEKRowChangeEvent(CType(e.Row,CP_VRIJERUBRIEKRow), e.Action))
        End Sub

        Public Sub RemoveCP_VRIJERUBRIEKRow(ByVal row As CP_VRIJERUBRIEKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_VERZENDADRESSENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VERZENDADRESSENRow)

        Private columnNAW_VERZENDADRESSEN_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VERZENDADRESSEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_VERZENDADRESSEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VERZENDADRESSEN_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_VERZENDADRESSENRowChanging As NAW_VERZENDADRESSENRowChangeEventHandler
        Public Event NAW_VERZENDADRESSENRowChanged As NAW_VERZENDADRESSENRowChangeEventHandler
        Public Event NAW_VERZENDADRESSENRowDeleting As NAW_VERZENDADRESSENRowChangeEventHandler
        Public Event NAW_VERZENDADRESSENRowDeleted As NAW_VERZENDADRESSENRowChangeEventHandler

        Public Overloads Sub AddNAW_VERZENDADRESSENRow(ByVal row As NAW_VERZENDADRESSENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_VERZENDADRESSEN_Id = MyBase.Columns("NAW_VERZENDADRESSEN_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_VERZENDADRESSEN_Id = New Global.System.Data.DataColumn("NAW_VERZENDADRESSEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRESSEN_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_VERZENDADRESSEN_Id}, true))
            Me.columnNAW_VERZENDADRESSEN_Id.AutoIncrement = true
            Me.columnNAW_VERZENDADRESSEN_Id.AllowDBNull = false
            Me.columnNAW_VERZENDADRESSEN_Id.Unique = true
        End Sub

        Public Function NewNAW_VERZENDADRESSENRow() As NAW_VERZENDADRESSENRow
            Return CType(Me.NewRow,NAW_VERZENDADRESSENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VERZENDADRESSENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VERZENDADRESSENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VERZENDADRESSENRowChanged(Me, New NAW_VERZENDADRESSENRowChangeEvent(CType(e.Row,NAW_VERZENDADRESSENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VERZENDADRESSENRowChanging(Me, New NAW_VERZENDADRESSENRowChangeEvent(CType(e.Row,NAW_VERZENDADRESSENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VERZENDADRESSENRowDeleted(Me, New NAW_VERZENDADRESSENRowChangeEvent(CType(e.Row,NAW_VERZENDADRESSENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VERZENDADRESSENRowDeleting(Me, New NAW_VERZENDADRESSENRowChangeEvent(CType(e.Row,NAW_VERZENDADRESSENRow), e.Action))
        End Sub

        Public Sub RemoveNAW_VERZENDADRESSENRow(ByVal row As NAW_VERZENDADRESSENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_VERZENDADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VERZENDADRESRow)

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
        Private columnADR_NUMMER As Global.System.Data.DataColumn
        Private columnADR_OMSCHRIJVING As Global.System.Data.DataColumn
        Private columnADR_CONTACTPERSOON As Global.System.Data.DataColumn
        Private columnADR_OPMERKING As Global.System.Data.DataColumn
        Private columnNAW_VERZENDADRES_Id As Global.System.Data.DataColumn
        Private columnNAW_VERZENDADRESSEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VERZENDADRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_VERZENDADRES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VERZENDADRES_Id
            End Get
        End Property

        Public ReadOnly Property NAW_VERZENDADRESSEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VERZENDADRESSEN_Id
            End Get
        End Property

        Public Event NAW_VERZENDADRESRowChanging As NAW_VERZENDADRESRowChangeEventHandler
        Public Event NAW_VERZENDADRESRowChanged As NAW_VERZENDADRESRowChangeEventHandler
        Public Event NAW_VERZENDADRESRowDeleting As NAW_VERZENDADRESRowChangeEventHandler
        Public Event NAW_VERZENDADRESRowDeleted As NAW_VERZENDADRESRowChangeEventHandler

        Public Overloads Sub AddNAW_VERZENDADRESRow(ByVal row As NAW_VERZENDADRESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnADR_NAAM1 = MyBase.Columns("ADR_NAAM1")
            Me.columnADR_NAAM2 = MyBase.Columns("ADR_NAAM2")
            Me.columnADR_STRAAT = MyBase.Columns("ADR_STRAAT")
            Me.columnADR_HUISNUMMER = MyBase.Columns("ADR_HUISNUMMER")
            Me.columnADR_POSTCODE = MyBase.Columns("ADR_POSTCODE")
            Me.columnADR_WOONPLAATS = MyBase.Columns("ADR_WOONPLAATS")
            Me.columnADR_LAND = MyBase.Columns("ADR_LAND")
            Me.columnADR_EMAIL = MyBase.Columns("ADR_EMAIL")
            Me.columnADR_TELEFOON = MyBase.Columns("ADR_TELEFOON")
            Me.columnADR_TELEFOON2 = MyBase.Columns("ADR_TELEFOON2")
            Me.columnADR_TELEFAX = MyBase.Columns("ADR_TELEFAX")
            Me.columnADR_EAN = MyBase.Columns("ADR_EAN")
            Me.columnADR_NUMMER = MyBase.Columns("ADR_NUMMER")
            Me.columnADR_OMSCHRIJVING = MyBase.Columns("ADR_OMSCHRIJVING")
            Me.columnADR_CONTACTPERSOON = MyBase.Columns("ADR_CONTACTPERSOON")
            Me.columnADR_OPMERKING = MyBase.Columns("ADR_OPMERKING")
            Me.columnNAW_VERZENDADRES_Id = MyBase.Columns("NAW_VERZENDADRES_Id")
            Me.columnNAW_VERZENDADRESSEN_Id = MyBase.Columns("NAW_VERZENDADRESSEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnADR_NAAM1 = New Global.System.Data.DataColumn("ADR_NAAM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM1)
            Me.columnADR_NAAM2 = New Global.System.Data.DataColumn("ADR_NAAM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NAAM2)
            Me.columnADR_STRAAT = New Global.System.Data.DataColumn("ADR_STRAAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_STRAAT)
            Me.columnADR_HUISNUMMER = New Global.System.Data.DataColumn("ADR_HUISNUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_HUISNUMMER)
            Me.columnADR_POSTCODE = New Global.System.Data.DataColumn("ADR_POSTCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_POSTCODE)
            Me.columnADR_WOONPLAATS = New Global.System.Data.DataColumn("ADR_WOONPLAATS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_WOONPLAATS)
            Me.columnADR_LAND = New Global.System.Data.DataColumn("ADR_LAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_LAND)
            Me.columnADR_EMAIL = New Global.System.Data.DataColumn("ADR_EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EMAIL)
            Me.columnADR_TELEFOON = New Global.System.Data.DataColumn("ADR_TELEFOON", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON)
            Me.columnADR_TELEFOON2 = New Global.System.Data.DataColumn("ADR_TELEFOON2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFOON2)
            Me.columnADR_TELEFAX = New Global.System.Data.DataColumn("ADR_TELEFAX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_TELEFAX)
            Me.columnADR_EAN = New Global.System.Data.DataColumn("ADR_EAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_EAN)
            Me.columnADR_NUMMER = New Global.System.Data.DataColumn("ADR_NUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_NUMMER)
            Me.columnADR_OMSCHRIJVING = New Global.System.Data.DataColumn("ADR_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_OMSCHRIJVING)
            Me.columnADR_CONTACTPERSOON = New Global.System.Data.DataColumn("ADR_CONTACTPERSOON", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_CONTACTPERSOON)
            Me.columnADR_OPMERKING = New Global.System.Data.DataColumn("ADR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_OPMERKING)
            Me.columnNAW_VERZENDADRES_Id = New Global.System.Data.DataColumn("NAW_VERZENDADRES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRES_Id)
            Me.columnNAW_VERZENDADRESSEN_Id = New Global.System.Data.DataColumn("NAW_VERZENDADRESSEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRESSEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_VERZENDADRES_Id}, true))
            Me.columnADR_NAAM1.MaxLength = 40
            Me.columnADR_NAAM2.MaxLength = 40
            Me.columnADR_STRAAT.MaxLength = 40
            Me.columnADR_HUISNUMMER.MaxLength = 10
            Me.columnADR_POSTCODE.MaxLength = 40
            Me.columnADR_WOONPLAATS.MaxLength = 40
            Me.columnADR_LAND.MaxLength = 3
            Me.columnADR_EMAIL.MaxLength = 80
            Me.columnADR_TELEFOON.MaxLength = 25
            Me.columnADR_TELEFOON2.MaxLength = 25
            Me.columnADR_TELEFAX.MaxLength = 25
            Me.columnADR_EAN.MaxLength = 13
            Me.columnADR_NUMMER.AllowDBNull = false
            Me.columnADR_OMSCHRIJVING.MaxLength = 40
            Me.columnNAW_VERZENDADRES_Id.AutoIncrement = true
            Me.columnNAW_VERZENDADRES_Id.AllowDBNull = false
            Me.columnNAW_VERZENDADRES_Id.Unique = true
        End Sub

        Public Function NewNAW_VERZENDADRESRow() As NAW_VERZENDADRESRow
            Return CType(Me.NewRow,NAW_VERZENDADRESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VERZENDADRESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VERZENDADRESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VERZENDADRESRowChanged(Me, New NAW_VERZENDADRESRowChangeEvent(CType(e.Row,NAW_VERZENDADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VERZENDADRESRowChanging(Me, New NAW_VERZENDADRESRowChangeEvent(CType(e.Row,NAW_VERZENDADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VERZENDADRESRowDeleted(Me, New NAW_VERZENDADRESRowChangeEvent(CType(e.Row,NAW_VERZENDADRESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VERZENDADRESRowDeleting(Me, New NAW_VERZENDADRESRowChangeEvent(CType(e.Row,NAW_VERZENDADRESRow), e.Action))
        End Sub

        Public Sub RemoveNAW_VERZENDADRESRow(ByVal row As NAW_VERZENDADRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ADR_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ADR_VRIJERUBRIEKENRow)

        Private columnADR_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        Private columnNAW_VERZENDADRES_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ADR_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ADR_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public ReadOnly Property NAW_VERZENDADRES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VERZENDADRES_Id
            End Get
        End Property

        Public Event ADR_VRIJERUBRIEKENRowChanging As ADR_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKENRowChanged As ADR_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKENRowDeleting As ADR_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKENRowDeleted As ADR_VRIJERUBRIEKENRowChangeEventHandler

        Public Overloads Sub AddADR_VRIJERUBRIEKENRow(ByVal row As ADR_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnADR_VRIJERUBRIEKEN_Id = MyBase.Columns("ADR_VRIJERUBRIEKEN_Id")
            Me.columnNAW_VERZENDADRES_Id = MyBase.Columns("NAW_VERZENDADRES_Id")
        End Sub

        Private Sub InitClass()
            Me.columnADR_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ADR_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnADR_VRIJERUBRIEKEN_Id)
            Me.columnNAW_VERZENDADRES_Id = New Global.System.Data.DataColumn("NAW_VERZENDADRES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VERZENDADRES_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnADR_VRIJERUBRIEKEN_Id}, true))
            Me.columnADR_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnADR_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnADR_VRIJERUBRIEKEN_Id.Unique = true
        End Sub

        Public Function NewADR_VRIJERUBRIEKENRow() As ADR_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,ADR_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ADR_VRIJERUBRIEKENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ADR_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ADR_VRIJERUBRIEKENRowChanged(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ADR_VRIJERUBRIEKENRowChanging(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ADR_VRIJERUBRIEKENRowDeleted(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ADR_VRIJERUBRIEKENRowDeleting(Me, New ADR_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Public Sub RemoveADR_VRIJERUBRIEKENRow(ByVal row As ADR_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ADR_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of ADR_VRIJERUBRIEKRow)

        Private columnADR_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        Private columnADR_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        Private columnADR_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ADR_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ADR_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEK_NAAM
            End Get
        End Property

        Public ReadOnly Property ADR_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEK_WAARDE
            End Get
        End Property

        Public ReadOnly Property ADR_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADR_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public Event ADR_VRIJERUBRIEKRowChanging As ADR_VRIJERUBRIEKRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKRowChanged As ADR_VRIJERUBRIEKRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKRowDeleting As ADR_VRIJERUBRIEKRowChangeEventHandler
        Public Event ADR_VRIJERUBRIEKRowDeleted As ADR_VRIJERUBRIEKRowChangeEventHandler

        Public Overloads Sub AddADR_VRIJERUBRIEKRow(ByVal row As ADR_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnADR_VRIJERUBRIEK_NAAM = MyBase.Columns("ADR_VRIJERUBRIEK_NAAM")
            Me.columnADR_VRIJERUBRIEK_WAARDE = MyBase.Columns("ADR_VRIJERUBRIEK_WAARDE")
            Me.columnADR_VRIJERUBRIEKEN_Id = MyBase.Columns("ADR_VRIJERUBRIEKEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnADR_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("ADR_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_VRIJERUBRIEK_NAAM)
            Me.columnADR_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("ADR_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_VRIJERUBRIEK_WAARDE)
            Me.columnADR_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ADR_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnADR_VRIJERUBRIEKEN_Id)
            Me.columnADR_VRIJERUBRIEK_NAAM.AllowDBNull = false
            Me.columnADR_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub

        Public Function NewADR_VRIJERUBRIEKRow() As ADR_VRIJERUBRIEKRow
            Return CType(Me.NewRow,ADR_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ADR_VRIJERUBRIEKRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ADR_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ADR_VRIJERUBRIEKRowChanged(Me, New ADR_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ADR_VRIJERUBRIEKRowChanging(Me, New ADR_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ADR_VRIJERUBRIEKRowDeleted(Me, New ADR_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ADR_VRIJERUBRIEKRowDeleting(Me, New ADR_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ADR_VRIJERUBRIEKRow), e.Action))
        End Sub

        Public Sub RemoveADR_VRIJERUBRIEKRow(ByVal row As ADR_VRIJERUBRIEKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_SELECTIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_SELECTIESRow)

        Private columnaction As Global.System.Data.DataColumn
        Private columnNAW_SELECTIES_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_SELECTIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property

        Public ReadOnly Property NAW_SELECTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_SELECTIES_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_SELECTIESRowChanging As NAW_SELECTIESRowChangeEventHandler
        Public Event NAW_SELECTIESRowChanged As NAW_SELECTIESRowChangeEventHandler
        Public Event NAW_SELECTIESRowDeleting As NAW_SELECTIESRowChangeEventHandler
        Public Event NAW_SELECTIESRowDeleted As NAW_SELECTIESRowChangeEventHandler

        Public Overloads Sub AddNAW_SELECTIESRow(ByVal row As NAW_SELECTIESRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnNAW_SELECTIES_Id = MyBase.Columns("NAW_SELECTIES_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnNAW_SELECTIES_Id = New Global.System.Data.DataColumn("NAW_SELECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_SELECTIES_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_SELECTIES_Id}, true))
            Me.columnNAW_SELECTIES_Id.AutoIncrement = true
            Me.columnNAW_SELECTIES_Id.AllowDBNull = false
            Me.columnNAW_SELECTIES_Id.Unique = true
        End Sub

        Public Function NewNAW_SELECTIESRow() As NAW_SELECTIESRow
            Return CType(Me.NewRow,NAW_SELECTIESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_SELECTIESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_SELECTIESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_SELECTIESRowChanged(Me, New NAW_SELECTIESRowChangeEvent(CType(e.Row,NAW_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_SELECTIESRowChanging(Me, New NAW_SELECTIESRowChangeEvent(CType(e.Row,NAW_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_SELECTIESRowDeleted(Me, New NAW_SELECTIESRowChangeEvent(CType(e.Row,NAW_SELECTIESRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_SELECTIESRowDeleting(Me, New NAW_SELECTIESRowChangeEvent(CType(e.Row,NAW_SELECTIESRow), e.Action))
        End Sub

        Public Sub RemoveNAW_SELECTIESRow(ByVal row As NAW_SELECTIESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_SELECTIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_SELECTIERow)

        Private columnNAW_SELECTIECODE As Global.System.Data.DataColumn
        Private columnNAW_SELECTIES_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_SELECTIE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_SELECTIES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_SELECTIES_Id
            End Get
        End Property

        Public Event NAW_SELECTIERowChanging As NAW_SELECTIERowChangeEventHandler
        Public Event NAW_SELECTIERowChanged As NAW_SELECTIERowChangeEventHandler
        Public Event NAW_SELECTIERowDeleting As NAW_SELECTIERowChangeEventHandler
        Public Event NAW_SELECTIERowDeleted As NAW_SELECTIERowChangeEventHandler

        Public Overloads Sub AddNAW_SELECTIERow(ByVal row As NAW_SELECTIERow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_SELECTIECODE = MyBase.Columns("NAW_SELECTIECODE")
            Me.columnNAW_SELECTIES_Id = MyBase.Columns("NAW_SELECTIES_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_SELECTIECODE = New Global.System.Data.DataColumn("NAW_SELECTIECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_SELECTIECODE)
            Me.columnNAW_SELECTIES_Id = New Global.System.Data.DataColumn("NAW_SELECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_SELECTIES_Id)
            Me.columnNAW_SELECTIECODE.AllowDBNull = false
            Me.columnNAW_SELECTIECODE.MaxLength = 3
        End Sub

        Public Function NewNAW_SELECTIERow() As NAW_SELECTIERow
            Return CType(Me.NewRow,NAW_SELECTIERow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_SELECTIERow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_SELECTIERow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_SELECTIERowChanged(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_SELECTIERowChanging(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_SELECTIERowDeleted(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_SELECTIERowDeleting(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
        End Sub

        Public Sub RemoveNAW_SELECTIERow(ByVal row As NAW_SELECTIERow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_BANKREKENINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_BANKREKENINGENRow)

        Private columnNAW_BANKREKENINGEN_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_BANKREKENINGEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_BANKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENINGEN_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_BANKREKENINGENRowChanging As NAW_BANKREKENINGENRowChangeEventHandler
        Public Event NAW_BANKREKENINGENRowChanged As NAW_BANKREKENINGENRowChangeEventHandler
        Public Event NAW_BANKREKENINGENRowDeleting As NAW_BANKREKENINGENRowChangeEventHandler
        Public Event NAW_BANKREKENINGENRowDeleted As NAW_BANKREKENINGENRowChangeEventHandler

        Public Overloads Sub AddNAW_BANKREKENINGENRow(ByVal row As NAW_BANKREKENINGENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_BANKREKENINGEN_Id = MyBase.Columns("NAW_BANKREKENINGEN_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_BANKREKENINGEN_Id = New Global.System.Data.DataColumn("NAW_BANKREKENINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_BANKREKENINGEN_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_BANKREKENINGEN_Id}, true))
            Me.columnNAW_BANKREKENINGEN_Id.AutoIncrement = true
            Me.columnNAW_BANKREKENINGEN_Id.AllowDBNull = false
            Me.columnNAW_BANKREKENINGEN_Id.Unique = true
        End Sub

        Public Function NewNAW_BANKREKENINGENRow() As NAW_BANKREKENINGENRow
            Return CType(Me.NewRow,NAW_BANKREKENINGENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_BANKREKENINGENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_BANKREKENINGENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_BANKREKENINGENRowChanged(Me, New NAW_BANKREKENINGENRowChangeEvent(CType(e.Row,NAW_BANKREKENINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_BANKREKENINGENRowChanging(Me, New NAW_BANKREKENINGENRowChangeEvent(CType(e.Row,NAW_BANKREKENINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_BANKREKENINGENRowDeleted(Me, New NAW_BANKREKENINGENRowChangeEvent(CType(e.Row,NAW_BANKREKENINGENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_BANKREKENINGENRowDeleting(Me, New NAW_BANKREKENINGENRowChangeEvent(CType(e.Row,NAW_BANKREKENINGENRow), e.Action))
        End Sub

        Public Sub RemoveNAW_BANKREKENINGENRow(ByVal row As NAW_BANKREKENINGENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ' No source holds this table's columns: a mandate's reference and signing date are inferred from the table name.
    Partial Public Class BANK_INCASSOMACHTIGINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of BANK_INCASSOMACHTIGINGRow)

        Private columnBANK_MACHTIGINGKENMERK As Global.System.Data.DataColumn
        Private columnBANK_DATUMONDERTEKENING As Global.System.Data.DataColumn
        Private columnBANK_INCASSOMACHTIGING_Id As Global.System.Data.DataColumn
        Private columnBANK_INCASSOMACHTIGINGEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "BANK_INCASSOMACHTIGING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property BANK_INCASSOMACHTIGING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INCASSOMACHTIGING_Id
            End Get
        End Property

        Public ReadOnly Property BANK_INCASSOMACHTIGINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INCASSOMACHTIGINGEN_Id
            End Get
        End Property

        Public Event BANK_INCASSOMACHTIGINGRowChanging As BANK_INCASSOMACHTIGINGRowChangeEventHandler
        Public Event BANK_INCASSOMACHTIGINGRowChanged As BANK_INCASSOMACHTIGINGRowChangeEventHandler
        Public Event BANK_INCASSOMACHTIGINGRowDeleting As BANK_INCASSOMACHTIGINGRowChangeEventHandler
        Public Event BANK_INCASSOMACHTIGINGRowDeleted As BANK_INCASSOMACHTIGINGRowChangeEventHandler

        Public Overloads Sub AddBANK_INCASSOMACHTIGINGRow(ByVal row As BANK_INCASSOMACHTIGINGRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnBANK_MACHTIGINGKENMERK = MyBase.Columns("BANK_MACHTIGINGKENMERK")
            Me.columnBANK_DATUMONDERTEKENING = MyBase.Columns("BANK_DATUMONDERTEKENING")
            Me.columnBANK_INCASSOMACHTIGING_Id = MyBase.Columns("BANK_INCASSOMACHTIGING_Id")
            Me.columnBANK_INCASSOMACHTIGINGEN_Id = MyBase.Columns("BANK_INCASSOMACHTIGINGEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnBANK_MACHTIGINGKENMERK = New Global.System.Data.DataColumn("BANK_MACHTIGINGKENMERK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_MACHTIGINGKENMERK)
            Me.columnBANK_DATUMONDERTEKENING = New Global.System.Data.DataColumn("BANK_DATUMONDERTEKENING", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_DATUMONDERTEKENING)
            Me.columnBANK_INCASSOMACHTIGING_Id = New Global.System.Data.DataColumn("BANK_INCASSOMACHTIGING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnBANK_INCASSOMACHTIGING_Id)
            Me.columnBANK_INCASSOMACHTIGINGEN_Id = New Global.System.Data.DataColumn("BANK_INCASSOMACHTIGINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnBANK_INCASSOMACHTIGINGEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBANK_INCASSOMACHTIGING_Id}, true))
            Me.columnBANK_INCASSOMACHTIGING_Id.AutoIncrement = true
            Me.columnBANK_INCASSOMACHTIGING_Id.AllowDBNull = false
            Me.columnBANK_INCASSOMACHTIGING_Id.Unique = true
        End Sub

        Public Function NewBANK_INCASSOMACHTIGINGRow() As BANK_INCASSOMACHTIGINGRow
            Return CType(Me.NewRow,BANK_INCASSOMACHTIGINGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BANK_INCASSOMACHTIGINGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BANK_INCASSOMACHTIGINGRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BANK_INCASSOMACHTIGINGRowChanged(Me, New BANK_INCASSOMACHTIGINGRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BANK_INCASSOMACHTIGINGRowChanging(Me, New BANK_INCASSOMACHTIGINGRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BANK_INCASSOMACHTIGINGRowDeleted(Me, New BANK_INCASSOMACHTIGINGRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BANK_INCASSOMACHTIGINGRowDeleting(Me, New BANK_INCASSOMACHTIGINGRowChangeEvent(CType(e.Row,BANK_INCASSOMACHTIGINGRow), e.Action))
        End Sub

        Public Sub RemoveBANK_INCASSOMACHTIGINGRow(ByVal row As BANK_INCASSOMACHTIGINGRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class INCASSOMACHTIGINGEN_GEBRUIKTDataTable
        Inherits Global.System.Data.TypedTableBase(Of INCASSOMACHTIGINGEN_GEBRUIKTRow)

        Private columnINCASSOMACHTIGINGEN_GEBRUIKT_Id As Global.System.Data.DataColumn
        Private columnBANK_INCASSOMACHTIGING_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "INCASSOMACHTIGINGEN_GEBRUIKT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id
            End Get
        End Property

        Public ReadOnly Property BANK_INCASSOMACHTIGING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBANK_INCASSOMACHTIGING_Id
            End Get
        End Property

        Public Event INCASSOMACHTIGINGEN_GEBRUIKTRowChanging As INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGINGEN_GEBRUIKTRowChanged As INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGINGEN_GEBRUIKTRowDeleting As INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGINGEN_GEBRUIKTRowDeleted As INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEventHandler

        Public Overloads Sub AddINCASSOMACHTIGINGEN_GEBRUIKTRow(ByVal row As INCASSOMACHTIGINGEN_GEBRUIKTRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id = MyBase.Columns("INCASSOMACHTIGINGEN_GEBRUIKT_Id")
            Me.columnBANK_INCASSOMACHTIGING_Id = MyBase.Columns("BANK_INCASSOMACHTIGING_Id")
        End Sub

        Private Sub InitClass()
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id = New Global.System.Data.DataColumn("INCASSOMACHTIGINGEN_GEBRUIKT_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id)
            Me.columnBANK_INCASSOMACHTIGING_Id = New Global.System.Data.DataColumn("BANK_INCASSOMACHTIGING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnBANK_INCASSOMACHTIGING_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id}, true))
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id.AutoIncrement = true
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id.AllowDBNull = false
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id.Unique = true
        End Sub

        Public Function NewINCASSOMACHTIGINGEN_GEBRUIKTRow() As INCASSOMACHTIGINGEN_GEBRUIKTRow
            Return CType(Me.NewRow,INCASSOMACHTIGINGEN_GEBRUIKTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCASSOMACHTIGINGEN_GEBRUIKTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCASSOMACHTIGINGEN_GEBRUIKTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INCASSOMACHTIGINGEN_GEBRUIKTRowChanged(Me, New INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGINGEN_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INCASSOMACHTIGINGEN_GEBRUIKTRowChanging(Me, New INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGINGEN_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INCASSOMACHTIGINGEN_GEBRUIKTRowDeleted(Me, New INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGINGEN_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INCASSOMACHTIGINGEN_GEBRUIKTRowDeleting(Me, New INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGINGEN_GEBRUIKTRow), e.Action))
        End Sub

        Public Sub RemoveINCASSOMACHTIGINGEN_GEBRUIKTRow(ByVal row As INCASSOMACHTIGINGEN_GEBRUIKTRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ' No source holds this table's columns: the date a mandate was used is inferred from the table name.
    Partial Public Class INCASSOMACHTIGING_GEBRUIKTDataTable
        Inherits Global.System.Data.TypedTableBase(Of INCASSOMACHTIGING_GEBRUIKTRow)

        Private columnBANK_DATUMGEBRUIKT As Global.System.Data.DataColumn
        Private columnINCASSOMACHTIGINGEN_GEBRUIKT_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "INCASSOMACHTIGING_GEBRUIKT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id
            End Get
        End Property

        Public Event INCASSOMACHTIGING_GEBRUIKTRowChanging As INCASSOMACHTIGING_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGING_GEBRUIKTRowChanged As INCASSOMACHTIGING_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGING_GEBRUIKTRowDeleting As INCASSOMACHTIGING_GEBRUIKTRowChangeEventHandler
        Public Event INCASSOMACHTIGING_GEBRUIKTRowDeleted As INCASSOMACHTIGING_GEBRUIKTRowChangeEventHandler

        Public Overloads Sub AddINCASSOMACHTIGING_GEBRUIKTRow(ByVal row As INCASSOMACHTIGING_GEBRUIKTRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnBANK_DATUMGEBRUIKT = MyBase.Columns("BANK_DATUMGEBRUIKT")
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id = MyBase.Columns("INCASSOMACHTIGINGEN_GEBRUIKT_Id")
        End Sub

        Private Sub InitClass()
            Me.columnBANK_DATUMGEBRUIKT = New Global.System.Data.DataColumn("BANK_DATUMGEBRUIKT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_DATUMGEBRUIKT)
            Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id = New Global.System.Data.DataColumn("INCASSOMACHTIGINGEN_GEBRUIKT_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnINCASSOMACHTIGINGEN_GEBRUIKT_Id)
        End Sub

        Public Function NewINCASSOMACHTIGING_GEBRUIKTRow() As INCASSOMACHTIGING_GEBRUIKTRow
            Return CType(Me.NewRow,INCASSOMACHTIGING_GEBRUIKTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INCASSOMACHTIGING_GEBRUIKTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INCASSOMACHTIGING_GEBRUIKTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INCASSOMACHTIGING_GEBRUIKTRowChanged(Me, New INCASSOMACHTIGING_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGING_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INCASSOMACHTIGING_GEBRUIKTRowChanging(Me, New INCASSOMACHTIGING_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGING_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INCASSOMACHTIGING_GEBRUIKTRowDeleted(Me, New INCASSOMACHTIGING_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGING_GEBRUIKTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INCASSOMACHTIGING_GEBRUIKTRowDeleting(Me, New INCASSOMACHTIGING_GEBRUIKTRowChangeEvent(CType(e.Row,INCASSOMACHTIGING_GEBRUIKTRow), e.Action))
        End Sub

        Public Sub RemoveINCASSOMACHTIGING_GEBRUIKTRow(ByVal row As INCASSOMACHTIGING_GEBRUIKTRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_DOCUMENTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_DOCUMENTENRow)

        Private columnNAW_DOCUMENTEN_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_DOCUMENTEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_DOCUMENTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENTEN_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_DOCUMENTENRowChanging As NAW_DOCUMENTENRowChangeEventHandler
        Public Event NAW_DOCUMENTENRowChanged As NAW_DOCUMENTENRowChangeEventHandler
        Public Event NAW_DOCUMENTENRowDeleting As NAW_DOCUMENTENRowChangeEventHandler
        Public Event NAW_DOCUMENTENRowDeleted As NAW_DOCUMENTENRowChangeEventHandler

        Public Overloads Sub AddNAW_DOCUMENTENRow(ByVal row As NAW_DOCUMENTENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_DOCUMENTEN_Id = MyBase.Columns("NAW_DOCUMENTEN_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_DOCUMENTEN_Id = New Global.System.Data.DataColumn("NAW_DOCUMENTEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENTEN_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_DOCUMENTEN_Id}, true))
            Me.columnNAW_DOCUMENTEN_Id.AutoIncrement = true
            Me.columnNAW_DOCUMENTEN_Id.AllowDBNull = false
            Me.columnNAW_DOCUMENTEN_Id.Unique = true
        End Sub

        Public Function NewNAW_DOCUMENTENRow() As NAW_DOCUMENTENRow
            Return CType(Me.NewRow,NAW_DOCUMENTENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_DOCUMENTENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_DOCUMENTENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_DOCUMENTENRowChanged(Me, New NAW_DOCUMENTENRowChangeEvent(CType(e.Row,NAW_DOCUMENTENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_DOCUMENTENRowChanging(Me, New NAW_DOCUMENTENRowChangeEvent(CType(e.Row,NAW_DOCUMENTENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_DOCUMENTENRowDeleted(Me, New NAW_DOCUMENTENRowChangeEvent(CType(e.Row,NAW_DOCUMENTENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_DOCUMENTENRowDeleting(Me, New NAW_DOCUMENTENRowChangeEvent(CType(e.Row,NAW_DOCUMENTENRow), e.Action))
        End Sub

        Public Sub RemoveNAW_DOCUMENTENRow(ByVal row As NAW_DOCUMENTENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_DOCUMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_DOCUMENTRow)

        Private columnDOC_SOORT As Global.System.Data.DataColumn
        Private columnDOC_LAYOUTNUMMER As Global.System.Data.DataColumn
        Private columnNAW_DOCUMENTEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_DOCUMENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_DOCUMENTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENTEN_Id
            End Get
        End Property

        Public Event NAW_DOCUMENTRowChanging As NAW_DOCUMENTRowChangeEventHandler
        Public Event NAW_DOCUMENTRowChanged As NAW_DOCUMENTRowChangeEventHandler
        Public Event NAW_DOCUMENTRowDeleting As NAW_DOCUMENTRowChangeEventHandler
        Public Event NAW_DOCUMENTRowDeleted As NAW_DOCUMENTRowChangeEventHandler

        Public Overloads Sub AddNAW_DOCUMENTRow(ByVal row As NAW_DOCUMENTRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDOC_SOORT = MyBase.Columns("DOC_SOORT")
            Me.columnDOC_LAYOUTNUMMER = MyBase.Columns("DOC_LAYOUTNUMMER")
            Me.columnNAW_DOCUMENTEN_Id = MyBase.Columns("NAW_DOCUMENTEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDOC_SOORT = New Global.System.Data.DataColumn("DOC_SOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_SOORT)
            Me.columnDOC_LAYOUTNUMMER = New Global.System.Data.DataColumn("DOC_LAYOUTNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_LAYOUTNUMMER)
            Me.columnNAW_DOCUMENTEN_Id = New Global.System.Data.DataColumn("NAW_DOCUMENTEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENTEN_Id)
            Me.columnDOC_SOORT.AllowDBNull = false
        End Sub

        Public Function NewNAW_DOCUMENTRow() As NAW_DOCUMENTRow
            Return CType(Me.NewRow,NAW_DOCUMENTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_DOCUMENTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_DOCUMENTRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_DOCUMENTRowChanged(Me, New NAW_DOCUMENTRowChangeEvent(CType(e.Row,NAW_DOCUMENTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_DOCUMENTRowChanging(Me, New NAW_DOCUMENTRowChangeEvent(CType(e.Row,NAW_DOCUMENTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_DOCUMENTRowDeleted(Me, New NAW_DOCUMENTRowChangeEvent(CType(e.Row,NAW_DOCUMENTRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_DOCUMENTRowDeleting(Me, New NAW_DOCUMENTRowChangeEvent(CType(e.Row,NAW_DOCUMENTRow), e.Action))
        End Sub

        Public Sub RemoveNAW_DOCUMENTRow(ByVal row As NAW_DOCUMENTRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_DOCUMENT_INSTELLINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_DOCUMENT_INSTELLINGRow)

        Private columnDOC_DOCUMENTSOORT As Global.System.Data.DataColumn
        Private columnNAW_DOCUMENT_INSTELLING_Id As Global.System.Data.DataColumn
        Private columnNAW_DOCUMENTEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_DOCUMENT_INSTELLING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_DOCUMENT_INSTELLING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENT_INSTELLING_Id
            End Get
        End Property

        Public ReadOnly Property NAW_DOCUMENTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENTEN_Id
            End Get
        End Property

        Public Event NAW_DOCUMENT_INSTELLINGRowChanging As NAW_DOCUMENT_INSTELLINGRowChangeEventHandler
        Public Event NAW_DOCUMENT_INSTELLINGRowChanged As NAW_DOCUMENT_INSTELLINGRowChangeEventHandler
        Public Event NAW_DOCUMENT_INSTELLINGRowDeleting As NAW_DOCUMENT_INSTELLINGRowChangeEventHandler
        Public Event NAW_DOCUMENT_INSTELLINGRowDeleted As NAW_DOCUMENT_INSTELLINGRowChangeEventHandler

        Public Overloads Sub AddNAW_DOCUMENT_INSTELLINGRow(ByVal row As NAW_DOCUMENT_INSTELLINGRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDOC_DOCUMENTSOORT = MyBase.Columns("DOC_DOCUMENTSOORT")
            Me.columnNAW_DOCUMENT_INSTELLING_Id = MyBase.Columns("NAW_DOCUMENT_INSTELLING_Id")
            Me.columnNAW_DOCUMENTEN_Id = MyBase.Columns("NAW_DOCUMENTEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDOC_DOCUMENTSOORT = New Global.System.Data.DataColumn("DOC_DOCUMENTSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_DOCUMENTSOORT)
            Me.columnNAW_DOCUMENT_INSTELLING_Id = New Global.System.Data.DataColumn("NAW_DOCUMENT_INSTELLING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENT_INSTELLING_Id)
            Me.columnNAW_DOCUMENTEN_Id = New Global.System.Data.DataColumn("NAW_DOCUMENTEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENTEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_DOCUMENT_INSTELLING_Id}, true))
            Me.columnDOC_DOCUMENTSOORT.AllowDBNull = false
            Me.columnNAW_DOCUMENT_INSTELLING_Id.AutoIncrement = true
            Me.columnNAW_DOCUMENT_INSTELLING_Id.AllowDBNull = false
            Me.columnNAW_DOCUMENT_INSTELLING_Id.Unique = true
        End Sub

        Public Function NewNAW_DOCUMENT_INSTELLINGRow() As NAW_DOCUMENT_INSTELLINGRow
            Return CType(Me.NewRow,NAW_DOCUMENT_INSTELLINGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_DOCUMENT_INSTELLINGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_DOCUMENT_INSTELLINGRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_DOCUMENT_INSTELLINGRowChanged(Me, New NAW_DOCUMENT_INSTELLINGRowChangeEvent(CType(e.Row,NAW_DOCUMENT_INSTELLINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_DOCUMENT_INSTELLINGRowChanging(Me, New NAW_DOCUMENT_INSTELLINGRowChangeEvent(CType(e.Row,NAW_DOCUMENT_INSTELLINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_DOCUMENT_INSTELLINGRowDeleted(Me, New NAW_DOCUMENT_INSTELLINGRowChangeEvent(CType(e.Row,NAW_DOCUMENT_INSTELLINGRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_DOCUMENT_INSTELLINGRowDeleting(Me, New NAW_DOCUMENT_INSTELLINGRowChangeEvent(CType(e.Row,NAW_DOCUMENT_INSTELLINGRow), e.Action))
        End Sub

        Public Sub RemoveNAW_DOCUMENT_INSTELLINGRow(ByVal row As NAW_DOCUMENT_INSTELLINGRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DOC_REGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DOC_REGELSRow)

        Private columnDOC_REGELS_Id As Global.System.Data.DataColumn
        Private columnNAW_DOCUMENT_INSTELLING_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DOC_REGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DOC_REGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_REGELS_Id
            End Get
        End Property

        Public ReadOnly Property NAW_DOCUMENT_INSTELLING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_DOCUMENT_INSTELLING_Id
            End Get
        End Property

        Public Event DOC_REGELSRowChanging As DOC_REGELSRowChangeEventHandler
        Public Event DOC_REGELSRowChanged As DOC_REGELSRowChangeEventHandler
        Public Event DOC_REGELSRowDeleting As DOC_REGELSRowChangeEventHandler
        Public Event DOC_REGELSRowDeleted As DOC_REGELSRowChangeEventHandler

        Public Overloads Sub AddDOC_REGELSRow(ByVal row As DOC_REGELSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDOC_REGELS_Id = MyBase.Columns("DOC_REGELS_Id")
            Me.columnNAW_DOCUMENT_INSTELLING_Id = MyBase.Columns("NAW_DOCUMENT_INSTELLING_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDOC_REGELS_Id = New Global.System.Data.DataColumn("DOC_REGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDOC_REGELS_Id)
            Me.columnNAW_DOCUMENT_INSTELLING_Id = New Global.System.Data.DataColumn("NAW_DOCUMENT_INSTELLING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_DOCUMENT_INSTELLING_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDOC_REGELS_Id}, true))
            Me.columnDOC_REGELS_Id.AutoIncrement = true
            Me.columnDOC_REGELS_Id.AllowDBNull = false
            Me.columnDOC_REGELS_Id.Unique = true
        End Sub

        Public Function NewDOC_REGELSRow() As DOC_REGELSRow
            Return CType(Me.NewRow,DOC_REGELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOC_REGELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOC_REGELSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DOC_REGELSRowChanged(Me, New DOC_REGELSRowChangeEvent(CType(e.Row,DOC_REGELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DOC_REGELSRowChanging(Me, New DOC_REGELSRowChangeEvent(CType(e.Row,DOC_REGELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DOC_REGELSRowDeleted(Me, New DOC_REGELSRowChangeEvent(CType(e.Row,DOC_REGELSRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DOC_REGELSRowDeleting(Me, New DOC_REGELSRowChangeEvent(CType(e.Row,DOC_REGELSRow), e.Action))
        End Sub

        Public Sub RemoveDOC_REGELSRow(ByVal row As DOC_REGELSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    ' Columns as DOC_REGEL of KING_RELATIES.
    Partial Public Class DOC_REGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of DOC_REGELRow)

        Private columnDOC_REGELSOORT As Global.System.Data.DataColumn
        Private columnDOC_AFDRUKFORMAATNUMMER As Global.System.Data.DataColumn
        Private columnDOC_AFDRUKVOORWAARDE As Global.System.Data.DataColumn
        Private columnDOC_LAYOUTNUMMER_EXCLBTW As Global.System.Data.DataColumn
        Private columnDOC_LAYOUTNUMMER_INCLBTW As Global.System.Data.DataColumn
        Private columnDOC_REGELS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DOC_REGEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property DOC_REGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOC_REGELS_Id
            End Get
        End Property

        Public Event DOC_REGELRowChanging As DOC_REGELRowChangeEventHandler
        Public Event DOC_REGELRowChanged As DOC_REGELRowChangeEventHandler
        Public Event DOC_REGELRowDeleting As DOC_REGELRowChangeEventHandler
        Public Event DOC_REGELRowDeleted As DOC_REGELRowChangeEventHandler

        Public Overloads Sub AddDOC_REGELRow(ByVal row As DOC_REGELRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDOC_REGELSOORT = MyBase.Columns("DOC_REGELSOORT")
            Me.columnDOC_AFDRUKFORMAATNUMMER = MyBase.Columns("DOC_AFDRUKFORMAATNUMMER")
            Me.columnDOC_AFDRUKVOORWAARDE = MyBase.Columns("DOC_AFDRUKVOORWAARDE")
            Me.columnDOC_LAYOUTNUMMER_EXCLBTW = MyBase.Columns("DOC_LAYOUTNUMMER_EXCLBTW")
            Me.columnDOC_LAYOUTNUMMER_INCLBTW = MyBase.Columns("DOC_LAYOUTNUMMER_INCLBTW")
            Me.columnDOC_REGELS_Id = MyBase.Columns("DOC_REGELS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDOC_REGELSOORT = New Global.System.Data.DataColumn("DOC_REGELSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_REGELSOORT)
            Me.columnDOC_AFDRUKFORMAATNUMMER = New Global.System.Data.DataColumn("DOC_AFDRUKFORMAATNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_AFDRUKFORMAATNUMMER)
            Me.columnDOC_AFDRUKVOORWAARDE = New Global.System.Data.DataColumn("DOC_AFDRUKVOORWAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_AFDRUKVOORWAARDE)
            Me.columnDOC_LAYOUTNUMMER_EXCLBTW = New Global.System.Data.DataColumn("DOC_LAYOUTNUMMER_EXCLBTW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_LAYOUTNUMMER_EXCLBTW)
            Me.columnDOC_LAYOUTNUMMER_INCLBTW = New Global.System.Data.DataColumn("DOC_LAYOUTNUMMER_INCLBTW", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_LAYOUTNUMMER_INCLBTW)
            Me.columnDOC_REGELS_Id = New Global.System.Data.DataColumn("DOC_REGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDOC_REGELS_Id)
            Me.columnDOC_REGELSOORT.AllowDBNull = false
        End Sub

        Public Function NewDOC_REGELRow() As DOC_REGELRow
            Return CType(Me.NewRow,DOC_REGELRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DOC_REGELRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DOC_REGELRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DOC_REGELRowChanged(Me, New DOC_REGELRowChangeEvent(CType(e.Row,DOC_REGELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DOC_REGELRowChanging(Me, New DOC_REGELRowChangeEvent(CType(e.Row,DOC_REGELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DOC_REGELRowDeleted(Me, New DOC_REGELRowChangeEvent(CType(e.Row,DOC_REGELRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DOC_REGELRowDeleting(Me, New DOC_REGELRowChangeEvent(CType(e.Row,DOC_REGELRow), e.Action))
        End Sub

        Public Sub RemoveDOC_REGELRow(ByVal row As DOC_REGELRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VRIJERUBRIEKENRow)

        Private columnNAW_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        Private columnDEBITEUR_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public ReadOnly Property DEBITEUR_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBITEUR_Id
            End Get
        End Property

        Public Event NAW_VRIJERUBRIEKENRowChanging As NAW_VRIJERUBRIEKENRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKENRowChanged As NAW_VRIJERUBRIEKENRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKENRowDeleting As NAW_VRIJERUBRIEKENRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKENRowDeleted As NAW_VRIJERUBRIEKENRowChangeEventHandler

        Public Overloads Sub AddNAW_VRIJERUBRIEKENRow(ByVal row As NAW_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_VRIJERUBRIEKEN_Id = MyBase.Columns("NAW_VRIJERUBRIEKEN_Id")
            Me.columnDEBITEUR_Id = MyBase.Columns("DEBITEUR_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEKEN_Id)
            Me.columnDEBITEUR_Id = New Global.System.Data.DataColumn("DEBITEUR_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDEBITEUR_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNAW_VRIJERUBRIEKEN_Id}, true))
            Me.columnNAW_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnNAW_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnNAW_VRIJERUBRIEKEN_Id.Unique = true
        End Sub

        Public Function NewNAW_VRIJERUBRIEKENRow() As NAW_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,NAW_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VRIJERUBRIEKENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VRIJERUBRIEKENRowChanged(Me, New NAW_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VRIJERUBRIEKENRowChanging(Me, New NAW_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VRIJERUBRIEKENRowDeleted(Me, New NAW_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VRIJERUBRIEKENRowDeleting(Me, New NAW_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKENRow), e.Action))
        End Sub

        Public Sub RemoveNAW_VRIJERUBRIEKENRow(ByVal row As NAW_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class NAW_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_VRIJERUBRIEKRow)

        Private columnNAW_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        Private columnNAW_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        Private columnNAW_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "NAW_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property NAW_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEK_NAAM
            End Get
        End Property

        Public ReadOnly Property NAW_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEK_WAARDE
            End Get
        End Property

        Public ReadOnly Property NAW_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public Event NAW_VRIJERUBRIEKRowChanging As NAW_VRIJERUBRIEKRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKRowChanged As NAW_VRIJERUBRIEKRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKRowDeleting As NAW_VRIJERUBRIEKRowChangeEventHandler
        Public Event NAW_VRIJERUBRIEKRowDeleted As NAW_VRIJERUBRIEKRowChangeEventHandler

        Public Overloads Sub AddNAW_VRIJERUBRIEKRow(ByVal row As NAW_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnNAW_VRIJERUBRIEK_NAAM = MyBase.Columns("NAW_VRIJERUBRIEK_NAAM")
            Me.columnNAW_VRIJERUBRIEK_WAARDE = MyBase.Columns("NAW_VRIJERUBRIEK_WAARDE")
            Me.columnNAW_VRIJERUBRIEKEN_Id = MyBase.Columns("NAW_VRIJERUBRIEKEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnNAW_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEK_NAAM)
            Me.columnNAW_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEK_WAARDE)
            Me.columnNAW_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("NAW_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_VRIJERUBRIEKEN_Id)
            Me.columnNAW_VRIJERUBRIEK_NAAM.AllowDBNull = false
            Me.columnNAW_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub

        Public Function NewNAW_VRIJERUBRIEKRow() As NAW_VRIJERUBRIEKRow
            Return CType(Me.NewRow,NAW_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NAW_VRIJERUBRIEKRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NAW_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NAW_VRIJERUBRIEKRowChanged(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NAW_VRIJERUBRIEKRowChanging(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NAW_VRIJERUBRIEKRowDeleted(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NAW_VRIJERUBRIEKRowDeleting(Me, New NAW_VRIJERUBRIEKRowChangeEvent(CType(e.Row,NAW_VRIJERUBRIEKRow), e.Action))
        End Sub

        Public Sub RemoveNAW_VRIJERUBRIEKRow(ByVal row As NAW_VRIJERUBRIEKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

End Class
