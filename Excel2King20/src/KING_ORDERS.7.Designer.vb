Option Strict Off
Option Explicit On

' Rest of KING_ORDERS (the pieces in KING_ORDERS*.Designer.vb), written in the style of the generated code
' with the members the pieces and KingOrders.vb use. ORDER, ORDERCOLLI and ORDERCOLLO follow the same tables
' of KING_UITLEVERHISTORIE (ORDER without ORDERNUMMER but with the action attribute that KingOrders.vb sets and
' that AddORDERKOPRow's parent index 1 = ORDER_Id implies); ORK_EINDBESTEMMINGADRES has the ADR_ columns of
' ORK_VERZENDADRES (the ADR_ types and lengths of NAW_VERZENDADRES); ORK_VRIJERUBRIEK(EN) follow the other
' *_VRIJERUBRIEK(EN) tables; ORDERREGELDETAIL has the columns of DIRECTELEVERINGREGELDETAIL with prefix ORRD_.
' Change events exist only for the tables whose pieces declare or raise them.
Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet

    Partial Public Class ORDERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERSRow)

        Public Overloads Sub AddORDERSRow(ByVal row As ORDERSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORDERS_Id = MyBase.Columns("ORDERS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORDERS_Id = New Global.System.Data.DataColumn("ORDERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERS_Id}, true))
            Me.columnORDERS_Id.AutoIncrement = true
            Me.columnORDERS_Id.AllowDBNull = false
            Me.columnORDERS_Id.Unique = true
        End Sub

        Public Function NewORDERSRow() As ORDERSRow
            Return CType(Me.NewRow,ORDERSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERSRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERSRowChanged(Me, New ORDERSRowChangeEvent(CType(e.Row,ORDERSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERSRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERSRowChanging(Me, New ORDERSRowChangeEvent(CType(e.Row,ORDERSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERSRowDeleted(Me, New ORDERSRowChangeEvent(CType(e.Row,ORDERSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERSRowDeleting(Me, New ORDERSRowChangeEvent(CType(e.Row,ORDERSRow), e.Action))
            End If
        End Sub

        Public Sub RemoveORDERSRow(ByVal row As ORDERSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERSRow
        Inherits Global.System.Data.DataRow

        Private tableORDERS As ORDERSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERS = CType(Me.Table,ORDERSDataTable)
        End Sub

        Public Property ORDERS_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERS.ORDERS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERS.ORDERS_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERRow)

        Private columnaction As Global.System.Data.DataColumn

        Private columnORDER_Id As Global.System.Data.DataColumn

        Private columnORDERS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property

        Public ReadOnly Property ORDER_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_Id
            End Get
        End Property

        Public ReadOnly Property ORDERS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERS_Id
            End Get
        End Property

        Public Overloads Sub AddORDERRow(ByVal row As ORDERRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnORDER_Id = MyBase.Columns("ORDER_Id")
            Me.columnORDERS_Id = MyBase.Columns("ORDERS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnORDER_Id = New Global.System.Data.DataColumn("ORDER_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDER_Id)
            Me.columnORDERS_Id = New Global.System.Data.DataColumn("ORDERS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERS_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDER_Id}, true))
            Me.columnaction.Namespace = ""
            Me.columnORDER_Id.AutoIncrement = true
            Me.columnORDER_Id.AllowDBNull = false
            Me.columnORDER_Id.Unique = true
        End Sub

        Public Function NewORDERRow() As ORDERRow
            Return CType(Me.NewRow,ORDERRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERRow)
        End Function

        Public Sub RemoveORDERRow(ByVal row As ORDERRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERRow
        Inherits Global.System.Data.DataRow

        Private tableORDER As ORDERDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDER = CType(Me.Table,ORDERDataTable)
        End Sub

        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDER.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'ORDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDER.actionColumn) = value
            End Set
        End Property

        Public Property ORDER_Id() As Integer
            Get
                Return CType(Me(Me.tableORDER.ORDER_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDER.ORDER_IdColumn) = value
            End Set
        End Property

        Public Property ORDERS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDER.ORDERS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERS_Id' in table 'ORDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDER.ORDERS_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERKOPRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERKOP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORK_INKOOPCOMBINATIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_INKOOPCOMBINATIE
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEURNUMMERFACTUURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEURNUMMERFACTUUR
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEUREANCODEFACTUURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEUREANCODEFACTUUR
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEURNUMMEROMZETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEURNUMMEROMZET
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEUREANCODEOMZETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEUREANCODEOMZET
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEURNUMMERPRIJZENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEURNUMMERPRIJZEN
            End Get
        End Property

        Public ReadOnly Property ORK_DEBITEUREANCODEPRIJZENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEBITEUREANCODEPRIJZEN
            End Get
        End Property

        Public ReadOnly Property ORK_FACTUURADRESSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_FACTUURADRESSOORT
            End Get
        End Property

        Public ReadOnly Property ORK_FACTUURADRESEANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_FACTUURADRESEANCODE
            End Get
        End Property

        Public ReadOnly Property ORK_VERZENDADRESSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VERZENDADRESSOORT
            End Get
        End Property

        Public ReadOnly Property ORK_VERZENDADRESNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VERZENDADRESNUMMER
            End Get
        End Property

        Public ReadOnly Property ORK_VERZENDADRESEANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VERZENDADRESEANCODE
            End Get
        End Property

        Public ReadOnly Property ORK_EINDBESTEMMINGSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_EINDBESTEMMINGSOORT
            End Get
        End Property

        Public ReadOnly Property ORK_EINDBESTEMMINGADRESNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_EINDBESTEMMINGADRESNUMMER
            End Get
        End Property

        Public ReadOnly Property ORK_EINDBESTEMMINGADRESEANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_EINDBESTEMMINGADRESEANCODE
            End Get
        End Property

        Public ReadOnly Property ORK_PRIJZENINEXBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_PRIJZENINEXBTW
            End Get
        End Property

        Public ReadOnly Property ORK_VERZAMELLIJSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VERZAMELLIJST
            End Get
        End Property

        Public ReadOnly Property ORK_DEELLEVERING_TOEGESTAANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_DEELLEVERING_TOEGESTAAN
            End Get
        End Property

        Public ReadOnly Property ORK_APARTEFACTUURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_APARTEFACTUUR
            End Get
        End Property

        Public ReadOnly Property ORK_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_KORTINGSPERCENTAGE
            End Get
        End Property

        Public ReadOnly Property ORK_MAGAZIJNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_MAGAZIJN
            End Get
        End Property

        Public ReadOnly Property ORK_VALUTACODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VALUTACODE
            End Get
        End Property

        Public ReadOnly Property ORK_BETALINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_BETALINGSCONDITIE
            End Get
        End Property

        Public ReadOnly Property ORK_LEVERINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_LEVERINGSCONDITIE
            End Get
        End Property

        Public ReadOnly Property ORK_KOSTENPLAATSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_KOSTENPLAATS
            End Get
        End Property

        Public ReadOnly Property ORK_KOSTENDRAGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_KOSTENDRAGER
            End Get
        End Property

        Public ReadOnly Property ORK_INCASSOREKENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_INCASSOREKENING
            End Get
        End Property

        Public ReadOnly Property ORK_EDIORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_EDIORDER
            End Get
        End Property

        Public ReadOnly Property ORK_EDIBUFFERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_EDIBUFFER
            End Get
        End Property

        Public ReadOnly Property ORK_MEENEMENINCBSAANGIFTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_MEENEMENINCBSAANGIFTE
            End Get
        End Property

        Public ReadOnly Property ORK_CBSGOEDERENSTROOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_CBSGOEDERENSTROOM
            End Get
        End Property

        Public ReadOnly Property ORK_CBSSTATISCHSTELSELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_CBSSTATISCHSTELSEL
            End Get
        End Property

        Public ReadOnly Property ORK_CBSLANDBESTEMMINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_CBSLANDBESTEMMING
            End Get
        End Property

        Public ReadOnly Property ORK_CBSVERKEERSGEBIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_CBSVERKEERSGEBIED
            End Get
        End Property

        Public ReadOnly Property ORDERKOP_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERKOP_Id
            End Get
        End Property

        Public ReadOnly Property ORDER_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_Id
            End Get
        End Property

        Public Event ORDERKOPRowChanging As ORDERKOPRowChangeEventHandler

        Public Event ORDERKOPRowChanged As ORDERKOPRowChangeEventHandler
    End Class

    Partial Public Class ORDERKOPRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERKOP = CType(Me.Table,ORDERKOPDataTable)
        End Sub

        Public Property ORDERKOP_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERKOP.ORDERKOP_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERKOP.ORDERKOP_IdColumn) = value
            End Set
        End Property

        Public Property ORDER_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORDER_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_Id' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORDER_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORK_VERZENDADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORK_VERZENDADRESRow)

        Public Overloads Sub AddORK_VERZENDADRESRow(ByVal row As ORK_VERZENDADRESRow)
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
            Me.columnADR_OPMERKING = MyBase.Columns("ADR_OPMERKING")
            Me.columnORDERKOP_Id = MyBase.Columns("ORDERKOP_Id")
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
            Me.columnADR_OPMERKING = New Global.System.Data.DataColumn("ADR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_OPMERKING)
            Me.columnORDERKOP_Id = New Global.System.Data.DataColumn("ORDERKOP_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERKOP_Id)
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
        End Sub

        Public Function NewORK_VERZENDADRESRow() As ORK_VERZENDADRESRow
            Return CType(Me.NewRow,ORK_VERZENDADRESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORK_VERZENDADRESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORK_VERZENDADRESRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORK_VERZENDADRESRowChangedEvent) Is Nothing) Then
                RaiseEvent ORK_VERZENDADRESRowChanged(Me, New ORK_VERZENDADRESRowChangeEvent(CType(e.Row,ORK_VERZENDADRESRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORK_VERZENDADRESRowChangingEvent) Is Nothing) Then
                RaiseEvent ORK_VERZENDADRESRowChanging(Me, New ORK_VERZENDADRESRowChangeEvent(CType(e.Row,ORK_VERZENDADRESRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORK_VERZENDADRESRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORK_VERZENDADRESRowDeleted(Me, New ORK_VERZENDADRESRowChangeEvent(CType(e.Row,ORK_VERZENDADRESRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORK_VERZENDADRESRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORK_VERZENDADRESRowDeleting(Me, New ORK_VERZENDADRESRowChangeEvent(CType(e.Row,ORK_VERZENDADRESRow), e.Action))
            End If
        End Sub

        Public Sub RemoveORK_VERZENDADRESRow(ByVal row As ORK_VERZENDADRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORK_VERZENDADRESRow
        Inherits Global.System.Data.DataRow

        Private tableORK_VERZENDADRES As ORK_VERZENDADRESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORK_VERZENDADRES = CType(Me.Table,ORK_VERZENDADRESDataTable)
        End Sub

        Public Property ORDERKOP_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORK_VERZENDADRES.ORDERKOP_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERKOP_Id' in table 'ORK_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_VERZENDADRES.ORDERKOP_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORK_EINDBESTEMMINGADRESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORK_EINDBESTEMMINGADRESRow)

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

        Public Sub New()
            MyBase.New
            Me.TableName = "ORK_EINDBESTEMMINGADRES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORDERKOP_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERKOP_Id
            End Get
        End Property

        Public Overloads Sub AddORK_EINDBESTEMMINGADRESRow(ByVal row As ORK_EINDBESTEMMINGADRESRow)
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
            Me.columnADR_OPMERKING = MyBase.Columns("ADR_OPMERKING")
            Me.columnORDERKOP_Id = MyBase.Columns("ORDERKOP_Id")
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
            Me.columnADR_OPMERKING = New Global.System.Data.DataColumn("ADR_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADR_OPMERKING)
            Me.columnORDERKOP_Id = New Global.System.Data.DataColumn("ORDERKOP_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERKOP_Id)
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
        End Sub

        Public Function NewORK_EINDBESTEMMINGADRESRow() As ORK_EINDBESTEMMINGADRESRow
            Return CType(Me.NewRow,ORK_EINDBESTEMMINGADRESRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORK_EINDBESTEMMINGADRESRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORK_EINDBESTEMMINGADRESRow)
        End Function

        Public Sub RemoveORK_EINDBESTEMMINGADRESRow(ByVal row As ORK_EINDBESTEMMINGADRESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORK_EINDBESTEMMINGADRESRow
        Inherits Global.System.Data.DataRow

        Private tableORK_EINDBESTEMMINGADRES As ORK_EINDBESTEMMINGADRESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORK_EINDBESTEMMINGADRES = CType(Me.Table,ORK_EINDBESTEMMINGADRESDataTable)
        End Sub

        Public Property ORDERKOP_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORK_EINDBESTEMMINGADRES.ORDERKOP_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERKOP_Id' in table 'ORK_EINDBESTEMMINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_EINDBESTEMMINGADRES.ORDERKOP_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORK_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORK_VRIJERUBRIEKENRow)

        Private columnORK_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn

        Private columnORDERKOP_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORK_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORK_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public ReadOnly Property ORDERKOP_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERKOP_Id
            End Get
        End Property

        Public Overloads Sub AddORK_VRIJERUBRIEKENRow(ByVal row As ORK_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORK_VRIJERUBRIEKEN_Id = MyBase.Columns("ORK_VRIJERUBRIEKEN_Id")
            Me.columnORDERKOP_Id = MyBase.Columns("ORDERKOP_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORK_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ORK_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORK_VRIJERUBRIEKEN_Id)
            Me.columnORDERKOP_Id = New Global.System.Data.DataColumn("ORDERKOP_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERKOP_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORK_VRIJERUBRIEKEN_Id}, true))
            Me.columnORK_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnORK_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnORK_VRIJERUBRIEKEN_Id.Unique = true
        End Sub

        Public Function NewORK_VRIJERUBRIEKENRow() As ORK_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,ORK_VRIJERUBRIEKENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORK_VRIJERUBRIEKENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORK_VRIJERUBRIEKENRow)
        End Function

        Public Sub RemoveORK_VRIJERUBRIEKENRow(ByVal row As ORK_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORK_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow

        Private tableORK_VRIJERUBRIEKEN As ORK_VRIJERUBRIEKENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORK_VRIJERUBRIEKEN = CType(Me.Table,ORK_VRIJERUBRIEKENDataTable)
        End Sub

        Public Property ORK_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableORK_VRIJERUBRIEKEN.ORK_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORK_VRIJERUBRIEKEN.ORK_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property

        Public Property ORDERKOP_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORK_VRIJERUBRIEKEN.ORDERKOP_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERKOP_Id' in table 'ORK_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_VRIJERUBRIEKEN.ORDERKOP_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORK_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORK_VRIJERUBRIEKRow)

        Private columnORK_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn

        Private columnORK_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn

        Private columnORK_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORK_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORK_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VRIJERUBRIEK_NAAM
            End Get
        End Property

        Public ReadOnly Property ORK_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VRIJERUBRIEK_WAARDE
            End Get
        End Property

        Public ReadOnly Property ORK_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORK_VRIJERUBRIEKEN_Id
            End Get
        End Property

        Public Overloads Sub AddORK_VRIJERUBRIEKRow(ByVal row As ORK_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORK_VRIJERUBRIEK_NAAM = MyBase.Columns("ORK_VRIJERUBRIEK_NAAM")
            Me.columnORK_VRIJERUBRIEK_WAARDE = MyBase.Columns("ORK_VRIJERUBRIEK_WAARDE")
            Me.columnORK_VRIJERUBRIEKEN_Id = MyBase.Columns("ORK_VRIJERUBRIEKEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORK_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("ORK_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VRIJERUBRIEK_NAAM)
            Me.columnORK_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("ORK_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORK_VRIJERUBRIEK_WAARDE)
            Me.columnORK_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ORK_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORK_VRIJERUBRIEKEN_Id)
            Me.columnORK_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub

        Public Function NewORK_VRIJERUBRIEKRow() As ORK_VRIJERUBRIEKRow
            Return CType(Me.NewRow,ORK_VRIJERUBRIEKRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORK_VRIJERUBRIEKRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORK_VRIJERUBRIEKRow)
        End Function

        Public Sub RemoveORK_VRIJERUBRIEKRow(ByVal row As ORK_VRIJERUBRIEKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORK_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow

        Private tableORK_VRIJERUBRIEK As ORK_VRIJERUBRIEKDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORK_VRIJERUBRIEK = CType(Me.Table,ORK_VRIJERUBRIEKDataTable)
        End Sub

        Public Property ORK_VRIJERUBRIEK_NAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEK_NAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VRIJERUBRIEK_NAAM' in table 'ORK_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property

        Public Property ORK_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VRIJERUBRIEK_WAARDE' in table 'ORK_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property

        Public Property ORK_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VRIJERUBRIEKEN_Id' in table 'ORK_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORK_VRIJERUBRIEK.ORK_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERCOLLIDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERCOLLIRow)

        Private columnORDERCOLLI_Id As Global.System.Data.DataColumn

        Private columnORDER_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERCOLLI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORDERCOLLI_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERCOLLI_Id
            End Get
        End Property

        Public ReadOnly Property ORDER_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_Id
            End Get
        End Property

        Public Overloads Sub AddORDERCOLLIRow(ByVal row As ORDERCOLLIRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORDERCOLLI_Id = MyBase.Columns("ORDERCOLLI_Id")
            Me.columnORDER_Id = MyBase.Columns("ORDER_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORDERCOLLI_Id = New Global.System.Data.DataColumn("ORDERCOLLI_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERCOLLI_Id)
            Me.columnORDER_Id = New Global.System.Data.DataColumn("ORDER_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDER_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERCOLLI_Id}, true))
            Me.columnORDERCOLLI_Id.AutoIncrement = true
            Me.columnORDERCOLLI_Id.AllowDBNull = false
            Me.columnORDERCOLLI_Id.Unique = true
        End Sub

        Public Function NewORDERCOLLIRow() As ORDERCOLLIRow
            Return CType(Me.NewRow,ORDERCOLLIRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERCOLLIRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERCOLLIRow)
        End Function

        Public Sub RemoveORDERCOLLIRow(ByVal row As ORDERCOLLIRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERCOLLIRow
        Inherits Global.System.Data.DataRow

        Private tableORDERCOLLI As ORDERCOLLIDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERCOLLI = CType(Me.Table,ORDERCOLLIDataTable)
        End Sub

        Public Property ORDERCOLLI_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERCOLLI.ORDERCOLLI_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERCOLLI.ORDERCOLLI_IdColumn) = value
            End Set
        End Property

        Public Property ORDER_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLI.ORDER_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_Id' in table 'ORDERCOLLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLI.ORDER_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERCOLLODataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERCOLLORow)

        Private columnCOLLO_REGELNUMMER As Global.System.Data.DataColumn

        Private columnCOLLO_TYPE As Global.System.Data.DataColumn

        Private columnCOLLO_TYPE_OMSCHRIJVING As Global.System.Data.DataColumn

        Private columnCOLLO_CODE_BIJ_VERVOERDER As Global.System.Data.DataColumn

        Private columnCOLLO_AANTAL As Global.System.Data.DataColumn

        Private columnCOLLO_GEWICHT As Global.System.Data.DataColumn

        Private columnCOLLO_VOLUME As Global.System.Data.DataColumn

        Private columnCOLLO_HOOGTE As Global.System.Data.DataColumn

        Private columnCOLLO_BREEDTE As Global.System.Data.DataColumn

        Private columnCOLLO_DIEPTE As Global.System.Data.DataColumn

        Private columnCOLLO_LENGTE As Global.System.Data.DataColumn

        Private columnCOLLO_LENGTE_EENHEID As Global.System.Data.DataColumn

        Private columnCOLLO_TRACKTRACE_CODE As Global.System.Data.DataColumn

        Private columnCOLLO_TRACKTRACE_URL As Global.System.Data.DataColumn

        Private columnCOLLO_OPMERKING As Global.System.Data.DataColumn

        Private columnORDERCOLLI_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERCOLLO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORDERCOLLI_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERCOLLI_Id
            End Get
        End Property

        Public Overloads Sub AddORDERCOLLORow(ByVal row As ORDERCOLLORow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnCOLLO_REGELNUMMER = MyBase.Columns("COLLO_REGELNUMMER")
            Me.columnCOLLO_TYPE = MyBase.Columns("COLLO_TYPE")
            Me.columnCOLLO_TYPE_OMSCHRIJVING = MyBase.Columns("COLLO_TYPE_OMSCHRIJVING")
            Me.columnCOLLO_CODE_BIJ_VERVOERDER = MyBase.Columns("COLLO_CODE_BIJ_VERVOERDER")
            Me.columnCOLLO_AANTAL = MyBase.Columns("COLLO_AANTAL")
            Me.columnCOLLO_GEWICHT = MyBase.Columns("COLLO_GEWICHT")
            Me.columnCOLLO_VOLUME = MyBase.Columns("COLLO_VOLUME")
            Me.columnCOLLO_HOOGTE = MyBase.Columns("COLLO_HOOGTE")
            Me.columnCOLLO_BREEDTE = MyBase.Columns("COLLO_BREEDTE")
            Me.columnCOLLO_DIEPTE = MyBase.Columns("COLLO_DIEPTE")
            Me.columnCOLLO_LENGTE = MyBase.Columns("COLLO_LENGTE")
            Me.columnCOLLO_LENGTE_EENHEID = MyBase.Columns("COLLO_LENGTE_EENHEID")
            Me.columnCOLLO_TRACKTRACE_CODE = MyBase.Columns("COLLO_TRACKTRACE_CODE")
            Me.columnCOLLO_TRACKTRACE_URL = MyBase.Columns("COLLO_TRACKTRACE_URL")
            Me.columnCOLLO_OPMERKING = MyBase.Columns("COLLO_OPMERKING")
            Me.columnORDERCOLLI_Id = MyBase.Columns("ORDERCOLLI_Id")
        End Sub

        Private Sub InitClass()
            Me.columnCOLLO_REGELNUMMER = New Global.System.Data.DataColumn("COLLO_REGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_REGELNUMMER)
            Me.columnCOLLO_TYPE = New Global.System.Data.DataColumn("COLLO_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TYPE)
            Me.columnCOLLO_TYPE_OMSCHRIJVING = New Global.System.Data.DataColumn("COLLO_TYPE_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TYPE_OMSCHRIJVING)
            Me.columnCOLLO_CODE_BIJ_VERVOERDER = New Global.System.Data.DataColumn("COLLO_CODE_BIJ_VERVOERDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_CODE_BIJ_VERVOERDER)
            Me.columnCOLLO_AANTAL = New Global.System.Data.DataColumn("COLLO_AANTAL", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_AANTAL)
            Me.columnCOLLO_GEWICHT = New Global.System.Data.DataColumn("COLLO_GEWICHT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_GEWICHT)
            Me.columnCOLLO_VOLUME = New Global.System.Data.DataColumn("COLLO_VOLUME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_VOLUME)
            Me.columnCOLLO_HOOGTE = New Global.System.Data.DataColumn("COLLO_HOOGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_HOOGTE)
            Me.columnCOLLO_BREEDTE = New Global.System.Data.DataColumn("COLLO_BREEDTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_BREEDTE)
            Me.columnCOLLO_DIEPTE = New Global.System.Data.DataColumn("COLLO_DIEPTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_DIEPTE)
            Me.columnCOLLO_LENGTE = New Global.System.Data.DataColumn("COLLO_LENGTE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_LENGTE)
            Me.columnCOLLO_LENGTE_EENHEID = New Global.System.Data.DataColumn("COLLO_LENGTE_EENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_LENGTE_EENHEID)
            Me.columnCOLLO_TRACKTRACE_CODE = New Global.System.Data.DataColumn("COLLO_TRACKTRACE_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TRACKTRACE_CODE)
            Me.columnCOLLO_TRACKTRACE_URL = New Global.System.Data.DataColumn("COLLO_TRACKTRACE_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_TRACKTRACE_URL)
            Me.columnCOLLO_OPMERKING = New Global.System.Data.DataColumn("COLLO_OPMERKING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLLO_OPMERKING)
            Me.columnORDERCOLLI_Id = New Global.System.Data.DataColumn("ORDERCOLLI_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERCOLLI_Id)
            Me.columnCOLLO_TYPE.MaxLength = 20
            Me.columnCOLLO_TYPE_OMSCHRIJVING.MaxLength = 40
            Me.columnCOLLO_CODE_BIJ_VERVOERDER.MaxLength = 20
            Me.columnCOLLO_LENGTE_EENHEID.MaxLength = 10
            Me.columnCOLLO_TRACKTRACE_CODE.MaxLength = 40
            Me.columnCOLLO_TRACKTRACE_URL.MaxLength = 255
        End Sub

        Public Function NewORDERCOLLORow() As ORDERCOLLORow
            Return CType(Me.NewRow,ORDERCOLLORow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERCOLLORow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERCOLLORow)
        End Function

        Public Sub RemoveORDERCOLLORow(ByVal row As ORDERCOLLORow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERCOLLORow
        Inherits Global.System.Data.DataRow

        Private tableORDERCOLLO As ORDERCOLLODataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERCOLLO = CType(Me.Table,ORDERCOLLODataTable)
        End Sub

        Public Property ORDERCOLLI_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.ORDERCOLLI_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERCOLLI_Id' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.ORDERCOLLI_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELSRow)

        Private columnORDERREGELS_Id As Global.System.Data.DataColumn

        Private columnORDER_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERREGELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORDERREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGELS_Id
            End Get
        End Property

        Public ReadOnly Property ORDER_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDER_Id
            End Get
        End Property

        Public Overloads Sub AddORDERREGELSRow(ByVal row As ORDERREGELSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORDERREGELS_Id = MyBase.Columns("ORDERREGELS_Id")
            Me.columnORDER_Id = MyBase.Columns("ORDER_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORDERREGELS_Id = New Global.System.Data.DataColumn("ORDERREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGELS_Id)
            Me.columnORDER_Id = New Global.System.Data.DataColumn("ORDER_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDER_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERREGELS_Id}, true))
            Me.columnORDERREGELS_Id.AutoIncrement = true
            Me.columnORDERREGELS_Id.AllowDBNull = false
            Me.columnORDERREGELS_Id.Unique = true
        End Sub

        Public Function NewORDERREGELSRow() As ORDERREGELSRow
            Return CType(Me.NewRow,ORDERREGELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERREGELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERREGELSRow)
        End Function

        Public Sub RemoveORDERREGELSRow(ByVal row As ORDERREGELSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERREGELSRow
        Inherits Global.System.Data.DataRow

        Private tableORDERREGELS As ORDERREGELSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERREGELS = CType(Me.Table,ORDERREGELSDataTable)
        End Sub

        Public Property ORDERREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERREGELS.ORDERREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERREGELS.ORDERREGELS_IdColumn) = value
            End Set
        End Property

        Public Property ORDER_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERREGELS.ORDER_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_Id' in table 'ORDERREGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERREGELS.ORDER_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERREGEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property

        Public ReadOnly Property ORDERREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGEL_Id
            End Get
        End Property

        Public ReadOnly Property ORDERREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGELS_Id
            End Get
        End Property

        Public Event ORDERREGELRowChanging As ORDERREGELRowChangeEventHandler

        Public Event ORDERREGELRowChanged As ORDERREGELRowChangeEventHandler

        Public Event ORDERREGELRowDeleting As ORDERREGELRowChangeEventHandler

        Public Event ORDERREGELRowDeleted As ORDERREGELRowChangeEventHandler

        Public Overloads Sub AddORDERREGELRow(ByVal row As ORDERREGELRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class ORDERREGELRow
        Inherits Global.System.Data.DataRow

        Private tableORDERREGEL As ORDERREGELDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERREGEL = CType(Me.Table,ORDERREGELDataTable)
        End Sub

        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERREGEL.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'ORDERREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERREGEL.actionColumn) = value
            End Set
        End Property

        Public Property ORDERREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERREGEL.ORDERREGEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERREGEL.ORDERREGEL_IdColumn) = value
            End Set
        End Property

        Public Property ORDERREGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERREGEL.ORDERREGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERREGELS_Id' in table 'ORDERREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERREGEL.ORDERREGELS_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERREGELDETAILSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELDETAILSRow)

        Public Event ORDERREGELDETAILSRowDeleting As ORDERREGELDETAILSRowChangeEventHandler

        Public Event ORDERREGELDETAILSRowDeleted As ORDERREGELDETAILSRowChangeEventHandler

        Public Overloads Sub AddORDERREGELDETAILSRow(ByVal row As ORDERREGELDETAILSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORDERREGELDETAILS_Id = MyBase.Columns("ORDERREGELDETAILS_Id")
            Me.columnORDERREGEL_Id = MyBase.Columns("ORDERREGEL_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORDERREGELDETAILS_Id = New Global.System.Data.DataColumn("ORDERREGELDETAILS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGELDETAILS_Id)
            Me.columnORDERREGEL_Id = New Global.System.Data.DataColumn("ORDERREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGEL_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnORDERREGELDETAILS_Id}, true))
            Me.columnORDERREGELDETAILS_Id.AutoIncrement = true
            Me.columnORDERREGELDETAILS_Id.AllowDBNull = false
            Me.columnORDERREGELDETAILS_Id.Unique = true
        End Sub

        Public Function NewORDERREGELDETAILSRow() As ORDERREGELDETAILSRow
            Return CType(Me.NewRow,ORDERREGELDETAILSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERREGELDETAILSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERREGELDETAILSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ORDERREGELDETAILSRowChangedEvent) Is Nothing) Then
                RaiseEvent ORDERREGELDETAILSRowChanged(Me, New ORDERREGELDETAILSRowChangeEvent(CType(e.Row,ORDERREGELDETAILSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ORDERREGELDETAILSRowChangingEvent) Is Nothing) Then
                RaiseEvent ORDERREGELDETAILSRowChanging(Me, New ORDERREGELDETAILSRowChangeEvent(CType(e.Row,ORDERREGELDETAILSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ORDERREGELDETAILSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ORDERREGELDETAILSRowDeleted(Me, New ORDERREGELDETAILSRowChangeEvent(CType(e.Row,ORDERREGELDETAILSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ORDERREGELDETAILSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ORDERREGELDETAILSRowDeleting(Me, New ORDERREGELDETAILSRowChangeEvent(CType(e.Row,ORDERREGELDETAILSRow), e.Action))
            End If
        End Sub

        Public Sub RemoveORDERREGELDETAILSRow(ByVal row As ORDERREGELDETAILSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERREGELDETAILSRow
        Inherits Global.System.Data.DataRow

        Private tableORDERREGELDETAILS As ORDERREGELDETAILSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERREGELDETAILS = CType(Me.Table,ORDERREGELDETAILSDataTable)
        End Sub

        Public Property ORDERREGELDETAILS_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERREGELDETAILS.ORDERREGELDETAILS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERREGELDETAILS.ORDERREGELDETAILS_IdColumn) = value
            End Set
        End Property

        Public Property ORDERREGEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERREGELDETAILS.ORDERREGEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERREGEL_Id' in table 'ORDERREGELDETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERREGELDETAILS.ORDERREGEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ORDERREGELDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of ORDERREGELDETAILRow)

        Private columnORRD_SERIENUMMER As Global.System.Data.DataColumn

        Private columnORRD_AANTALONTVANGEN As Global.System.Data.DataColumn

        Private columnORRD_AANTALCORRECTIE As Global.System.Data.DataColumn

        Private columnORRD_ORDERNUMMER As Global.System.Data.DataColumn

        Private columnORRD_ORDERREGELNUMMER As Global.System.Data.DataColumn

        Private columnORRD_BESTELREGELSOORT As Global.System.Data.DataColumn

        Private columnORDERREGELDETAILS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ORDERREGELDETAIL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property ORDERREGELDETAILS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORDERREGELDETAILS_Id
            End Get
        End Property

        Public Overloads Sub AddORDERREGELDETAILRow(ByVal row As ORDERREGELDETAILRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnORRD_SERIENUMMER = MyBase.Columns("ORRD_SERIENUMMER")
            Me.columnORRD_AANTALONTVANGEN = MyBase.Columns("ORRD_AANTALONTVANGEN")
            Me.columnORRD_AANTALCORRECTIE = MyBase.Columns("ORRD_AANTALCORRECTIE")
            Me.columnORRD_ORDERNUMMER = MyBase.Columns("ORRD_ORDERNUMMER")
            Me.columnORRD_ORDERREGELNUMMER = MyBase.Columns("ORRD_ORDERREGELNUMMER")
            Me.columnORRD_BESTELREGELSOORT = MyBase.Columns("ORRD_BESTELREGELSOORT")
            Me.columnORDERREGELDETAILS_Id = MyBase.Columns("ORDERREGELDETAILS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnORRD_SERIENUMMER = New Global.System.Data.DataColumn("ORRD_SERIENUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_SERIENUMMER)
            Me.columnORRD_AANTALONTVANGEN = New Global.System.Data.DataColumn("ORRD_AANTALONTVANGEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_AANTALONTVANGEN)
            Me.columnORRD_AANTALCORRECTIE = New Global.System.Data.DataColumn("ORRD_AANTALCORRECTIE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_AANTALCORRECTIE)
            Me.columnORRD_ORDERNUMMER = New Global.System.Data.DataColumn("ORRD_ORDERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_ORDERNUMMER)
            Me.columnORRD_ORDERREGELNUMMER = New Global.System.Data.DataColumn("ORRD_ORDERREGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_ORDERREGELNUMMER)
            Me.columnORRD_BESTELREGELSOORT = New Global.System.Data.DataColumn("ORRD_BESTELREGELSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORRD_BESTELREGELSOORT)
            Me.columnORDERREGELDETAILS_Id = New Global.System.Data.DataColumn("ORDERREGELDETAILS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnORDERREGELDETAILS_Id)
            Me.columnORRD_SERIENUMMER.MaxLength = 20
        End Sub

        Public Function NewORDERREGELDETAILRow() As ORDERREGELDETAILRow
            Return CType(Me.NewRow,ORDERREGELDETAILRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ORDERREGELDETAILRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ORDERREGELDETAILRow)
        End Function

        Public Sub RemoveORDERREGELDETAILRow(ByVal row As ORDERREGELDETAILRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ORDERREGELDETAILRow
        Inherits Global.System.Data.DataRow

        Private tableORDERREGELDETAIL As ORDERREGELDETAILDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERREGELDETAIL = CType(Me.Table,ORDERREGELDETAILDataTable)
        End Sub

        Public Property ORDERREGELDETAILS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERREGELDETAIL.ORDERREGELDETAILS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERREGELDETAILS_Id' in table 'ORDERREGELDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERREGELDETAIL.ORDERREGELDETAILS_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub ORDERSRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERSRowChangeEvent)

    Public Class ORDERSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERKOPRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERKOPRowChangeEvent)

    Public Class ORDERKOPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERKOPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERKOPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERKOPRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORK_VERZENDADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As ORK_VERZENDADRESRowChangeEvent)

    Public Class ORK_VERZENDADRESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORK_VERZENDADRESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORK_VERZENDADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORK_VERZENDADRESRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERREGELRowChangeEvent)

    Public Class ORDERREGELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERREGELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERREGELRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ORDERREGELDETAILSRowChangeEventHandler(ByVal sender As Object, ByVal e As ORDERREGELDETAILSRowChangeEvent)

    Public Class ORDERREGELDETAILSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ORDERREGELDETAILSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ORDERREGELDETAILSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ORDERREGELDETAILSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
