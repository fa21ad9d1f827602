Option Strict Off
Option Explicit On

' The parts of the KING_TARIEVEN typed DataSet that the first commit lacks
' (KING_TARIEVEN.Designer.vb, KING_TARIEVEN.2.Designer.vb and KING_TARIEVEN.vb hold the rest), in
' the style of the generated code. The columns of TAR_TAALOMSCHRIJVING and TAR_WEBWINKEL are
' inferred as for ART_TAALOMSCHRIJVING/ART_WEBWINKEL of KING_ARTIKELEN (no piece of either is in the
' sources): fields named after their table (TAR_TAALOMSCHRIJVING_TAAL/_OMSCHRIJVING, the latter 40 long as
' TAR_OMSCHRIJVING, and TAR_WEBWINKEL_WEBWINKEL) and the action attribute of TAR_WEBWINKELS. The other
' columns follow the DataSet's InitClass and KingTarieven.vb.
Partial Public Class KING_TARIEVEN

    Public Delegate Sub TARIEVENRowChangeEventHandler(ByVal sender As Object, ByVal e As TARIEVENRowChangeEvent)

    Public Delegate Sub TARIEFRowChangeEventHandler(ByVal sender As Object, ByVal e As TARIEFRowChangeEvent)

    Public Delegate Sub TAR_WEBWINKELSRowChangeEventHandler(ByVal sender As Object, ByVal e As TAR_WEBWINKELSRowChangeEvent)

    Public Delegate Sub TAR_WEBWINKELRowChangeEventHandler(ByVal sender As Object, ByVal e As TAR_WEBWINKELRowChangeEvent)

    Public Delegate Sub TAR_TAALOMSCHRIJVINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As TAR_TAALOMSCHRIJVINGENRowChangeEvent)

    Public Delegate Sub TAR_TAALOMSCHRIJVINGRowChangeEventHandler(ByVal sender As Object, ByVal e As TAR_TAALOMSCHRIJVINGRowChangeEvent)

    Public Delegate Sub TAR_PROJECT_GEGEVENSRowChangeEventHandler(ByVal sender As Object, ByVal e As TAR_PROJECT_GEGEVENSRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class TARIEVENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TARIEVENRow)

        Private columnTARIEVEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TARIEVEN"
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

        Public ReadOnly Property TARIEVEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEVEN_Id
            End Get
        End Property

        Public Event TARIEVENRowChanging As TARIEVENRowChangeEventHandler

        Public Event TARIEVENRowChanged As TARIEVENRowChangeEventHandler

        Public Event TARIEVENRowDeleting As TARIEVENRowChangeEventHandler

        Public Event TARIEVENRowDeleted As TARIEVENRowChangeEventHandler

        Public Overloads Sub AddTARIEVENRow(ByVal row As TARIEVENRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TARIEVENDataTable = CType(MyBase.Clone, TARIEVENDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TARIEVENDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTARIEVEN_Id = MyBase.Columns("TARIEVEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnTARIEVEN_Id = New Global.System.Data.DataColumn("TARIEVEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEVEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTARIEVEN_Id}, true))
            Me.columnTARIEVEN_Id.AutoIncrement = true
            Me.columnTARIEVEN_Id.AllowDBNull = false
            Me.columnTARIEVEN_Id.Unique = true
        End Sub

        Public Function NewTARIEVENRow() As TARIEVENRow
            Return CType(Me.NewRow, TARIEVENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TARIEVENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TARIEVENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TARIEVENRowChangedEvent) Is Nothing) Then
                RaiseEvent TARIEVENRowChanged(Me, New TARIEVENRowChangeEvent(CType(e.Row, TARIEVENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TARIEVENRowChangingEvent) Is Nothing) Then
                RaiseEvent TARIEVENRowChanging(Me, New TARIEVENRowChangeEvent(CType(e.Row, TARIEVENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TARIEVENRowDeletedEvent) Is Nothing) Then
                RaiseEvent TARIEVENRowDeleted(Me, New TARIEVENRowChangeEvent(CType(e.Row, TARIEVENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TARIEVENRowDeletingEvent) Is Nothing) Then
                RaiseEvent TARIEVENRowDeleting(Me, New TARIEVENRowChangeEvent(CType(e.Row, TARIEVENRow), e.Action))
            End If
        End Sub

        Public Sub RemoveTARIEVENRow(ByVal row As TARIEVENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TARIEFDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "TARIEF"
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

        Public ReadOnly Property TAR_NUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_NUMMER
            End Get
        End Property

        Public ReadOnly Property TAR_ZOEKCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_ZOEKCODE
            End Get
        End Property

        Public ReadOnly Property TAR_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property TAR_OPBRENGSTGROEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_OPBRENGSTGROEP
            End Get
        End Property

        Public ReadOnly Property TAR_BTWCODEVERKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_BTWCODEVERKOOP
            End Get
        End Property

        Public ReadOnly Property TAR_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_KORTINGSPERCENTAGE
            End Get
        End Property

        Public ReadOnly Property TAR_AANTALDECIMALENPRIJZENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_AANTALDECIMALENPRIJZEN
            End Get
        End Property

        Public ReadOnly Property TAR_AANTALDECIMALENAANTALLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_AANTALDECIMALENAANTALLEN
            End Get
        End Property

        Public ReadOnly Property TAR_KOSTPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_KOSTPRIJS
            End Get
        End Property

        Public ReadOnly Property TAR_VERKOOPPRIJSINCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_VERKOOPPRIJSINCLBTW
            End Get
        End Property

        Public ReadOnly Property TAR_VERKOOPPRIJSEXCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_VERKOOPPRIJSEXCLBTW
            End Get
        End Property

        Public ReadOnly Property TAR_AANTALLEN_BIJHOUDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_AANTALLEN_BIJHOUDEN
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class TAR_WEBWINKELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAR_WEBWINKELSRow)

        Private columnaction As Global.System.Data.DataColumn

        Private columnTAR_WEBWINKELS_Id As Global.System.Data.DataColumn

        Private columnTARIEF_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TAR_WEBWINKELS"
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

        Public ReadOnly Property TAR_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBWINKELS_Id
            End Get
        End Property

        Public ReadOnly Property TARIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEF_Id
            End Get
        End Property

        Public Event TAR_WEBWINKELSRowChanging As TAR_WEBWINKELSRowChangeEventHandler

        Public Event TAR_WEBWINKELSRowChanged As TAR_WEBWINKELSRowChangeEventHandler

        Public Event TAR_WEBWINKELSRowDeleting As TAR_WEBWINKELSRowChangeEventHandler

        Public Event TAR_WEBWINKELSRowDeleted As TAR_WEBWINKELSRowChangeEventHandler

        Public Overloads Sub AddTAR_WEBWINKELSRow(ByVal row As TAR_WEBWINKELSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAR_WEBWINKELSDataTable = CType(MyBase.Clone, TAR_WEBWINKELSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAR_WEBWINKELSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnTAR_WEBWINKELS_Id = MyBase.Columns("TAR_WEBWINKELS_Id")
            Me.columnTARIEF_Id = MyBase.Columns("TARIEF_Id")
        End Sub

        Private Sub InitClass()
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnTAR_WEBWINKELS_Id = New Global.System.Data.DataColumn("TAR_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTAR_WEBWINKELS_Id)
            Me.columnTARIEF_Id = New Global.System.Data.DataColumn("TARIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEF_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTAR_WEBWINKELS_Id}, true))
            Me.columnaction.Namespace = ""
            Me.columnTAR_WEBWINKELS_Id.AutoIncrement = true
            Me.columnTAR_WEBWINKELS_Id.AllowDBNull = false
            Me.columnTAR_WEBWINKELS_Id.Unique = true
        End Sub

        Public Function NewTAR_WEBWINKELSRow() As TAR_WEBWINKELSRow
            Return CType(Me.NewRow, TAR_WEBWINKELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAR_WEBWINKELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAR_WEBWINKELSRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAR_WEBWINKELSRowChangedEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELSRowChanged(Me, New TAR_WEBWINKELSRowChangeEvent(CType(e.Row, TAR_WEBWINKELSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAR_WEBWINKELSRowChangingEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELSRowChanging(Me, New TAR_WEBWINKELSRowChangeEvent(CType(e.Row, TAR_WEBWINKELSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAR_WEBWINKELSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELSRowDeleted(Me, New TAR_WEBWINKELSRowChangeEvent(CType(e.Row, TAR_WEBWINKELSRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAR_WEBWINKELSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELSRowDeleting(Me, New TAR_WEBWINKELSRowChangeEvent(CType(e.Row, TAR_WEBWINKELSRow), e.Action))
            End If
        End Sub

        Public Sub RemoveTAR_WEBWINKELSRow(ByVal row As TAR_WEBWINKELSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class TAR_WEBWINKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAR_WEBWINKELRow)

        Private columnTAR_WEBWINKEL_WEBWINKEL As Global.System.Data.DataColumn

        Private columnTAR_WEBWINKELS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TAR_WEBWINKEL"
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

        Public ReadOnly Property TAR_WEBWINKEL_WEBWINKELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBWINKEL_WEBWINKEL
            End Get
        End Property

        Public ReadOnly Property TAR_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBWINKELS_Id
            End Get
        End Property

        Public Event TAR_WEBWINKELRowChanging As TAR_WEBWINKELRowChangeEventHandler

        Public Event TAR_WEBWINKELRowChanged As TAR_WEBWINKELRowChangeEventHandler

        Public Event TAR_WEBWINKELRowDeleting As TAR_WEBWINKELRowChangeEventHandler

        Public Event TAR_WEBWINKELRowDeleted As TAR_WEBWINKELRowChangeEventHandler

        Public Overloads Sub AddTAR_WEBWINKELRow(ByVal row As TAR_WEBWINKELRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAR_WEBWINKELDataTable = CType(MyBase.Clone, TAR_WEBWINKELDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAR_WEBWINKELDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTAR_WEBWINKEL_WEBWINKEL = MyBase.Columns("TAR_WEBWINKEL_WEBWINKEL")
            Me.columnTAR_WEBWINKELS_Id = MyBase.Columns("TAR_WEBWINKELS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnTAR_WEBWINKEL_WEBWINKEL = New Global.System.Data.DataColumn("TAR_WEBWINKEL_WEBWINKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_WEBWINKEL_WEBWINKEL)
            Me.columnTAR_WEBWINKELS_Id = New Global.System.Data.DataColumn("TAR_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTAR_WEBWINKELS_Id)
        End Sub

        Public Function NewTAR_WEBWINKELRow() As TAR_WEBWINKELRow
            Return CType(Me.NewRow, TAR_WEBWINKELRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAR_WEBWINKELRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAR_WEBWINKELRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAR_WEBWINKELRowChangedEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELRowChanged(Me, New TAR_WEBWINKELRowChangeEvent(CType(e.Row, TAR_WEBWINKELRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAR_WEBWINKELRowChangingEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELRowChanging(Me, New TAR_WEBWINKELRowChangeEvent(CType(e.Row, TAR_WEBWINKELRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAR_WEBWINKELRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELRowDeleted(Me, New TAR_WEBWINKELRowChangeEvent(CType(e.Row, TAR_WEBWINKELRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAR_WEBWINKELRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAR_WEBWINKELRowDeleting(Me, New TAR_WEBWINKELRowChangeEvent(CType(e.Row, TAR_WEBWINKELRow), e.Action))
            End If
        End Sub

        Public Sub RemoveTAR_WEBWINKELRow(ByVal row As TAR_WEBWINKELRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class TAR_TAALOMSCHRIJVINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAR_TAALOMSCHRIJVINGENRow)

        Private columnTAR_TAALOMSCHRIJVINGEN_Id As Global.System.Data.DataColumn

        Private columnTARIEF_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TAR_TAALOMSCHRIJVINGEN"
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

        Public ReadOnly Property TAR_TAALOMSCHRIJVINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_TAALOMSCHRIJVINGEN_Id
            End Get
        End Property

        Public ReadOnly Property TARIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEF_Id
            End Get
        End Property

        Public Event TAR_TAALOMSCHRIJVINGENRowChanging As TAR_TAALOMSCHRIJVINGENRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGENRowChanged As TAR_TAALOMSCHRIJVINGENRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGENRowDeleting As TAR_TAALOMSCHRIJVINGENRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGENRowDeleted As TAR_TAALOMSCHRIJVINGENRowChangeEventHandler

        Public Overloads Sub AddTAR_TAALOMSCHRIJVINGENRow(ByVal row As TAR_TAALOMSCHRIJVINGENRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAR_TAALOMSCHRIJVINGENDataTable = CType(MyBase.Clone, TAR_TAALOMSCHRIJVINGENDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAR_TAALOMSCHRIJVINGENDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id = MyBase.Columns("TAR_TAALOMSCHRIJVINGEN_Id")
            Me.columnTARIEF_Id = MyBase.Columns("TARIEF_Id")
        End Sub

        Private Sub InitClass()
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id = New Global.System.Data.DataColumn("TAR_TAALOMSCHRIJVINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTAR_TAALOMSCHRIJVINGEN_Id)
            Me.columnTARIEF_Id = New Global.System.Data.DataColumn("TARIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEF_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTAR_TAALOMSCHRIJVINGEN_Id}, true))
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id.AutoIncrement = true
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id.AllowDBNull = false
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id.Unique = true
        End Sub

        Public Function NewTAR_TAALOMSCHRIJVINGENRow() As TAR_TAALOMSCHRIJVINGENRow
            Return CType(Me.NewRow, TAR_TAALOMSCHRIJVINGENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAR_TAALOMSCHRIJVINGENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAR_TAALOMSCHRIJVINGENRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGENRowChangedEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGENRowChanged(Me, New TAR_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGENRowChangingEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGENRowChanging(Me, New TAR_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGENRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGENRowDeleted(Me, New TAR_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGENRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGENRowDeleting(Me, New TAR_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub

        Public Sub RemoveTAR_TAALOMSCHRIJVINGENRow(ByVal row As TAR_TAALOMSCHRIJVINGENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>
    Public Class TAR_TAALOMSCHRIJVINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAR_TAALOMSCHRIJVINGRow)

        Private columnTAR_TAALOMSCHRIJVING_TAAL As Global.System.Data.DataColumn

        Private columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING As Global.System.Data.DataColumn

        Private columnTAR_TAALOMSCHRIJVINGEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TAR_TAALOMSCHRIJVING"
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

        Public ReadOnly Property TAR_TAALOMSCHRIJVING_TAALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_TAALOMSCHRIJVING_TAAL
            End Get
        End Property

        Public ReadOnly Property TAR_TAALOMSCHRIJVING_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property TAR_TAALOMSCHRIJVINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_TAALOMSCHRIJVINGEN_Id
            End Get
        End Property

        Public Event TAR_TAALOMSCHRIJVINGRowChanging As TAR_TAALOMSCHRIJVINGRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGRowChanged As TAR_TAALOMSCHRIJVINGRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGRowDeleting As TAR_TAALOMSCHRIJVINGRowChangeEventHandler

        Public Event TAR_TAALOMSCHRIJVINGRowDeleted As TAR_TAALOMSCHRIJVINGRowChangeEventHandler

        Public Overloads Sub AddTAR_TAALOMSCHRIJVINGRow(ByVal row As TAR_TAALOMSCHRIJVINGRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAR_TAALOMSCHRIJVINGDataTable = CType(MyBase.Clone, TAR_TAALOMSCHRIJVINGDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAR_TAALOMSCHRIJVINGDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTAR_TAALOMSCHRIJVING_TAAL = MyBase.Columns("TAR_TAALOMSCHRIJVING_TAAL")
            Me.columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING = MyBase.Columns("TAR_TAALOMSCHRIJVING_OMSCHRIJVING")
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id = MyBase.Columns("TAR_TAALOMSCHRIJVINGEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnTAR_TAALOMSCHRIJVING_TAAL = New Global.System.Data.DataColumn("TAR_TAALOMSCHRIJVING_TAAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_TAALOMSCHRIJVING_TAAL)
            Me.columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING = New Global.System.Data.DataColumn("TAR_TAALOMSCHRIJVING_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING)
            Me.columnTAR_TAALOMSCHRIJVINGEN_Id = New Global.System.Data.DataColumn("TAR_TAALOMSCHRIJVINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTAR_TAALOMSCHRIJVINGEN_Id)
            Me.columnTAR_TAALOMSCHRIJVING_OMSCHRIJVING.MaxLength = 40
        End Sub

        Public Function NewTAR_TAALOMSCHRIJVINGRow() As TAR_TAALOMSCHRIJVINGRow
            Return CType(Me.NewRow, TAR_TAALOMSCHRIJVINGRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAR_TAALOMSCHRIJVINGRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAR_TAALOMSCHRIJVINGRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGRowChangedEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGRowChanged(Me, New TAR_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGRowChangingEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGRowChanging(Me, New TAR_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGRowDeleted(Me, New TAR_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAR_TAALOMSCHRIJVINGRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAR_TAALOMSCHRIJVINGRowDeleting(Me, New TAR_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row, TAR_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub

        Public Sub RemoveTAR_TAALOMSCHRIJVINGRow(ByVal row As TAR_TAALOMSCHRIJVINGRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TAR_PROJECT_GEGEVENSDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "TAR_PROJECT_GEGEVENS"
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

        Public ReadOnly Property TARIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEF_Id
            End Get
        End Property

        Public Overloads Sub AddTAR_PROJECT_GEGEVENSRow(ByVal row As TAR_PROJECT_GEGEVENSRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAR_PROJECT_GEGEVENSDataTable = CType(MyBase.Clone, TAR_PROJECT_GEGEVENSDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAR_PROJECT_GEGEVENSDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTAR_PROJECT_TARIEFSOORT = MyBase.Columns("TAR_PROJECT_TARIEFSOORT")
            Me.columnTAR_PROJECT_EENHEID = MyBase.Columns("TAR_PROJECT_EENHEID")
            Me.columnTAR_PROJECT_HEEFT_FACTUUREENHEID = MyBase.Columns("TAR_PROJECT_HEEFT_FACTUUREENHEID")
            Me.columnTAR_PROJECT_FACTUUREENHEID = MyBase.Columns("TAR_PROJECT_FACTUUREENHEID")
            Me.columnTAR_PROJECT_FACTUUREENHEIDFACTOR = MyBase.Columns("TAR_PROJECT_FACTUUREENHEIDFACTOR")
            Me.columnTAR_PROJECT_BEREKENVERKOOPPRIJSOBV = MyBase.Columns("TAR_PROJECT_BEREKENVERKOOPPRIJSOBV")
            Me.columnTAR_PROJECT_VERKOOPPRIJSEXCLBTW = MyBase.Columns("TAR_PROJECT_VERKOOPPRIJSEXCLBTW")
            Me.columnTAR_PROJECT_DOORBELASTPERCENTAGE = MyBase.Columns("TAR_PROJECT_DOORBELASTPERCENTAGE")
            Me.columnTAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING = MyBase.Columns("TAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING")
            Me.columnTAR_PROJECT_GEBLOKKEERDVOORINVOER = MyBase.Columns("TAR_PROJECT_GEBLOKKEERDVOORINVOER")
            Me.columnTARIEF_Id = MyBase.Columns("TARIEF_Id")
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TARIEFRow
        Inherits Global.System.Data.DataRow

        Public Property TARIEF_Id() As Integer
            Get
                Return CType(Me(Me.tableTARIEF.TARIEF_IdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTARIEF.TARIEF_IdColumn) = value
            End Set
        End Property

        Public Property TARIEVEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TARIEVEN_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIEVEN_Id' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTARIEF.TARIEVEN_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TAR_PROJECT_GEGEVENSRow
        Inherits Global.System.Data.DataRow

        Private tableTAR_PROJECT_GEGEVENS As TAR_PROJECT_GEGEVENSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAR_PROJECT_GEGEVENS = CType(Me.Table, TAR_PROJECT_GEGEVENSDataTable)
        End Sub

        Public Property TARIEF_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTAR_PROJECT_GEGEVENS.TARIEF_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIEF_Id' in table 'TAR_PROJECT_GEGEVENS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_PROJECT_GEGEVENS.TARIEF_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TAR_WEBWINKELSRow
        Inherits Global.System.Data.DataRow

        Private tableTAR_WEBWINKELS As TAR_WEBWINKELSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAR_WEBWINKELS = CType(Me.Table, TAR_WEBWINKELSDataTable)
        End Sub

        Public Property action() As String
            Get
                Try
                    Return CType(Me(Me.tableTAR_WEBWINKELS.actionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'TAR_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTAR_WEBWINKELS.actionColumn) = value
            End Set
        End Property

        Public Property TAR_WEBWINKELS_Id() As Integer
            Get
                Return CType(Me(Me.tableTAR_WEBWINKELS.TAR_WEBWINKELS_IdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_WEBWINKELS.TAR_WEBWINKELS_IdColumn) = value
            End Set
        End Property

        Public Property TARIEF_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTAR_WEBWINKELS.TARIEF_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIEF_Id' in table 'TAR_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_WEBWINKELS.TARIEF_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TAR_WEBWINKELRow
        Inherits Global.System.Data.DataRow

        Private tableTAR_WEBWINKEL As TAR_WEBWINKELDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAR_WEBWINKEL = CType(Me.Table, TAR_WEBWINKELDataTable)
        End Sub

        Public Property TAR_WEBWINKELS_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTAR_WEBWINKEL.TAR_WEBWINKELS_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_WEBWINKELS_Id' in table 'TAR_WEBWINKEL' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_WEBWINKEL.TAR_WEBWINKELS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TAR_TAALOMSCHRIJVINGENRow
        Inherits Global.System.Data.DataRow

        Private tableTAR_TAALOMSCHRIJVINGEN As TAR_TAALOMSCHRIJVINGENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAR_TAALOMSCHRIJVINGEN = CType(Me.Table, TAR_TAALOMSCHRIJVINGENDataTable)
        End Sub

        Public Property TAR_TAALOMSCHRIJVINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_IdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_TAALOMSCHRIJVINGEN.TAR_TAALOMSCHRIJVINGEN_IdColumn) = value
            End Set
        End Property

        Public Property TARIEF_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTAR_TAALOMSCHRIJVINGEN.TARIEF_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TARIEF_Id' in table 'TAR_TAALOMSCHRIJVINGEN' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_TAALOMSCHRIJVINGEN.TARIEF_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TAR_TAALOMSCHRIJVINGRow
        Inherits Global.System.Data.DataRow

        Private tableTAR_TAALOMSCHRIJVING As TAR_TAALOMSCHRIJVINGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAR_TAALOMSCHRIJVING = CType(Me.Table, TAR_TAALOMSCHRIJVINGDataTable)
        End Sub

        Public Property TAR_TAALOMSCHRIJVINGEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_IdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_TAALOMSCHRIJVINGEN_Id' in table 'TAR_TAALOMSCHRIJVING' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTAR_TAALOMSCHRIJVING.TAR_TAALOMSCHRIJVINGEN_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class TARIEVENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TARIEVENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TARIEVENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TARIEVENRow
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
    Public Class TARIEFRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TARIEFRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TARIEFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TARIEFRow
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
    Public Class TAR_WEBWINKELSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TAR_WEBWINKELSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TAR_WEBWINKELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TAR_WEBWINKELSRow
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
    Public Class TAR_WEBWINKELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TAR_WEBWINKELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TAR_WEBWINKELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TAR_WEBWINKELRow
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
    Public Class TAR_TAALOMSCHRIJVINGENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TAR_TAALOMSCHRIJVINGENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TAR_TAALOMSCHRIJVINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TAR_TAALOMSCHRIJVINGENRow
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
    Public Class TAR_TAALOMSCHRIJVINGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TAR_TAALOMSCHRIJVINGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TAR_TAALOMSCHRIJVINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TAR_TAALOMSCHRIJVINGRow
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
    Public Class TAR_PROJECT_GEGEVENSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TAR_PROJECT_GEGEVENSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TAR_PROJECT_GEGEVENSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TAR_PROJECT_GEGEVENSRow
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
