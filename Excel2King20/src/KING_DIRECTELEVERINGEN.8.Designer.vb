Option Strict Off
Option Explicit On

' Written to complete the generated pieces KING_DIRECTELEVERINGEN*.Designer.vb: the members they and
' KingDirecteLeveringen.vb use that no piece holds, in the same form as the generated code.
Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DIRECTELEVERINGKOPRowChangeEventHandler(ByVal sender As Object, ByVal e As DIRECTELEVERINGKOPRowChangeEvent)

    Public Delegate Sub DIRECTELEVERINGREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As DIRECTELEVERINGREGELRowChangeEvent)

    Public Delegate Sub DIRECTELEVERINGREGELDETAILSRowChangeEventHandler(ByVal sender As Object, ByVal e As DIRECTELEVERINGREGELDETAILSRowChangeEvent)

    Public Delegate Sub DIRECTELEVERINGREGELDETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As DIRECTELEVERINGREGELDETAILRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class DIRECTELEVERINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGENRow)

        Private columnDIRECTELEVERINGEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERINGEN"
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

        Public ReadOnly Property DIRECTELEVERINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGEN_Id
            End Get
        End Property

        Public Overloads Sub AddDIRECTELEVERINGENRow(ByVal row As DIRECTELEVERINGENRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDIRECTELEVERINGEN_Id = MyBase.Columns("DIRECTELEVERINGEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDIRECTELEVERINGEN_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDIRECTELEVERINGEN_Id}, true))
            Me.columnDIRECTELEVERINGEN_Id.AutoIncrement = true
            Me.columnDIRECTELEVERINGEN_Id.AllowDBNull = false
            Me.columnDIRECTELEVERINGEN_Id.Unique = true
        End Sub

        Public Function NewDIRECTELEVERINGENRow() As DIRECTELEVERINGENRow
            Return CType(Me.NewRow,DIRECTELEVERINGENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGENRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class DIRECTELEVERINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGRow)

        Private columnDIRECTELEVERING_Id As Global.System.Data.DataColumn

        Private columnDIRECTELEVERINGEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERING"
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

        Public ReadOnly Property DIRECTELEVERING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERING_Id
            End Get
        End Property

        Public ReadOnly Property DIRECTELEVERINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGEN_Id
            End Get
        End Property

        Public Overloads Sub AddDIRECTELEVERINGRow(ByVal row As DIRECTELEVERINGRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDIRECTELEVERING_Id = MyBase.Columns("DIRECTELEVERING_Id")
            Me.columnDIRECTELEVERINGEN_Id = MyBase.Columns("DIRECTELEVERINGEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDIRECTELEVERING_Id = New Global.System.Data.DataColumn("DIRECTELEVERING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERING_Id)
            Me.columnDIRECTELEVERINGEN_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDIRECTELEVERING_Id}, true))
            Me.columnDIRECTELEVERING_Id.AutoIncrement = true
            Me.columnDIRECTELEVERING_Id.AllowDBNull = false
            Me.columnDIRECTELEVERING_Id.Unique = true
        End Sub

        Public Function NewDIRECTELEVERINGRow() As DIRECTELEVERINGRow
            Return CType(Me.NewRow,DIRECTELEVERINGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGRow)
        End Function
    End Class

    Partial Public Class DIRECTELEVERINGKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGKOPRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERINGKOP"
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

        Public ReadOnly Property DLK_ONTVANGSTNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_ONTVANGSTNUMMER
            End Get
        End Property

        Public ReadOnly Property DLK_LEVERANCIERNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_LEVERANCIERNUMMER
            End Get
        End Property

        Public ReadOnly Property DLK_LEVERANCIEREANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_LEVERANCIEREANCODE
            End Get
        End Property

        Public ReadOnly Property DLK_ONTVANGSTDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_ONTVANGSTDATUM
            End Get
        End Property

        Public ReadOnly Property DLK_VALUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_VALUTA
            End Get
        End Property

        Public ReadOnly Property DLK_BEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_BEDRAG
            End Get
        End Property

        Public ReadOnly Property DLK_BETALINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_BETALINGSCONDITIE
            End Get
        End Property

        Public ReadOnly Property DLK_AANGEMAAKTDOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_AANGEMAAKTDOOR
            End Get
        End Property

        Public ReadOnly Property DLK_AANGEMAAKTOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_AANGEMAAKTOP
            End Get
        End Property

        Public ReadOnly Property DLK_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property DLK_PAKBONNUMMERLEVERANCIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_PAKBONNUMMERLEVERANCIER
            End Get
        End Property

        Public ReadOnly Property DLK_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_OPMERKING
            End Get
        End Property

        Public ReadOnly Property DLK_FACTUURBOEKINGMAKENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_FACTUURBOEKINGMAKEN
            End Get
        End Property

        Public ReadOnly Property DLK_FACTUURNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_FACTUURNUMMER
            End Get
        End Property

        Public ReadOnly Property DLK_FACTUURDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_FACTUURDATUM
            End Get
        End Property

        Public ReadOnly Property DLK_VERVALDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_VERVALDATUM
            End Get
        End Property

        Public ReadOnly Property DLK_BETALINGSKENMERKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLK_BETALINGSKENMERK
            End Get
        End Property

        Public ReadOnly Property DIRECTELEVERING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERING_Id
            End Get
        End Property
    End Class

    Partial Public Class DIRECTELEVERINGREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGREGELSRow)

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

        Public ReadOnly Property DIRECTELEVERINGREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERINGREGELS_Id
            End Get
        End Property

        Public ReadOnly Property DIRECTELEVERING_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTELEVERING_Id
            End Get
        End Property

        Public Overloads Sub AddDIRECTELEVERINGREGELSRow(ByVal row As DIRECTELEVERINGREGELSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnDIRECTELEVERINGREGELS_Id = MyBase.Columns("DIRECTELEVERINGREGELS_Id")
            Me.columnDIRECTELEVERING_Id = MyBase.Columns("DIRECTELEVERING_Id")
        End Sub

        Private Sub InitClass()
            Me.columnDIRECTELEVERINGREGELS_Id = New Global.System.Data.DataColumn("DIRECTELEVERINGREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERINGREGELS_Id)
            Me.columnDIRECTELEVERING_Id = New Global.System.Data.DataColumn("DIRECTELEVERING_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnDIRECTELEVERING_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDIRECTELEVERINGREGELS_Id}, true))
            Me.columnDIRECTELEVERINGREGELS_Id.AutoIncrement = true
            Me.columnDIRECTELEVERINGREGELS_Id.AllowDBNull = false
            Me.columnDIRECTELEVERINGREGELS_Id.Unique = true
        End Sub

        Public Function NewDIRECTELEVERINGREGELSRow() As DIRECTELEVERINGREGELSRow
            Return CType(Me.NewRow,DIRECTELEVERINGREGELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DIRECTELEVERINGREGELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DIRECTELEVERINGREGELSRow)
        End Function
    End Class

    Partial Public Class DIRECTELEVERINGREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of DIRECTELEVERINGREGELRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DIRECTELEVERINGREGEL"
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

        Public ReadOnly Property DLR_SOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_SOORT
            End Get
        End Property

        Public ReadOnly Property DLR_ARTIKELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_ARTIKELNUMMER
            End Get
        End Property

        Public ReadOnly Property DLR_ARTIKELEANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_ARTIKELEANCODE
            End Get
        End Property

        Public ReadOnly Property DLR_ARTIKELNUMMERLEVERANCIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_ARTIKELNUMMERLEVERANCIER
            End Get
        End Property

        Public ReadOnly Property DLR_BESTELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_BESTELNUMMER
            End Get
        End Property

        Public ReadOnly Property DLR_BESTELREGELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_BESTELREGELNUMMER
            End Get
        End Property

        Public ReadOnly Property DLR_PARTIJNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_PARTIJNUMMER
            End Get
        End Property

        Public ReadOnly Property DLR_INKOOPEENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLR_INKOOPEENHEID
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIRECTELEVERINGREGELRow
        Inherits Global.System.Data.DataRow

        Public Property DIRECTELEVERINGREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGEL_IdColumn) = value
            End Set
        End Property

        Public Property DIRECTELEVERINGREGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERINGREGELS_Id' in table 'DIRECTELEVERINGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DIRECTELEVERINGREGELS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DIRECTELEVERINGREGELDETAILSRow
        Inherits Global.System.Data.DataRow

        Private tableDIRECTELEVERINGREGELDETAILS As DIRECTELEVERINGREGELDETAILSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGREGELDETAILS = CType(Me.Table,DIRECTELEVERINGREGELDETAILSDataTable)
        End Sub

        Public Property DIRECTELEVERINGREGELDETAILS_Id() As Integer
            Get
                Return CType(Me(Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGELDETAILS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGELDETAILS_IdColumn) = value
            End Set
        End Property

        Public Property DIRECTELEVERINGREGEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERINGREGEL_Id' in table 'DIRECTELEVERINGREGELDETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGELDETAILS.DIRECTELEVERINGREGEL_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DIRECTELEVERINGREGELDETAILRow
        Inherits Global.System.Data.DataRow

        Private tableDIRECTELEVERINGREGELDETAIL As DIRECTELEVERINGREGELDETAILDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGREGELDETAIL = CType(Me.Table,DIRECTELEVERINGREGELDETAILDataTable)
        End Sub

        Public Property DIRECTELEVERINGREGELDETAILS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGELDETAIL.DIRECTELEVERINGREGELDETAILS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERINGREGELDETAILS_Id' in table 'DIRECTELEVERINGREGELDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGELDETAIL.DIRECTELEVERINGREGELDETAILS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DIRECTELEVERINGKOPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DIRECTELEVERINGKOPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DIRECTELEVERINGKOPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DIRECTELEVERINGKOPRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DIRECTELEVERINGREGELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DIRECTELEVERINGREGELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DIRECTELEVERINGREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DIRECTELEVERINGREGELRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DIRECTELEVERINGREGELDETAILSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DIRECTELEVERINGREGELDETAILSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DIRECTELEVERINGREGELDETAILSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DIRECTELEVERINGREGELDETAILSRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class DIRECTELEVERINGREGELDETAILRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DIRECTELEVERINGREGELDETAILRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DIRECTELEVERINGREGELDETAILRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DIRECTELEVERINGREGELDETAILRow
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
