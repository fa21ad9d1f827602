Option Strict Off
Option Explicit On

' Completes the typed DataSet KING_ARTIKELEN with the members that the KING_ARTIKELEN*.Designer.vb pieces
' and KingArtikelen.vb use but no piece holds, in the style of the generated code beside it. No piece or
' sibling gives the columns of the tables below; they hold their hidden keys (relations as in InitClass)
' and only the fields evident from their names and callers: ART_VRIJERUBRIEK_NAAM/_WAARDE (NAAM as in the
' other *_VRIJERUBRIEK tables), the action attribute of ART_WEBWINKELS, fields named after their table
' as ART_VERKOOPEENHEID_VERKOOPEENHEID is (ART_EANCODE_EANCODE, ART_TAALOMSCHRIJVING_TAAL/_OMSCHRIJVING,
' ART_MAGAZIJN_MAGAZIJN, ART_VOLGARTIKEL_VOLGARTIKEL, ART_WEBWINKEL_WEBWINKEL) and the supplier that the
' ART_INKOOPEENHEID_*LEVERANCIER fields of its children point to (ART_INKOOPGEGEVEN_LEVERANCIER).
Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Runs InitClass between BeginInit and EndInit so that the tables, constraints and relations
    ''' it registers are completed together at EndInit rather than one at a time. The table
    ''' properties below create nothing themselves and only return table fields, so callers need an
    ''' instance built through this constructor before they use any of them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached typed table rather than looking up Tables("ARTIKELEN") by name, so
    ''' callers get the column accessors and the typed New, Add and Remove methods. Its rows carry
    ''' the hidden KING_ARTIKELEN_Id of their parent and their own auto-numbered ARTIKELEN_Id.
    ''' </summary>
    Public ReadOnly Property ARTIKELEN() As ARTIKELENDataTable
        Get
            Return Me.tableARTIKELEN
        End Get
    End Property
    ''' <summary>
    ''' ARTIKEL rows hang under ARTIKELEN through their ARTIKELEN_Id column. Each collection table
    ''' below (ART_TAALOMSCHRIJVINGEN, ART_EANCODES and the others) stores an ARTIKEL_Id that points
    ''' back to one of these rows.
    ''' </summary>
    Public ReadOnly Property ARTIKEL() As ARTIKELDataTable
        Get
            Return Me.tableARTIKEL
        End Get
    End Property
    ''' <summary>
    ''' Per-article collection table: each row has its own auto-numbered ART_TAALOMSCHRIJVINGEN_Id
    ''' and the ARTIKEL_Id of the article it belongs to.
    ''' </summary>
    Public ReadOnly Property ART_TAALOMSCHRIJVINGEN() As ART_TAALOMSCHRIJVINGENDataTable
        Get
            Return Me.tableART_TAALOMSCHRIJVINGEN
        End Get
    End Property
    ''' <summary>
    ''' Item rows of that collection carry ART_TAALOMSCHRIJVINGEN_Id but no key of their own, so two
    ''' rows with equal values cannot be told apart by any column.
    ''' </summary>
    Public ReadOnly Property ART_TAALOMSCHRIJVING() As ART_TAALOMSCHRIJVINGDataTable
        Get
            Return Me.tableART_TAALOMSCHRIJVING
        End Get
    End Property
    ''' <summary>
    ''' Same collection pattern as the language table: each row has its own ART_EANCODES_Id plus the
    ''' owning ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_EANCODES() As ART_EANCODESDataTable
        Get
            Return Me.tableART_EANCODES
        End Get
    End Property
    ''' <summary>
    ''' Item table holding the code strings; its rows link to their collection through
    ''' ART_EANCODES_Id and have no key of their own.
    ''' </summary>
    Public ReadOnly Property ART_EANCODE() As ART_EANCODEDataTable
        Get
            Return Me.tableART_EANCODE
        End Get
    End Property
    ''' <summary>
    ''' Collection table keyed by ART_VERKOOPEENHEDEN_Id and linked to its article by ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_VERKOOPEENHEDEN() As ART_VERKOOPEENHEDENDataTable
        Get
            Return Me.tableART_VERKOOPEENHEDEN
        End Get
    End Property
    ''' <summary>
    ''' Item table under ART_VERKOOPEENHEDEN, reached through the ART_VERKOOPEENHEDEN_Id its rows
    ''' carry.
    ''' </summary>
    Public ReadOnly Property ART_VERKOOPEENHEID() As ART_VERKOOPEENHEIDDataTable
        Get
            Return Me.tableART_VERKOOPEENHEID
        End Get
    End Property
    ''' <summary>
    ''' First level of the deepest branch, ART_INKOOPGEGEVENS to ART_INKOOPGEGEVEN to
    ''' ART_INKOOPEENHEDEN to ART_INKOOPEENHEID; each level carries the Id of the level above it in
    ''' a column of the same name.
    ''' </summary>
    Public ReadOnly Property ART_INKOOPGEGEVENS() As ART_INKOOPGEGEVENSDataTable
        Get
            Return Me.tableART_INKOOPGEGEVENS
        End Get
    End Property
    ''' <summary>
    ''' Second level of that branch: each row has its own ART_INKOOPGEGEVEN_Id, its collection's
    ''' ART_INKOOPGEGEVENS_Id and a LEVERANCIER string.
    ''' </summary>
    Public ReadOnly Property ART_INKOOPGEGEVEN() As ART_INKOOPGEGEVENDataTable
        Get
            Return Me.tableART_INKOOPGEGEVEN
        End Get
    End Property
    ''' <summary>
    ''' Third level, keyed by ART_INKOOPEENHEDEN_Id and pointing up through ART_INKOOPGEGEVEN_Id.
    ''' </summary>
    Public ReadOnly Property ART_INKOOPEENHEDEN() As ART_INKOOPEENHEDENDataTable
        Get
            Return Me.tableART_INKOOPEENHEDEN
        End Get
    End Property
    ''' <summary>
    ''' Fourth level and the only one in this branch with a long list of data columns; its rows
    ''' point up through ART_INKOOPEENHEDEN_Id.
    ''' </summary>
    Public ReadOnly Property ART_INKOOPEENHEID() As ART_INKOOPEENHEIDDataTable
        Get
            Return Me.tableART_INKOOPEENHEID
        End Get
    End Property
    ''' <summary>
    ''' Collection table whose rows carry an action attribute alongside their ART_WEBWINKELS_Id and
    ''' ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_WEBWINKELS() As ART_WEBWINKELSDataTable
        Get
            Return Me.tableART_WEBWINKELS
        End Get
    End Property
    ''' <summary>
    ''' Item rows under ART_WEBWINKELS, linked through ART_WEBWINKELS_Id and holding one string
    ''' each.
    ''' </summary>
    Public ReadOnly Property ART_WEBWINKEL() As ART_WEBWINKELDataTable
        Get
            Return Me.tableART_WEBWINKEL
        End Get
    End Property
    ''' <summary>
    ''' Collection of name/value pairs per article, keyed by ART_VRIJERUBRIEKEN_Id and linked by
    ''' ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_VRIJERUBRIEKEN() As ART_VRIJERUBRIEKENDataTable
        Get
            Return Me.tableART_VRIJERUBRIEKEN
        End Get
    End Property
    ''' <summary>
    ''' Name/value item rows: NAAM is required and at most 40 characters long, while WAARDE may be
    ''' DBNull.
    ''' </summary>
    Public ReadOnly Property ART_VRIJERUBRIEK() As ART_VRIJERUBRIEKDataTable
        Get
            Return Me.tableART_VRIJERUBRIEK
        End Get
    End Property
    ''' <summary>
    ''' Collection table keyed by ART_VOLGARTIKELEN_Id and linked to its article by ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_VOLGARTIKELEN() As ART_VOLGARTIKELENDataTable
        Get
            Return Me.tableART_VOLGARTIKELEN
        End Get
    End Property
    ''' <summary>
    ''' Item rows holding one string each, linked through ART_VOLGARTIKELEN_Id.
    ''' </summary>
    Public ReadOnly Property ART_VOLGARTIKEL() As ART_VOLGARTIKELDataTable
        Get
            Return Me.tableART_VOLGARTIKEL
        End Get
    End Property
    ''' <summary>
    ''' Collection table keyed by ART_MAGAZIJNEN_Id and linked to its article by ARTIKEL_Id.
    ''' </summary>
    Public ReadOnly Property ART_MAGAZIJNEN() As ART_MAGAZIJNENDataTable
        Get
            Return Me.tableART_MAGAZIJNEN
        End Get
    End Property
    ''' <summary>
    ''' Item rows holding one string each, linked through ART_MAGAZIJNEN_Id.
    ''' </summary>
    Public ReadOnly Property ART_MAGAZIJN() As ART_MAGAZIJNDataTable
        Get
            Return Me.tableART_MAGAZIJN
        End Get
    End Property

    ''' <summary>
    ''' Every typed table in this DataSet raises its row events through one of these delegates. The
    ''' sender is the table that raised the event, and e carries the row already cast to that
    ''' table's row type plus the DataRowAction taken from the base event, so handlers need no
    ''' casts.
    ''' </summary>
    Public Delegate Sub KING_ARTIKELENRowChangeEventHandler(ByVal sender As Object, ByVal e As KING_ARTIKELENRowChangeEvent)
    Public Delegate Sub ARTIKELENRowChangeEventHandler(ByVal sender As Object, ByVal e As ARTIKELENRowChangeEvent)
    Public Delegate Sub ARTIKELRowChangeEventHandler(ByVal sender As Object, ByVal e As ARTIKELRowChangeEvent)
    Public Delegate Sub ART_TAALOMSCHRIJVINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_TAALOMSCHRIJVINGENRowChangeEvent)
    Public Delegate Sub ART_TAALOMSCHRIJVINGRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_TAALOMSCHRIJVINGRowChangeEvent)
    Public Delegate Sub ART_EANCODESRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_EANCODESRowChangeEvent)
    Public Delegate Sub ART_EANCODERowChangeEventHandler(ByVal sender As Object, ByVal e As ART_EANCODERowChangeEvent)
    Public Delegate Sub ART_VERKOOPEENHEDENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VERKOOPEENHEDENRowChangeEvent)
    Public Delegate Sub ART_VERKOOPEENHEIDRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VERKOOPEENHEIDRowChangeEvent)
    Public Delegate Sub ART_INKOOPGEGEVENSRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_INKOOPGEGEVENSRowChangeEvent)
    Public Delegate Sub ART_INKOOPGEGEVENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_INKOOPGEGEVENRowChangeEvent)
    Public Delegate Sub ART_INKOOPEENHEDENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_INKOOPEENHEDENRowChangeEvent)
    Public Delegate Sub ART_INKOOPEENHEIDRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_INKOOPEENHEIDRowChangeEvent)
    Public Delegate Sub ART_WEBWINKELSRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_WEBWINKELSRowChangeEvent)
    Public Delegate Sub ART_WEBWINKELRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_WEBWINKELRowChangeEvent)
    Public Delegate Sub ART_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VRIJERUBRIEKENRowChangeEvent)
    Public Delegate Sub ART_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VRIJERUBRIEKRowChangeEvent)
    Public Delegate Sub ART_VOLGARTIKELENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VOLGARTIKELENRowChangeEvent)
    Public Delegate Sub ART_VOLGARTIKELRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_VOLGARTIKELRowChangeEvent)
    Public Delegate Sub ART_MAGAZIJNENRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_MAGAZIJNENRowChangeEvent)
    ''' <summary>
    ''' There is one delegate per table, so handler signatures stay type-specific; a handler written
    ''' for one table's event cannot be attached to another table's event, because the types of
    ''' their e parameters differ.
    ''' </summary>
    Public Delegate Sub ART_MAGAZIJNRowChangeEventHandler(ByVal sender As Object, ByVal e As ART_MAGAZIJNRowChangeEvent)

    Partial Public Class KING_ARTIKELENDataTable
        Inherits Global.System.Data.TypedTableBase(Of KING_ARTIKELENRow)

        ''' <summary>
        ''' Cached reference to the table's only column. InitClass creates it and InitVars finds it
        ''' again by name; the accessor, the rows and Constraint1 all use this object, so it must
        ''' point at the column that is actually in Columns.
        ''' </summary>
        Private columnKING_ARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Sets the table name before InitClass runs, so the column and Constraint1 are added to a
        ''' table already called "KING_ARTIKELEN", the name by which the DataSet and its XML find
        ''' it. BeginInit and EndInit bracket the setup the same way the DataSet constructor does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "KING_ARTIKELEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Builds an empty table that mirrors another table's settings. InitClass is not called, so
        ''' this table has no columns until some are added and InitVars binds them. The source table
        ''' must belong to a DataSet, because its settings are compared with those of table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive only when the source overrides its DataSet's value. When they
            ' agree, the new table keeps inheriting from whatever DataSet it joins, so a later
            ' change there still reaches it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compares locales by name through ToString: "nl-NL" against "en-US" counts as a
            ' difference and the locale is copied, while equal cultures are left to inheritance.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Applies the same inherit-unless-overridden rule to the table's XML namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copies Prefix and MinimumCapacity every time, because this constructor leaves
            ' neither to the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        ''' <summary>
        ''' Exposes the cached column so that relations and row code can index by the column object
        ''' instead of by name. It returns Nothing if InitVars found no column called
        ''' "KING_ARTIKELEN_Id".
        ''' </summary>
        Public ReadOnly Property KING_ARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKING_ARTIKELEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed versions of the base RowChanging, RowChanged, RowDeleting and RowDeleted events.
        ''' They are raised only from the overrides below, each after the matching base event.
        ''' </summary>
        Public Event KING_ARTIKELENRowChanging As KING_ARTIKELENRowChangeEventHandler
        Public Event KING_ARTIKELENRowChanged As KING_ARTIKELENRowChangeEventHandler
        Public Event KING_ARTIKELENRowDeleting As KING_ARTIKELENRowChangeEventHandler
        Public Event KING_ARTIKELENRowDeleted As KING_ARTIKELENRowChangeEventHandler
        ''' <summary>
        ''' Adds a detached row made by NewKING_ARTIKELENRow. Adding a row that already belongs to
        ''' this table or to another one throws ArgumentException, and a duplicate KING_ARTIKELEN_Id
        ''' breaks Constraint1 and throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddKING_ARTIKELENRow(ByVal row As KING_ARTIKELENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' The base class makes the copy through CreateInstance and knows nothing of the typed
        ''' column field. InitVars then looks the column up by name in the copy, so the clone's
        ''' accessor reads the clone's own column instead of a column object the clone does not
        ''' hold.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KING_ARTIKELENDataTable = CType(MyBase.Clone,KING_ARTIKELENDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table, for example in Clone, so the
        ''' copy is a KING_ARTIKELENDataTable with the typed methods and events rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KING_ARTIKELENDataTable()
        End Function
        ''' <summary>
        ''' Re-points the cached field at whichever column named "KING_ARTIKELEN_Id" Columns holds
        ''' now. The indexer returns Nothing for a missing name, so a table without that column
        ''' leaves the field Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnKING_ARTIKELEN_Id = MyBase.Columns("KING_ARTIKELEN_Id")
        End Sub
        ''' <summary>
        ''' Creates the schema of a newly constructed table: one hidden Integer key column that is
        ''' unique, non-null and numbered automatically.
        ''' </summary>
        Private Sub InitClass()
            ' Hidden mapping keeps the id out of the elements and attributes the DataSet writes as
            ' XML; the column only links rows inside the DataSet. Nothing as the expression makes
            ' it a stored column, not a computed one.
            Me.columnKING_ARTIKELEN_Id = New Global.System.Data.DataColumn("KING_ARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnKING_ARTIKELEN_Id)
            ' Passing True as isPrimaryKey makes this column the table's PrimaryKey, so
            ' Rows.Find(id) works and a second row with the same id is refused.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKING_ARTIKELEN_Id}, true))
            ' Numbering starts at the default seed 0 with a step of 1, so three rows created in a
            ' fresh table get 0, 1 and 2.
            Me.columnKING_ARTIKELEN_Id.AutoIncrement = true
            ' The key may never be DBNull, which lets typed key properties read it with a plain
            ' cast and no DBNull guard.
            Me.columnKING_ARTIKELEN_Id.AllowDBNull = false
            ' Restates on the column the uniqueness that Constraint1 already enforces.
            Me.columnKING_ARTIKELEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' Wraps NewRow, which builds the row through NewRowFromBuilder, so the cast to
        ''' KING_ARTIKELENRow always succeeds. The row stays detached until it is passed to
        ''' AddKING_ARTIKELENRow.
        ''' </summary>
        Public Function NewKING_ARTIKELENRow() As KING_ARTIKELENRow
            Return CType(Me.NewRow,KING_ARTIKELENRow)
        End Function
        ''' <summary>
        ''' The hook that makes every row of this table a KING_ARTIKELENRow, whose constructor
        ''' caches this table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KING_ARTIKELENRow(builder)
        End Function
        ''' <summary>
        ''' Lets the base class create arrays of the typed row class, as it does when returning
        ''' selected rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KING_ARTIKELENRow)
        End Function
        ''' <summary>
        ''' Lets the base RowChanged handlers run first, then raises the typed event with the same
        ''' DataRowAction: Add after AddKING_ARTIKELENRow, Change after a committed edit. The check
        ''' reads the event's hidden backing field, so no event object is built when nobody listens.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KING_ARTIKELENRowChangedEvent) Is Nothing) Then
                RaiseEvent KING_ARTIKELENRowChanged(Me, New KING_ARTIKELENRowChangeEvent(CType(e.Row,KING_ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' RowChanging fires before the change takes effect, so a handler that throws makes the add
        ''' or edit that triggered it fail with that exception.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KING_ARTIKELENRowChangingEvent) Is Nothing) Then
                RaiseEvent KING_ARTIKELENRowChanging(Me, New KING_ARTIKELENRowChangeEvent(CType(e.Row,KING_ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' RowDeleted fires after the row is marked deleted. A handler that reads its current
        ''' values gets DeletedRowInaccessibleException and must ask for DataRowVersion.Original
        ''' instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KING_ARTIKELENRowDeletedEvent) Is Nothing) Then
                RaiseEvent KING_ARTIKELENRowDeleted(Me, New KING_ARTIKELENRowChangeEvent(CType(e.Row,KING_ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' RowDeleting fires while the row still holds its current values, so handlers that need
        ''' those values should read them here rather than in the Deleted event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KING_ARTIKELENRowDeletingEvent) Is Nothing) Then
                RaiseEvent KING_ARTIKELENRowDeleting(Me, New KING_ARTIKELENRowChangeEvent(CType(e.Row,KING_ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion in one step, so the row is gone
        ''' instead of left in Deleted state, and GetChanges will not report it.
        ''' </summary>
        Public Sub RemoveKING_ARTIKELENRow(ByVal row As KING_ARTIKELENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class KING_ARTIKELENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached once by the constructor, so typed properties reach the column objects
        ''' without casting Me.Table on every access.
        ''' </summary>
        Private tableKING_ARTIKELEN As KING_ARTIKELENDataTable
        ''' <summary>
        ''' Called from NewRowFromBuilder while Me.Table is a KING_ARTIKELENDataTable, which is why
        ''' the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKING_ARTIKELEN = CType(Me.Table,KING_ARTIKELENDataTable)
        End Sub
    End Class

    Partial Public Class ARTIKELENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKELENRow)

        ''' <summary>
        ''' The table's own key, auto-numbered from 0 and made its primary key. ARTIKEL rows store
        ''' this value in their ARTIKELEN_Id to point back here.
        ''' </summary>
        Private columnARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning KING_ARTIKELEN row. Unlike the key it has no constraint and may be
        ''' DBNull, for example in a row added without ever being given a parent.
        ''' </summary>
        Private columnKING_ARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Same construction order as the KING_ARTIKELEN table: the name is set first, then the two
        ''' hidden columns and Constraint1 are built inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTIKELEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Mirrors a source table's settings without creating columns. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from those of the source's DataSet, so values
        ''' equal to the DataSet's stay inherited.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor, which the row's ARTIKELEN_Id property uses to read and write the
        ''' value.
        ''' </summary>
        Public ReadOnly Property ARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKELEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor; it returns Nothing if InitVars found no column with that
        ''' name.
        ''' </summary>
        Public ReadOnly Property KING_ARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKING_ARTIKELEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Raised by the overrides below after the base events, with the row already cast to
        ''' ARTIKELENRow.
        ''' </summary>
        Public Event ARTIKELENRowChanging As ARTIKELENRowChangeEventHandler
        Public Event ARTIKELENRowChanged As ARTIKELENRowChangeEventHandler
        Public Event ARTIKELENRowDeleting As ARTIKELENRowChangeEventHandler
        Public Event ARTIKELENRowDeleted As ARTIKELENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate ARTIKELEN_Id breaks Constraint1 with ConstraintException. The
        ''' KING_ARTIKELEN_Id value is not checked by this table, so an id matching no
        ''' KING_ARTIKELEN row is still accepted here.
        ''' </summary>
        Public Overloads Sub AddARTIKELENRow(ByVal row As ARTIKELENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Both column fields are rebound by name in the copy; InitVars and InitClass must use the
        ''' same column names, or the clone's accessors return Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ARTIKELENDataTable = CType(MyBase.Clone,ARTIKELENDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Supplies the typed instance that the base Clone copies the schema into.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ARTIKELENDataTable()
        End Function
        ''' <summary>
        ''' Looks both columns up by name each time it runs, so it can be called again after the
        ''' Columns collection changes.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnARTIKELEN_Id = MyBase.Columns("ARTIKELEN_Id")
            Me.columnKING_ARTIKELEN_Id = MyBase.Columns("KING_ARTIKELEN_Id")
        End Sub
        ''' <summary>
        ''' Builds the key column first and the parent link second; only the key gets constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnARTIKELEN_Id = New Global.System.Data.DataColumn("ARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKELEN_Id)
            ' The parent link is a hidden Integer as well, so it never appears in the XML the
            ' DataSet writes; which KING_ARTIKELEN row owns an ARTIKELEN row is known only inside
            ' the DataSet.
            Me.columnKING_ARTIKELEN_Id = New Global.System.Data.DataColumn("KING_ARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnKING_ARTIKELEN_Id)
            ' Only ARTIKELEN_Id is in Constraint1. Many rows may share one KING_ARTIKELEN_Id,
            ' which is what lets one KING_ARTIKELEN row own several ARTIKELEN rows.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARTIKELEN_Id}, true))
            ' Counts up from 0 in steps of 1, so the first two ARTIKELEN rows created get ids 0
            ' and 1, whichever KING_ARTIKELEN row they belong to.
            Me.columnARTIKELEN_Id.AutoIncrement = true
            Me.columnARTIKELEN_Id.AllowDBNull = false
            Me.columnARTIKELEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row gets the next ARTIKELEN_Id at once and DBNull in KING_ARTIKELEN_Id until a
        ''' value is set.
        ''' </summary>
        Public Function NewARTIKELENRow() As ARTIKELENRow
            Return CType(Me.NewRow,ARTIKELENRow)
        End Function
        ''' <summary>
        ''' Makes every row of this table an ARTIKELENRow, so the cast in NewARTIKELENRow and in the
        ''' event overrides cannot fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ARTIKELENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ARTIKELENRow)
        End Function
        ''' <summary>
        ''' Base handlers run first; typed handlers then receive the same DataRowAction, for example
        ''' Add when AddARTIKELENRow inserts a row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ARTIKELENRowChangedEvent) Is Nothing) Then
                RaiseEvent ARTIKELENRowChanged(Me, New ARTIKELENRowChangeEvent(CType(e.Row,ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' A typed handler that throws here stops the pending add or edit of the ARTIKELEN row.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ARTIKELENRowChangingEvent) Is Nothing) Then
                RaiseEvent ARTIKELENRowChanging(Me, New ARTIKELENRowChangeEvent(CType(e.Row,ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The row passed here is already marked deleted; its current values can no longer be read,
        ''' only its Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ARTIKELENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ARTIKELENRowDeleted(Me, New ARTIKELENRowChangeEvent(CType(e.Row,ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The last point at which a handler can read the row's current values before it is marked
        ''' deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ARTIKELENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ARTIKELENRowDeleting(Me, New ARTIKELENRowChangeEvent(CType(e.Row,ARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright rather than marking it deleted; rows in other tables that store
        ''' its ARTIKELEN_Id are not touched by this method.
        ''' </summary>
        Public Sub RemoveARTIKELENRow(ByVal row As ARTIKELENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ARTIKELENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached by the constructor so the ARTIKELEN_Id property reaches its column without a cast
        ''' on each access.
        ''' </summary>
        Private tableARTIKELEN As ARTIKELENDataTable
        ''' <summary>
        ''' Called from NewRowFromBuilder while Me.Table is an ARTIKELENDataTable, which is why the
        ''' cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTIKELEN = CType(Me.Table,ARTIKELENDataTable)
        End Sub
        ''' <summary>
        ''' Read with a plain cast because the column disallows DBNull. Setting it to a value
        ''' another row in the table already holds throws ConstraintException.
        ''' </summary>
        Public Property ARTIKELEN_Id() As Integer
            Get
                Return CType(Me(Me.tableARTIKELEN.ARTIKELEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableARTIKELEN.ARTIKELEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ARTIKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ARTIKELRow)

        ''' <summary>
        ''' Cached DataColumn references for the article table's data fields. The row class reaches
        ''' values only through the matching Column accessors, so each field must refer to the
        ''' column that is actually in Columns.
        ''' </summary>
        Private columnART_NUMMER As Global.System.Data.DataColumn
        Private columnART_ZOEKCODE As Global.System.Data.DataColumn
        Private columnART_OMSCHRIJVING As Global.System.Data.DataColumn
        Private columnART_OPBRENGSTGROEP As Global.System.Data.DataColumn
        Private columnART_AANTALDECIMALENAANTALLEN As Global.System.Data.DataColumn
        Private columnART_AANTALDECIMALENPRIJZEN As Global.System.Data.DataColumn
        Private columnART_EENHEID As Global.System.Data.DataColumn
        ''' <summary>
        ''' Three dimension fields; ART_DIMENSIE_LENGTE comes first here, but its accessors follow
        ''' from BREEDTE on.
        ''' </summary>
        Private columnART_DIMENSIE_LENGTE As Global.System.Data.DataColumn
        Private columnART_DIMENSIE_BREEDTE As Global.System.Data.DataColumn
        Private columnART_DIMENSIE_HOOGTE As Global.System.Data.DataColumn
        ''' <summary>
        ''' Three weight fields that sit together with the three ART_VOLUME* fields below.
        ''' </summary>
        Private columnART_GEWICHTPEREENHEID As Global.System.Data.DataColumn
        Private columnART_GEWICHTPER As Global.System.Data.DataColumn
        Private columnART_GEWICHT As Global.System.Data.DataColumn
        Private columnART_VOLUMEPEREENHEID As Global.System.Data.DataColumn
        Private columnART_VOLUMEPER As Global.System.Data.DataColumn
        Private columnART_VOLUME As Global.System.Data.DataColumn
        ''' <summary>
        ''' Two fields sharing the ART_CBS_ prefix.
        ''' </summary>
        Private columnART_CBS_GOEDERENCODE As Global.System.Data.DataColumn
        Private columnART_CBS_MAATSTAF As Global.System.Data.DataColumn
        ''' <summary>
        ''' Purchase and sale variants of the same kind of code, kept as two separate columns.
        ''' </summary>
        Private columnART_BTWCODEINKOOP As Global.System.Data.DataColumn
        Private columnART_BTWCODEVERKOOP As Global.System.Data.DataColumn
        ''' <summary>
        ''' Price and margin fields, ending with the ART_ADVIESPRIJS* pair; the code here sets no
        ''' relation between their values.
        ''' </summary>
        Private columnART_PRIJZENAUTOMATISCHBEREKENEN As Global.System.Data.DataColumn
        Private columnART_BEREKENPRIJS As Global.System.Data.DataColumn
        Private columnART_MARGEBASIS As Global.System.Data.DataColumn
        Private columnART_MARGEPERCENTAGE As Global.System.Data.DataColumn
        Private columnART_PRIJSPER As Global.System.Data.DataColumn
        Private columnART_KOSTPRIJS As Global.System.Data.DataColumn
        Private columnART_VERKOOPPRIJSINCLBTW As Global.System.Data.DataColumn
        Private columnART_VERKOOPPRIJSEXCLBTW As Global.System.Data.DataColumn
        Private columnART_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        Private columnART_KORTINGSBEDRAG As Global.System.Data.DataColumn
        Private columnART_STAFFELTABEL As Global.System.Data.DataColumn
        Private columnART_ADVIESPRIJSINCLBTW As Global.System.Data.DataColumn
        Private columnART_ADVIESPRIJSEXCLBTW As Global.System.Data.DataColumn
        ''' <summary>
        ''' Boolean-looking switch names whose types are set where the columns are created; nothing
        ''' in this class converts or checks their values.
        ''' </summary>
        Private columnART_TEKSTWIJZIGENBIJORDERINVOER As Global.System.Data.DataColumn
        Private columnART_VOORRAADEENHEID_EANCODE As Global.System.Data.DataColumn
        Private columnART_OPMERKING As Global.System.Data.DataColumn
        Private columnART_VOORRAADARTIKEL As Global.System.Data.DataColumn
        Private columnART_GEBLOKKEERDVOORVERKOOP As Global.System.Data.DataColumn
        Private columnART_GEBLOKKEERDVOORINKOOP As Global.System.Data.DataColumn
        Private columnART_GEBLOKKEERDVOORMAGAZIJNONTVANGST As Global.System.Data.DataColumn
        Private columnART_VERKOOPMUTATIEBIJHOUDEN As Global.System.Data.DataColumn
        Private columnART_INKOOPMUTATIEBIJHOUDEN As Global.System.Data.DataColumn
        Private columnART_MEENEMENINBESTELADVIEZEN As Global.System.Data.DataColumn
        Private columnART_MEENEMENINPRODUCTIEADVIEZEN As Global.System.Data.DataColumn
        Private columnART_KOSTPRIJSWIJZIGENBIJORDERINVOER As Global.System.Data.DataColumn
        Private columnART_BESTELLENVIADIRECTEINKOOP As Global.System.Data.DataColumn
        Private columnART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN As Global.System.Data.DataColumn
        Private columnART_BESTELLENVOORDIRECTELEVERING As Global.System.Data.DataColumn
        ''' <summary>
        ''' Fields sharing the ART_WEB prefix, including the ART_WEBTONENVANAF and ART_WEBTONENTM
        ''' pair.
        ''' </summary>
        Private columnART_WEBARTIKEL As Global.System.Data.DataColumn
        Private columnART_WEBBESTELGROOTTE As Global.System.Data.DataColumn
        Private columnART_WEBLEVERTIJD As Global.System.Data.DataColumn
        Private columnART_WEBTONENVANAF As Global.System.Data.DataColumn
        Private columnART_WEBTONENTM As Global.System.Data.DataColumn
        ''' <summary>
        ''' Two names for the small and large variants, each paired with a *_BESTANDSINHOUD field.
        ''' </summary>
        Private columnART_AFBEELDINGKLEIN As Global.System.Data.DataColumn
        Private columnART_AFBEELDINGGROOT As Global.System.Data.DataColumn
        Private columnART_AFBEELDINGKLEIN_BESTANDSINHOUD As Global.System.Data.DataColumn
        Private columnART_AFBEELDINGGROOT_BESTANDSINHOUD As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ART_PARTIJ_* group: the AUTO_NUM parts TEKST_VOOR, VOLGNR, UITVULLEN, LENGTE and
        ''' TEKST_ACHTER, then APARTE_* and CONTROLE_OUDERDOM fields, each paired with a *_DEFAULT
        ''' field.
        ''' </summary>
        Private columnART_PARTIJ_REGISTREREN As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM_TEKST_VOOR As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM_VOLGNR As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM_UITVULLEN As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM_LENGTE As Global.System.Data.DataColumn
        Private columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER As Global.System.Data.DataColumn
        Private columnART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_KOSTPRIJS As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_VERKOOPPRIJS As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_TEKSTOPFACTUUR As Global.System.Data.DataColumn
        Private columnART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT As Global.System.Data.DataColumn
        Private columnART_PARTIJ_CONTROLE_OUDERDOM As Global.System.Data.DataColumn
        Private columnART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ART_SERIENR_* group repeats the AUTO_NUM parts of the PARTIJ group and adds fields
        ''' of its own.
        ''' </summary>
        Private columnART_SERIENR_REGISTREREN As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM_TEKST_VOOR As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM_VOLGNR As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM_UITVULLEN As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM_LENGTE As Global.System.Data.DataColumn
        Private columnART_SERIENR_AUTO_NUM_TEKST_ACHTER As Global.System.Data.DataColumn
        Private columnART_SERIENR_REGISTRATIEMOMENT As Global.System.Data.DataColumn
        Private columnART_SERIENR_TOEVOEGEN_BIJ_VERKOOP As Global.System.Data.DataColumn
        Private columnART_SERIENR_ZOEKVENSTERBIJVERKOOP As Global.System.Data.DataColumn
        Private columnART_SERIENR_VERPLICHT_VOOR_VRIJGEVEN_VERZAMELLIJST As Global.System.Data.DataColumn
        Private columnART_SERIENR_GARANTIECODE_AUTOM As Global.System.Data.DataColumn
        Private columnART_SERIENR_GARANTIECODE As Global.System.Data.DataColumn
        Private columnART_MUTATIEDATUM As Global.System.Data.DataColumn
        ''' <summary>
        ''' The article's own hidden key, which every ART_* collection table stores in its
        ''' ARTIKEL_Id column.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ARTIKELEN row; ARTIKELRow reads it with a DBNull guard.
        ''' </summary>
        Private columnARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Uses the table name "ARTIKEL" (singular) while its parent is "ARTIKELEN". The names
        ''' matter because the DataSet and its XML find the tables by them.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ARTIKEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Mirrors a source table's settings without creating any of the many columns; the source
        ''' must belong to a DataSet, since its DataSet's settings are read.
        ''' </summary>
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
        ''' <summary>
        ''' Column accessors return the cached fields unchanged; code that indexes a row by one of
        ''' these objects breaks if the field was never bound.
        ''' </summary>
        Public ReadOnly Property ART_DIMENSIE_BREEDTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_DIMENSIE_BREEDTE
            End Get
        End Property
        Public ReadOnly Property ART_DIMENSIE_HOOGTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_DIMENSIE_HOOGTE
            End Get
        End Property
        Public ReadOnly Property ART_GEWICHTPEREENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEWICHTPEREENHEID
            End Get
        End Property
        Public ReadOnly Property ART_GEWICHTPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEWICHTPER
            End Get
        End Property
        Public ReadOnly Property ART_GEWICHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEWICHT
            End Get
        End Property
        Public ReadOnly Property ART_VOLUMEPEREENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOLUMEPEREENHEID
            End Get
        End Property
        Public ReadOnly Property ART_VOLUMEPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOLUMEPER
            End Get
        End Property
        Public ReadOnly Property ART_VOLUMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOLUME
            End Get
        End Property
        Public ReadOnly Property ART_CBS_GOEDERENCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_CBS_GOEDERENCODE
            End Get
        End Property
        Public ReadOnly Property ART_CBS_MAATSTAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_CBS_MAATSTAF
            End Get
        End Property
        Public ReadOnly Property ART_BTWCODEINKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BTWCODEINKOOP
            End Get
        End Property
        Public ReadOnly Property ART_BTWCODEVERKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BTWCODEVERKOOP
            End Get
        End Property
        Public ReadOnly Property ART_PRIJZENAUTOMATISCHBEREKENENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PRIJZENAUTOMATISCHBEREKENEN
            End Get
        End Property
        Public ReadOnly Property ART_BEREKENPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BEREKENPRIJS
            End Get
        End Property
        Public ReadOnly Property ART_MARGEBASISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MARGEBASIS
            End Get
        End Property
        Public ReadOnly Property ART_MARGEPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MARGEPERCENTAGE
            End Get
        End Property
        Public ReadOnly Property ART_PRIJSPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PRIJSPER
            End Get
        End Property
        Public ReadOnly Property ART_KOSTPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KOSTPRIJS
            End Get
        End Property
        Public ReadOnly Property ART_VERKOOPPRIJSINCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VERKOOPPRIJSINCLBTW
            End Get
        End Property
        Public ReadOnly Property ART_VERKOOPPRIJSEXCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VERKOOPPRIJSEXCLBTW
            End Get
        End Property
        Public ReadOnly Property ART_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KORTINGSPERCENTAGE
            End Get
        End Property
        Public ReadOnly Property ART_KORTINGSBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KORTINGSBEDRAG
            End Get
        End Property
        Public ReadOnly Property ART_STAFFELTABELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_STAFFELTABEL
            End Get
        End Property
        Public ReadOnly Property ART_ADVIESPRIJSINCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ADVIESPRIJSINCLBTW
            End Get
        End Property
        Public ReadOnly Property ART_ADVIESPRIJSEXCLBTWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_ADVIESPRIJSEXCLBTW
            End Get
        End Property
        Public ReadOnly Property ART_TEKSTWIJZIGENBIJORDERINVOERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_TEKSTWIJZIGENBIJORDERINVOER
            End Get
        End Property
        Public ReadOnly Property ART_VOORRAADEENHEID_EANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOORRAADEENHEID_EANCODE
            End Get
        End Property
        Public ReadOnly Property ART_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_OPMERKING
            End Get
        End Property
        Public ReadOnly Property ART_VOORRAADARTIKELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOORRAADARTIKEL
            End Get
        End Property
        Public ReadOnly Property ART_GEBLOKKEERDVOORVERKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEBLOKKEERDVOORVERKOOP
            End Get
        End Property
        Public ReadOnly Property ART_GEBLOKKEERDVOORINKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEBLOKKEERDVOORINKOOP
            End Get
        End Property
        Public ReadOnly Property ART_GEBLOKKEERDVOORMAGAZIJNONTVANGSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_GEBLOKKEERDVOORMAGAZIJNONTVANGST
            End Get
        End Property
        Public ReadOnly Property ART_VERKOOPMUTATIEBIJHOUDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VERKOOPMUTATIEBIJHOUDEN
            End Get
        End Property
        Public ReadOnly Property ART_INKOOPMUTATIEBIJHOUDENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPMUTATIEBIJHOUDEN
            End Get
        End Property
        Public ReadOnly Property ART_MEENEMENINBESTELADVIEZENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MEENEMENINBESTELADVIEZEN
            End Get
        End Property
        Public ReadOnly Property ART_MEENEMENINPRODUCTIEADVIEZENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MEENEMENINPRODUCTIEADVIEZEN
            End Get
        End Property
        Public ReadOnly Property ART_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_KOSTPRIJSWIJZIGENBIJORDERINVOER
            End Get
        End Property
        Public ReadOnly Property ART_BESTELLENVIADIRECTEINKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BESTELLENVIADIRECTEINKOOP
            End Get
        End Property
        Public ReadOnly Property ART_OMSCHRIJVINGVERKOOPORDEROVERNEMENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN
            End Get
        End Property
        Public ReadOnly Property ART_BESTELLENVOORDIRECTELEVERINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_BESTELLENVOORDIRECTELEVERING
            End Get
        End Property
        Public ReadOnly Property ART_WEBARTIKELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBARTIKEL
            End Get
        End Property
        Public ReadOnly Property ART_WEBBESTELGROOTTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBBESTELGROOTTE
            End Get
        End Property
        Public ReadOnly Property ART_WEBLEVERTIJDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBLEVERTIJD
            End Get
        End Property
        Public ReadOnly Property ART_WEBTONENVANAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBTONENVANAF
            End Get
        End Property
        Public ReadOnly Property ART_WEBTONENTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBTONENTM
            End Get
        End Property
        Public ReadOnly Property ART_AFBEELDINGKLEINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_AFBEELDINGKLEIN
            End Get
        End Property
        Public ReadOnly Property ART_AFBEELDINGGROOTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_AFBEELDINGGROOT
            End Get
        End Property
        Public ReadOnly Property ART_AFBEELDINGKLEIN_BESTANDSINHOUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_AFBEELDINGKLEIN_BESTANDSINHOUD
            End Get
        End Property
        Public ReadOnly Property ART_AFBEELDINGGROOT_BESTANDSINHOUDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_AFBEELDINGGROOT_BESTANDSINHOUD
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_REGISTRERENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_REGISTREREN
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUM_TEKST_VOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM_TEKST_VOOR
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUM_VOLGNRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM_VOLGNR
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUM_UITVULLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM_UITVULLEN
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUM_LENGTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM_LENGTE
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_AUTO_NUM_TEKST_ACHTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_AUTO_NUM_TEKST_ACHTER
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_KOSTPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_KOSTPRIJS
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_VERKOOPPRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_TEKSTOPFACTUURColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_CONTROLE_OUDERDOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_CONTROLE_OUDERDOM
            End Get
        End Property
        Public ReadOnly Property ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT
            End Get
        End Property
        ''' <summary>
        ''' Key column used by ARTIKELRow.ARTIKEL_Id and matched by the ARTIKEL_Id column of each
        ''' collection table.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column used by ARTIKELRow.ARTIKELEN_Id.
        ''' </summary>
        Public ReadOnly Property ARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKELEN_Id
            End Get
        End Property
    End Class

    Partial Public Class ARTIKELRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Caches the typed table so property access avoids repeated casts of Me.Table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARTIKEL = CType(Me.Table,ARTIKELDataTable)
        End Sub
        ''' <summary>
        ''' Read with a plain cast and no DBNull guard, on the basis that the article key is always
        ''' filled.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Return CType(Me(Me.tableARTIKEL.ARTIKEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableARTIKEL.ARTIKEL_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Reads the link to the owning ARTIKELEN row. A row never attached to a parent holds
        ''' DBNull here, and reading this property then throws.
        ''' </summary>
        Public Property ARTIKELEN_Id() As Integer
            Get
                ' CType of DBNull to Integer raises InvalidCastException, which the catch below
                ' turns into a typed-DataSet error.
                Try
                    Return CType(Me(Me.tableARTIKEL.ARTIKELEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Replaces the cast error with StrongTypingException naming column and table,
                    ' and keeps the original exception as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKELEN_Id' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes an Integer, so it cannot store DBNull; to clear the link,
                ' assign DBNull.Value through the row indexer.
                Me(Me.tableARTIKEL.ARTIKELEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_TAALOMSCHRIJVINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_TAALOMSCHRIJVINGENRow)

        ''' <summary>
        ''' Own key of a collection row, auto-numbered and unique; ART_TAALOMSCHRIJVING item rows
        ''' store it to name their collection.
        ''' </summary>
        Private columnART_TAALOMSCHRIJVINGEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The ARTIKEL_Id of the owning article; it has no constraint, so several collection rows
        ''' may point at one article.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_TAALOMSCHRIJVINGEN" before building its two hidden columns and
        ''' Constraint1 inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_TAALOMSCHRIJVINGEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies only settings that differ from the source DataSet's and creates no columns;
        ''' InitVars binds the columns once they exist.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor used by the row's ART_TAALOMSCHRIJVINGEN_Id property.
        ''' </summary>
        Public ReadOnly Property ART_TAALOMSCHRIJVINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_TAALOMSCHRIJVINGEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor used by the row's ARTIKEL_Id property.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events by the overrides below.
        ''' </summary>
        Public Event ART_TAALOMSCHRIJVINGENRowChanging As ART_TAALOMSCHRIJVINGENRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGENRowChanged As ART_TAALOMSCHRIJVINGENRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGENRowDeleting As ART_TAALOMSCHRIJVINGENRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGENRowDeleted As ART_TAALOMSCHRIJVINGENRowChangeEventHandler
        ''' <summary>
        ''' A row whose ART_TAALOMSCHRIJVINGEN_Id duplicates an existing one is refused by
        ''' Constraint1.
        ''' </summary>
        Public Overloads Sub AddART_TAALOMSCHRIJVINGENRow(ByVal row As ART_TAALOMSCHRIJVINGENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both cached columns by name in the copy made through CreateInstance.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_TAALOMSCHRIJVINGENDataTable = CType(MyBase.Clone,ART_TAALOMSCHRIJVINGENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_TAALOMSCHRIJVINGENDataTable()
        End Function
        ''' <summary>
        ''' The names must match those used in InitClass, or the fields end up Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_TAALOMSCHRIJVINGEN_Id = MyBase.Columns("ART_TAALOMSCHRIJVINGEN_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' One key column with constraints and one unconstrained parent link, both hidden from the
        ''' XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_TAALOMSCHRIJVINGEN_Id = New Global.System.Data.DataColumn("ART_TAALOMSCHRIJVINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_TAALOMSCHRIJVINGEN_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' True makes this column the primary key, so Rows.Find can locate a collection row by
            ' its id.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_TAALOMSCHRIJVINGEN_Id}, true))
            ' Counts 0, 1, 2 and so on across the whole table, not per article.
            Me.columnART_TAALOMSCHRIJVINGEN_Id.AutoIncrement = true
            Me.columnART_TAALOMSCHRIJVINGEN_Id.AllowDBNull = false
            Me.columnART_TAALOMSCHRIJVINGEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row already holds its next id; ARTIKEL_Id stays DBNull until set.
        ''' </summary>
        Public Function NewART_TAALOMSCHRIJVINGENRow() As ART_TAALOMSCHRIJVINGENRow
            Return CType(Me.NewRow,ART_TAALOMSCHRIJVINGENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_TAALOMSCHRIJVINGENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_TAALOMSCHRIJVINGENRow)
        End Function
        ''' <summary>
        ''' Base handlers run first, then typed handlers receive the row as
        ''' ART_TAALOMSCHRIJVINGENRow.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGENRowChanged(Me, New ART_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' A typed handler that throws stops the pending change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGENRowChanging(Me, New ART_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read here; use its Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGENRowDeleted(Me, New ART_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Handlers can still read the row's current values here before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGENRowDeleting(Me, New ART_TAALOMSCHRIJVINGENRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row at once rather than marking it deleted, so no deletion remains to be
        ''' reported later.
        ''' </summary>
        Public Sub RemoveART_TAALOMSCHRIJVINGENRow(ByVal row As ART_TAALOMSCHRIJVINGENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_TAALOMSCHRIJVINGENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached when the row is built.
        ''' </summary>
        Private tableART_TAALOMSCHRIJVINGEN As ART_TAALOMSCHRIJVINGENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_TAALOMSCHRIJVINGEN = CType(Me.Table,ART_TAALOMSCHRIJVINGENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast, because the key column never holds DBNull.
        ''' </summary>
        Public Property ART_TAALOMSCHRIJVINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_TAALOMSCHRIJVINGEN.ART_TAALOMSCHRIJVINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_TAALOMSCHRIJVINGEN.ART_TAALOMSCHRIJVINGEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Link to the article; the getter guards against DBNull because the column allows it.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_TAALOMSCHRIJVINGEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Raised when the link is DBNull, for example for a collection row created but
                    ' never given its article.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_TAALOMSCHRIJVINGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_TAALOMSCHRIJVINGEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_TAALOMSCHRIJVINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_TAALOMSCHRIJVINGRow)

        ''' <summary>
        ''' Two string columns written as XML elements, holding the language and its text.
        ''' </summary>
        Private columnART_TAALOMSCHRIJVING_TAAL As Global.System.Data.DataColumn
        Private columnART_TAALOMSCHRIJVING_OMSCHRIJVING As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning collection row; this table has no key column of its own.
        ''' </summary>
        Private columnART_TAALOMSCHRIJVINGEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_TAALOMSCHRIJVING", the singular of its parent's name, before
        ''' building its three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_TAALOMSCHRIJVING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet, because its DataSet's
        ''' CaseSensitive, Locale and Namespace are read.
        ''' </summary>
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
        ''' <summary>
        ''' The only column accessor in this class; the row's ART_TAALOMSCHRIJVINGEN_Id property
        ''' uses it.
        ''' </summary>
        Public ReadOnly Property ART_TAALOMSCHRIJVINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_TAALOMSCHRIJVINGEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Raised after the base events, with the row cast to ART_TAALOMSCHRIJVINGRow.
        ''' </summary>
        Public Event ART_TAALOMSCHRIJVINGRowChanging As ART_TAALOMSCHRIJVINGRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGRowChanged As ART_TAALOMSCHRIJVINGRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGRowDeleting As ART_TAALOMSCHRIJVINGRowChangeEventHandler
        Public Event ART_TAALOMSCHRIJVINGRowDeleted As ART_TAALOMSCHRIJVINGRowChangeEventHandler
        ''' <summary>
        ''' There is no unique constraint here, so the same language and text can be added twice
        ''' under one collection without error.
        ''' </summary>
        Public Overloads Sub AddART_TAALOMSCHRIJVINGRow(ByVal row As ART_TAALOMSCHRIJVINGRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds all three column fields by name in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_TAALOMSCHRIJVINGDataTable = CType(MyBase.Clone,ART_TAALOMSCHRIJVINGDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_TAALOMSCHRIJVINGDataTable()
        End Function
        ''' <summary>
        ''' Each lookup returns Nothing if the copy lacks that column name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_TAALOMSCHRIJVING_TAAL = MyBase.Columns("ART_TAALOMSCHRIJVING_TAAL")
            Me.columnART_TAALOMSCHRIJVING_OMSCHRIJVING = MyBase.Columns("ART_TAALOMSCHRIJVING_OMSCHRIJVING")
            Me.columnART_TAALOMSCHRIJVINGEN_Id = MyBase.Columns("ART_TAALOMSCHRIJVINGEN_Id")
        End Sub
        ''' <summary>
        ''' Builds the two element columns before the hidden link; the order of Columns follows the
        ''' order of the Add calls.
        ''' </summary>
        Private Sub InitClass()
            ' No MaxLength is set on this column, so the language string has no length limit.
            Me.columnART_TAALOMSCHRIJVING_TAAL = New Global.System.Data.DataColumn("ART_TAALOMSCHRIJVING_TAAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_TAALOMSCHRIJVING_TAAL)
            Me.columnART_TAALOMSCHRIJVING_OMSCHRIJVING = New Global.System.Data.DataColumn("ART_TAALOMSCHRIJVING_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_TAALOMSCHRIJVING_OMSCHRIJVING)
            ' Hidden link column with no constraint and no auto-numbering; it holds whatever id
            ' the code that builds the row assigns.
            Me.columnART_TAALOMSCHRIJVINGEN_Id = New Global.System.Data.DataColumn("ART_TAALOMSCHRIJVINGEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_TAALOMSCHRIJVINGEN_Id)
            ' Assigning a text of 41 or more characters throws ArgumentException; 40 characters
            ' fit.
            Me.columnART_TAALOMSCHRIJVING_OMSCHRIJVING.MaxLength = 40
        End Sub
        ''' <summary>
        ''' The new row starts with DBNull in all three columns.
        ''' </summary>
        Public Function NewART_TAALOMSCHRIJVINGRow() As ART_TAALOMSCHRIJVINGRow
            Return CType(Me.NewRow,ART_TAALOMSCHRIJVINGRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_TAALOMSCHRIJVINGRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_TAALOMSCHRIJVINGRow)
        End Function
        ''' <summary>
        ''' Base RowChanged handlers run before typed handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGRowChanged(Me, New ART_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' A handler that throws rejects the change before it is applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGRowChanging(Me, New ART_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The row's current values are not readable once it is deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGRowDeleted(Me, New ART_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable at this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_TAALOMSCHRIJVINGRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_TAALOMSCHRIJVINGRowDeleting(Me, New ART_TAALOMSCHRIJVINGRowChangeEvent(CType(e.Row,ART_TAALOMSCHRIJVINGRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_TAALOMSCHRIJVINGRow(ByVal row As ART_TAALOMSCHRIJVINGRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_TAALOMSCHRIJVINGRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table for the property below.
        ''' </summary>
        Private tableART_TAALOMSCHRIJVING As ART_TAALOMSCHRIJVINGDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_TAALOMSCHRIJVING = CType(Me.Table,ART_TAALOMSCHRIJVINGDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter, because the link column allows DBNull; reading it from a row never
        ''' linked to a collection throws StrongTypingException.
        ''' </summary>
        Public Property ART_TAALOMSCHRIJVINGEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_TAALOMSCHRIJVING.ART_TAALOMSCHRIJVINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_TAALOMSCHRIJVINGEN_Id' in table 'ART_TAALOMSCHRIJVING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_TAALOMSCHRIJVING.ART_TAALOMSCHRIJVINGEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_EANCODESDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_EANCODESRow)

        ''' <summary>
        ''' Own key of an EAN collection row; ART_EANCODE item rows store it.
        ''' </summary>
        Private columnART_EANCODES_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id, with no constraint on it.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_EANCODES" and builds its two hidden columns and Constraint1.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_EANCODES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; settings equal to the source DataSet's are left to inheritance.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor used by ART_EANCODESRow.
        ''' </summary>
        Public ReadOnly Property ART_EANCODES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_EANCODES_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link accessor used by ART_EANCODESRow.ARTIKEL_Id.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Raised only from the overrides below, after the base events.
        ''' </summary>
        Public Event ART_EANCODESRowChanging As ART_EANCODESRowChangeEventHandler
        Public Event ART_EANCODESRowChanged As ART_EANCODESRowChangeEventHandler
        Public Event ART_EANCODESRowDeleting As ART_EANCODESRowChangeEventHandler
        Public Event ART_EANCODESRowDeleted As ART_EANCODESRowChangeEventHandler
        ''' <summary>
        ''' Duplicate ART_EANCODES_Id values are refused with ConstraintException.
        ''' </summary>
        Public Overloads Sub AddART_EANCODESRow(ByVal row As ART_EANCODESRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the key and link fields to the copy's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_EANCODESDataTable = CType(MyBase.Clone,ART_EANCODESDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_EANCODESDataTable()
        End Function
        ''' <summary>
        ''' The column names here must match those used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_EANCODES_Id = MyBase.Columns("ART_EANCODES_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' The key gets Constraint1 and auto-numbering; the link is left unconstrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_EANCODES_Id = New Global.System.Data.DataColumn("ART_EANCODES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_EANCODES_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes ART_EANCODES_Id the primary key, so Rows.Find works on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_EANCODES_Id}, true))
            ' Counts from 0 in steps of 1 across the table.
            Me.columnART_EANCODES_Id.AutoIncrement = true
            Me.columnART_EANCODES_Id.AllowDBNull = false
            Me.columnART_EANCODES_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row gets its key at once; ARTIKEL_Id is DBNull until set.
        ''' </summary>
        Public Function NewART_EANCODESRow() As ART_EANCODESRow
            Return CType(Me.NewRow,ART_EANCODESRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_EANCODESRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_EANCODESRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged is raised after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_EANCODESRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_EANCODESRowChanged(Me, New ART_EANCODESRowChangeEvent(CType(e.Row,ART_EANCODESRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_EANCODESRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_EANCODESRowChanging(Me, New ART_EANCODESRowChangeEvent(CType(e.Row,ART_EANCODESRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original version of a deleted row can be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_EANCODESRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_EANCODESRowDeleted(Me, New ART_EANCODESRowChangeEvent(CType(e.Row,ART_EANCODESRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The row's current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_EANCODESRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_EANCODESRowDeleting(Me, New ART_EANCODESRowChangeEvent(CType(e.Row,ART_EANCODESRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub RemoveART_EANCODESRow(ByVal row As ART_EANCODESRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_EANCODESRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached for the properties below.
        ''' </summary>
        Private tableART_EANCODES As ART_EANCODESDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_EANCODES = CType(Me.Table,ART_EANCODESDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast; the key column never holds DBNull.
        ''' </summary>
        Public Property ART_EANCODES_Id() As Integer
            Get
                Return CType(Me(Me.tableART_EANCODES.ART_EANCODES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_EANCODES.ART_EANCODES_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter, because the link may be DBNull.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_EANCODES.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_EANCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_EANCODES.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_EANCODEDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_EANCODERow)

        ''' <summary>
        ''' The code string, written as an XML element and limited to 14 characters by InitClass.
        ''' </summary>
        Private columnART_EANCODE_EANCODE As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ART_EANCODES row; there is no key column of its own.
        ''' </summary>
        Private columnART_EANCODES_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_EANCODE" before building its two columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_EANCODE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' The only column accessor in this class; used by ART_EANCODERow.
        ''' </summary>
        Public ReadOnly Property ART_EANCODES_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_EANCODES_Id
            End Get
        End Property
        ''' <summary>
        ''' Raised after the base events, with the row cast to ART_EANCODERow.
        ''' </summary>
        Public Event ART_EANCODERowChanging As ART_EANCODERowChangeEventHandler
        Public Event ART_EANCODERowChanged As ART_EANCODERowChangeEventHandler
        Public Event ART_EANCODERowDeleting As ART_EANCODERowChangeEventHandler
        Public Event ART_EANCODERowDeleted As ART_EANCODERowChangeEventHandler
        ''' <summary>
        ''' With no unique constraint, the same code can be added twice under one collection.
        ''' </summary>
        Public Overloads Sub AddART_EANCODERow(ByVal row As ART_EANCODERow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both column fields by name in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_EANCODEDataTable = CType(MyBase.Clone,ART_EANCODEDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_EANCODEDataTable()
        End Function
        ''' <summary>
        ''' A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_EANCODE_EANCODE = MyBase.Columns("ART_EANCODE_EANCODE")
            Me.columnART_EANCODES_Id = MyBase.Columns("ART_EANCODES_Id")
        End Sub
        ''' <summary>
        ''' One element column and one hidden link, with no constraints.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_EANCODE_EANCODE = New Global.System.Data.DataColumn("ART_EANCODE_EANCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_EANCODE_EANCODE)
            Me.columnART_EANCODES_Id = New Global.System.Data.DataColumn("ART_EANCODES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_EANCODES_Id)
            ' A 13-character code fits, and so does a 14-character one; a 15-character string
            ' throws ArgumentException when assigned.
            Me.columnART_EANCODE_EANCODE.MaxLength = 14
        End Sub
        ''' <summary>
        ''' The new row starts with DBNull in both columns.
        ''' </summary>
        Public Function NewART_EANCODERow() As ART_EANCODERow
            Return CType(Me.NewRow,ART_EANCODERow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_EANCODERow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_EANCODERow)
        End Function
        ''' <summary>
        ''' Base handlers first, then typed handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_EANCODERowChangedEvent) Is Nothing) Then
                RaiseEvent ART_EANCODERowChanged(Me, New ART_EANCODERowChangeEvent(CType(e.Row,ART_EANCODERow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' A typed handler that throws here aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_EANCODERowChangingEvent) Is Nothing) Then
                RaiseEvent ART_EANCODERowChanging(Me, New ART_EANCODERowChangeEvent(CType(e.Row,ART_EANCODERow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original values of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_EANCODERowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_EANCODERowDeleted(Me, New ART_EANCODERowChangeEvent(CType(e.Row,ART_EANCODERow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values can still be read before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_EANCODERowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_EANCODERowDeleting(Me, New ART_EANCODERowChangeEvent(CType(e.Row,ART_EANCODERow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_EANCODERow(ByVal row As ART_EANCODERow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_EANCODERow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_EANCODE As ART_EANCODEDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_EANCODE = CType(Me.Table,ART_EANCODEDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter, because nothing stops the link from being DBNull.
        ''' </summary>
        Public Property ART_EANCODES_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_EANCODE.ART_EANCODES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_EANCODES_Id' in table 'ART_EANCODE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_EANCODE.ART_EANCODES_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VERKOOPEENHEDENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VERKOOPEENHEDENRow)

        ''' <summary>
        ''' Own key of a sale-unit collection row, stored by the ART_VERKOOPEENHEID item rows.
        ''' </summary>
        Private columnART_VERKOOPEENHEDEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id, unconstrained.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_VERKOOPEENHEDEN" and builds its hidden key and link.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VERKOOPEENHEDEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source table's DataSet must exist.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_VERKOOPEENHEDEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VERKOOPEENHEDEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised by the overrides below.
        ''' </summary>
        Public Event ART_VERKOOPEENHEDENRowChanging As ART_VERKOOPEENHEDENRowChangeEventHandler
        Public Event ART_VERKOOPEENHEDENRowChanged As ART_VERKOOPEENHEDENRowChangeEventHandler
        Public Event ART_VERKOOPEENHEDENRowDeleting As ART_VERKOOPEENHEDENRowChangeEventHandler
        Public Event ART_VERKOOPEENHEDENRowDeleted As ART_VERKOOPEENHEDENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate key is refused by Constraint1.
        ''' </summary>
        Public Overloads Sub AddART_VERKOOPEENHEDENRow(ByVal row As ART_VERKOOPEENHEDENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VERKOOPEENHEDENDataTable = CType(MyBase.Clone,ART_VERKOOPEENHEDENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VERKOOPEENHEDENDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_VERKOOPEENHEDEN_Id = MyBase.Columns("ART_VERKOOPEENHEDEN_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' Same two-column layout as the other per-article collection tables.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_VERKOOPEENHEDEN_Id = New Global.System.Data.DataColumn("ART_VERKOOPEENHEDEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VERKOOPEENHEDEN_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes the key the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_VERKOOPEENHEDEN_Id}, true))
            ' Numbers 0, 1, 2 and so on in creation order.
            Me.columnART_VERKOOPEENHEDEN_Id.AutoIncrement = true
            Me.columnART_VERKOOPEENHEDEN_Id.AllowDBNull = false
            Me.columnART_VERKOOPEENHEDEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row gets its key at once; its ARTIKEL_Id stays DBNull until set.
        ''' </summary>
        Public Function NewART_VERKOOPEENHEDENRow() As ART_VERKOOPEENHEDENRow
            Return CType(Me.NewRow,ART_VERKOOPEENHEDENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VERKOOPEENHEDENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VERKOOPEENHEDENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VERKOOPEENHEDENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEDENRowChanged(Me, New ART_VERKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing in a handler aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VERKOOPEENHEDENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEDENRowChanging(Me, New ART_VERKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VERKOOPEENHEDENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEDENRowDeleted(Me, New ART_VERKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VERKOOPEENHEDENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VERKOOPEENHEDENRowDeleting(Me, New ART_VERKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_VERKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_VERKOOPEENHEDENRow(ByVal row As ART_VERKOOPEENHEDENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_VERKOOPEENHEDENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VERKOOPEENHEDEN As ART_VERKOOPEENHEDENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VERKOOPEENHEDEN = CType(Me.Table,ART_VERKOOPEENHEDENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the non-null key.
        ''' </summary>
        Public Property ART_VERKOOPEENHEDEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_VERKOOPEENHEDEN.ART_VERKOOPEENHEDEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_VERKOOPEENHEDEN.ART_VERKOOPEENHEDEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the nullable link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VERKOOPEENHEDEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_VERKOOPEENHEDEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VERKOOPEENHEDEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VERKOOPEENHEIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VERKOOPEENHEIDRow)

        ''' <summary>
        ''' Names the table "ART_VERKOOPEENHEID" before InitClass builds its columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VERKOOPEENHEID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Copies the source's settings where they differ from its DataSet's; no columns are
        ''' created.
        ''' </summary>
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
        ''' <summary>
        ''' Link column accessor used by ART_VERKOOPEENHEIDRow.
        ''' </summary>
        Public ReadOnly Property ART_VERKOOPEENHEDEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VERKOOPEENHEDEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Adds a row made by this table; the same row cannot be added twice.
        ''' </summary>
        Public Overloads Sub AddART_VERKOOPEENHEIDRow(ByVal row As ART_VERKOOPEENHEIDRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class ART_VERKOOPEENHEIDRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VERKOOPEENHEID As ART_VERKOOPEENHEIDDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VERKOOPEENHEID = CType(Me.Table,ART_VERKOOPEENHEIDDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter; a row never linked to a sale-unit collection throws
        ''' StrongTypingException when this is read.
        ''' </summary>
        Public Property ART_VERKOOPEENHEDEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VERKOOPEENHEID.ART_VERKOOPEENHEDEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VERKOOPEENHEDEN_Id' in table 'ART_VERKOOPEENHEID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VERKOOPEENHEID.ART_VERKOOPEENHEDEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_INKOOPGEGEVENSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPGEGEVENSRow)

        ''' <summary>
        ''' Adds a purchase collection row; a duplicate ART_INKOOPGEGEVENS_Id is refused by
        ''' Constraint1.
        ''' </summary>
        Public Overloads Sub AddART_INKOOPGEGEVENSRow(ByVal row As ART_INKOOPGEGEVENSRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds the key and link fields to the columns the copy holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_INKOOPGEGEVENSDataTable = CType(MyBase.Clone,ART_INKOOPGEGEVENSDataTable)
            cln.InitVars
            Return cln
        End Function
        ''' <summary>
        ''' Lets the base Clone produce an ART_INKOOPGEGEVENSDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_INKOOPGEGEVENSDataTable()
        End Function
        ''' <summary>
        ''' Looks up the key that ART_INKOOPGEGEVEN rows store and the ARTIKEL_Id link.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_INKOOPGEGEVENS_Id = MyBase.Columns("ART_INKOOPGEGEVENS_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' One key column with Constraint1 and auto-numbering, plus an unconstrained link to the
        ''' article.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_INKOOPGEGEVENS_Id = New Global.System.Data.DataColumn("ART_INKOOPGEGEVENS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPGEGEVENS_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes the key the primary key, so the second level can be joined on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_INKOOPGEGEVENS_Id}, true))
            ' Numbers from 0 in steps of 1.
            Me.columnART_INKOOPGEGEVENS_Id.AutoIncrement = true
            Me.columnART_INKOOPGEGEVENS_Id.AllowDBNull = false
            Me.columnART_INKOOPGEGEVENS_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; ARTIKEL_Id is DBNull until set.
        ''' </summary>
        Public Function NewART_INKOOPGEGEVENSRow() As ART_INKOOPGEGEVENSRow
            Return CType(Me.NewRow,ART_INKOOPGEGEVENSRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_INKOOPGEGEVENSRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_INKOOPGEGEVENSRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_INKOOPGEGEVENSRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENSRowChanged(Me, New ART_INKOOPGEGEVENSRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_INKOOPGEGEVENSRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENSRowChanging(Me, New ART_INKOOPGEGEVENSRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_INKOOPGEGEVENSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENSRowDeleted(Me, New ART_INKOOPGEGEVENSRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_INKOOPGEGEVENSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENSRowDeleting(Me, New ART_INKOOPGEGEVENSRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_INKOOPGEGEVENSRow(ByVal row As ART_INKOOPGEGEVENSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_INKOOPGEGEVENSRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_INKOOPGEGEVENS As ART_INKOOPGEGEVENSDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_INKOOPGEGEVENS = CType(Me.Table,ART_INKOOPGEGEVENSDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the key.
        ''' </summary>
        Public Property ART_INKOOPGEGEVENS_Id() As Integer
            Get
                Return CType(Me(Me.tableART_INKOOPGEGEVENS.ART_INKOOPGEGEVENS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_INKOOPGEGEVENS.ART_INKOOPGEGEVENS_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the article link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_INKOOPGEGEVENS.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_INKOOPGEGEVENS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_INKOOPGEGEVENS.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_INKOOPGEGEVENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPGEGEVENRow)

        ''' <summary>
        ''' Supplier string written as an XML element; it has no length limit and may be DBNull.
        ''' </summary>
        Private columnART_INKOOPGEGEVEN_LEVERANCIER As Global.System.Data.DataColumn
        ''' <summary>
        ''' This level's own auto-numbered key, which ART_INKOOPEENHEDEN rows store.
        ''' </summary>
        Private columnART_INKOOPGEGEVEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link up to the ART_INKOOPGEGEVENS collection row.
        ''' </summary>
        Private columnART_INKOOPGEGEVENS_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_INKOOPGEGEVEN" and builds its three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_INKOOPGEGEVEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor used by the row and by the level below.
        ''' </summary>
        Public ReadOnly Property ART_INKOOPGEGEVEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPGEGEVEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Upward link accessor.
        ''' </summary>
        Public ReadOnly Property ART_INKOOPGEGEVENS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPGEGEVENS_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_INKOOPGEGEVENRowChanging As ART_INKOOPGEGEVENRowChangeEventHandler
        Public Event ART_INKOOPGEGEVENRowChanged As ART_INKOOPGEGEVENRowChangeEventHandler
        Public Event ART_INKOOPGEGEVENRowDeleting As ART_INKOOPGEGEVENRowChangeEventHandler
        Public Event ART_INKOOPGEGEVENRowDeleted As ART_INKOOPGEGEVENRowChangeEventHandler
        ''' <summary>
        ''' Only the key must be unique; many rows may share an ART_INKOOPGEGEVENS_Id, and the same
        ''' supplier may appear twice.
        ''' </summary>
        Public Overloads Sub AddART_INKOOPGEGEVENRow(ByVal row As ART_INKOOPGEGEVENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds all three fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_INKOOPGEGEVENDataTable = CType(MyBase.Clone,ART_INKOOPGEGEVENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_INKOOPGEGEVENDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_INKOOPGEGEVEN_LEVERANCIER = MyBase.Columns("ART_INKOOPGEGEVEN_LEVERANCIER")
            Me.columnART_INKOOPGEGEVEN_Id = MyBase.Columns("ART_INKOOPGEGEVEN_Id")
            Me.columnART_INKOOPGEGEVENS_Id = MyBase.Columns("ART_INKOOPGEGEVENS_Id")
        End Sub
        ''' <summary>
        ''' This is the only table in the branch that has both a data column and its own key.
        ''' </summary>
        Private Sub InitClass()
            ' Element mapping puts the supplier in the XML as a child element of the row.
            Me.columnART_INKOOPGEGEVEN_LEVERANCIER = New Global.System.Data.DataColumn("ART_INKOOPGEGEVEN_LEVERANCIER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_INKOOPGEGEVEN_LEVERANCIER)
            Me.columnART_INKOOPGEGEVEN_Id = New Global.System.Data.DataColumn("ART_INKOOPGEGEVEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPGEGEVEN_Id)
            Me.columnART_INKOOPGEGEVENS_Id = New Global.System.Data.DataColumn("ART_INKOOPGEGEVENS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPGEGEVENS_Id)
            ' Constraint1 covers only ART_INKOOPGEGEVEN_Id and makes it the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_INKOOPGEGEVEN_Id}, true))
            ' Numbers 0, 1, 2 and so on across all suppliers of all articles.
            Me.columnART_INKOOPGEGEVEN_Id.AutoIncrement = true
            Me.columnART_INKOOPGEGEVEN_Id.AllowDBNull = false
            Me.columnART_INKOOPGEGEVEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; the supplier and the upward link are DBNull.
        ''' </summary>
        Public Function NewART_INKOOPGEGEVENRow() As ART_INKOOPGEGEVENRow
            Return CType(Me.NewRow,ART_INKOOPGEGEVENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_INKOOPGEGEVENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_INKOOPGEGEVENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_INKOOPGEGEVENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENRowChanged(Me, New ART_INKOOPGEGEVENRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_INKOOPGEGEVENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENRowChanging(Me, New ART_INKOOPGEGEVENRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original version of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_INKOOPGEGEVENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENRowDeleted(Me, New ART_INKOOPGEGEVENRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_INKOOPGEGEVENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPGEGEVENRowDeleting(Me, New ART_INKOOPGEGEVENRowChangeEvent(CType(e.Row,ART_INKOOPGEGEVENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright; rows at the next level that store its id are not touched here.
        ''' </summary>
        Public Sub RemoveART_INKOOPGEGEVENRow(ByVal row As ART_INKOOPGEGEVENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_INKOOPGEGEVENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_INKOOPGEGEVEN As ART_INKOOPGEGEVENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_INKOOPGEGEVEN = CType(Me.Table,ART_INKOOPGEGEVENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast; the key never holds DBNull.
        ''' </summary>
        Public Property ART_INKOOPGEGEVEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter; the upward link may be DBNull.
        ''' </summary>
        Public Property ART_INKOOPGEGEVENS_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVENS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_INKOOPGEGEVENS_Id' in table 'ART_INKOOPGEGEVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_INKOOPGEGEVEN.ART_INKOOPGEGEVENS_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_INKOOPEENHEDENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPEENHEDENRow)

        ''' <summary>
        ''' Own key of a purchase-unit collection row, stored by the ART_INKOOPEENHEID rows.
        ''' </summary>
        Private columnART_INKOOPEENHEDEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link up to the ART_INKOOPGEGEVEN row.
        ''' </summary>
        Private columnART_INKOOPGEGEVEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_INKOOPEENHEDEN" and builds its two hidden columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_INKOOPEENHEDEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; settings equal to the source DataSet's are inherited.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_INKOOPEENHEDEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPEENHEDEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Upward link accessor.
        ''' </summary>
        Public ReadOnly Property ART_INKOOPGEGEVEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPGEGEVEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_INKOOPEENHEDENRowChanging As ART_INKOOPEENHEDENRowChangeEventHandler
        Public Event ART_INKOOPEENHEDENRowChanged As ART_INKOOPEENHEDENRowChangeEventHandler
        Public Event ART_INKOOPEENHEDENRowDeleting As ART_INKOOPEENHEDENRowChangeEventHandler
        Public Event ART_INKOOPEENHEDENRowDeleted As ART_INKOOPEENHEDENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate key is refused with ConstraintException.
        ''' </summary>
        Public Overloads Sub AddART_INKOOPEENHEDENRow(ByVal row As ART_INKOOPEENHEDENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_INKOOPEENHEDENDataTable = CType(MyBase.Clone,ART_INKOOPEENHEDENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_INKOOPEENHEDENDataTable()
        End Function
        ''' <summary>
        ''' A name missing from the copy leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_INKOOPEENHEDEN_Id = MyBase.Columns("ART_INKOOPEENHEDEN_Id")
            Me.columnART_INKOOPGEGEVEN_Id = MyBase.Columns("ART_INKOOPGEGEVEN_Id")
        End Sub
        ''' <summary>
        ''' Key plus link, both hidden from the XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_INKOOPEENHEDEN_Id = New Global.System.Data.DataColumn("ART_INKOOPEENHEDEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPEENHEDEN_Id)
            Me.columnART_INKOOPGEGEVEN_Id = New Global.System.Data.DataColumn("ART_INKOOPGEGEVEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_INKOOPGEGEVEN_Id)
            ' Makes the key the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_INKOOPEENHEDEN_Id}, true))
            ' Numbers from 0 in steps of 1.
            Me.columnART_INKOOPEENHEDEN_Id.AutoIncrement = true
            Me.columnART_INKOOPEENHEDEN_Id.AllowDBNull = false
            Me.columnART_INKOOPEENHEDEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; the link is DBNull until set.
        ''' </summary>
        Public Function NewART_INKOOPEENHEDENRow() As ART_INKOOPEENHEDENRow
            Return CType(Me.NewRow,ART_INKOOPEENHEDENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_INKOOPEENHEDENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_INKOOPEENHEDENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_INKOOPEENHEDENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEDENRowChanged(Me, New ART_INKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_INKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_INKOOPEENHEDENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEDENRowChanging(Me, New ART_INKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_INKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_INKOOPEENHEDENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEDENRowDeleted(Me, New ART_INKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_INKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_INKOOPEENHEDENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_INKOOPEENHEDENRowDeleting(Me, New ART_INKOOPEENHEDENRowChangeEvent(CType(e.Row,ART_INKOOPEENHEDENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_INKOOPEENHEDENRow(ByVal row As ART_INKOOPEENHEDENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_INKOOPEENHEDENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_INKOOPEENHEDEN As ART_INKOOPEENHEDENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_INKOOPEENHEDEN = CType(Me.Table,ART_INKOOPEENHEDENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the non-null key.
        ''' </summary>
        Public Property ART_INKOOPEENHEDEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_INKOOPEENHEDEN.ART_INKOOPEENHEDEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_INKOOPEENHEDEN.ART_INKOOPEENHEDEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the nullable link.
        ''' </summary>
        Public Property ART_INKOOPGEGEVEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_INKOOPEENHEDEN.ART_INKOOPGEGEVEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_INKOOPGEGEVEN_Id' in table 'ART_INKOOPEENHEDEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_INKOOPEENHEDEN.ART_INKOOPGEGEVEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_INKOOPEENHEIDDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_INKOOPEENHEIDRow)

        ''' <summary>
        ''' Cached DataColumn references for the purchase unit's data fields.
        ''' </summary>
        Private columnART_INKOOPEENHEID_OMSCHRIJVING As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_ISSTANDAARD As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_OMSCHRIJVING_BIJLEVERANCIER As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_AANTAL_IN_INKOOPEENHEID As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_AANTALKANVERSCHILLEN As Global.System.Data.DataColumn
        ''' <summary>
        ''' Three fields with LEVERANCIER in their names, which sit under the supplier that their
        ''' ART_INKOOPGEGEVEN ancestor row holds.
        ''' </summary>
        Private columnART_INKOOPEENHEID_ARTIKELNUMMERLEVERANCIER As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_EANCODE As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_ARTIKELOMSCHRIJVINGLEVERANCIER As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_LEVERTIJDINDAGEN As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_KWALITEIT As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_DIRECTELEVERING As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_BESTELGROOTTE As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_MINIMUMAFNAME As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_APARTE_INKOOPPRIJS_BIJHOUDEN As Global.System.Data.DataColumn
        ''' <summary>
        ''' Price fields of this level, alongside ART_INKOOPEENHEID_VALUTACODE and the discount and
        ''' STAFFELTABEL fields.
        ''' </summary>
        Private columnART_INKOOPEENHEID_INKOOPPRIJSPER As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_VALUTACODE As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_INKOOPPRIJS As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_KORTINGSBEDRAG As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_STAFFELTABEL As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_KOSTPRIJSFACTOR As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_TOESLAG As Global.System.Data.DataColumn
        Private columnART_INKOOPEENHEID_OPMERKINGEN As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link up to the ART_INKOOPEENHEDEN row; this table has no key of its own.
        ''' </summary>
        Private columnART_INKOOPEENHEDEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_INKOOPEENHEID" before InitClass builds its columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_INKOOPEENHEID"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Mirrors a source table's settings without creating columns.
        ''' </summary>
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
        ''' <summary>
        ''' Link column accessor used by ART_INKOOPEENHEIDRow.
        ''' </summary>
        Public ReadOnly Property ART_INKOOPEENHEDEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_INKOOPEENHEDEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed change events for this table, typed to ART_INKOOPEENHEIDRow.
        ''' </summary>
        Public Event ART_INKOOPEENHEIDRowChanging As ART_INKOOPEENHEIDRowChangeEventHandler
        Public Event ART_INKOOPEENHEIDRowChanged As ART_INKOOPEENHEIDRowChangeEventHandler
    End Class

    Partial Public Class ART_INKOOPEENHEIDRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_INKOOPEENHEID As ART_INKOOPEENHEIDDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_INKOOPEENHEID = CType(Me.Table,ART_INKOOPEENHEIDDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter; reading the link of a purchase unit that has none throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property ART_INKOOPEENHEDEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_INKOOPEENHEID.ART_INKOOPEENHEDEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_INKOOPEENHEDEN_Id' in table 'ART_INKOOPEENHEID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_INKOOPEENHEID.ART_INKOOPEENHEDEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_WEBWINKELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_WEBWINKELSRow)

        ''' <summary>
        ''' Attribute column: its value is written as an XML attribute of the row element rather
        ''' than as a child element.
        ''' </summary>
        Private columnaction As Global.System.Data.DataColumn
        ''' <summary>
        ''' Own auto-numbered key, stored by the ART_WEBWINKEL item rows.
        ''' </summary>
        Private columnART_WEBWINKELS_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_WEBWINKELS" and builds its three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_WEBWINKELS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' Accessor for the attribute column, used by the row's action property.
        ''' </summary>
        Public ReadOnly Property actionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaction
            End Get
        End Property
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBWINKELS_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_WEBWINKELSRowChanging As ART_WEBWINKELSRowChangeEventHandler
        Public Event ART_WEBWINKELSRowChanged As ART_WEBWINKELSRowChangeEventHandler
        Public Event ART_WEBWINKELSRowDeleting As ART_WEBWINKELSRowChangeEventHandler
        Public Event ART_WEBWINKELSRowDeleted As ART_WEBWINKELSRowChangeEventHandler
        ''' <summary>
        ''' Only the key must be unique; action values may repeat.
        ''' </summary>
        Public Overloads Sub AddART_WEBWINKELSRow(ByVal row As ART_WEBWINKELSRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds all three fields, including the attribute column, by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_WEBWINKELSDataTable = CType(MyBase.Clone,ART_WEBWINKELSDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_WEBWINKELSDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass; "action" is lower case and the lookup uses that exact
        ''' name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnaction = MyBase.Columns("action")
            Me.columnART_WEBWINKELS_Id = MyBase.Columns("ART_WEBWINKELS_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' Builds the attribute column first, then the hidden key and link.
        ''' </summary>
        Private Sub InitClass()
            ' A String column with Attribute mapping and no length limit.
            Me.columnaction = New Global.System.Data.DataColumn("action", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnaction)
            Me.columnART_WEBWINKELS_Id = New Global.System.Data.DataColumn("ART_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_WEBWINKELS_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes ART_WEBWINKELS_Id the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_WEBWINKELS_Id}, true))
            ' Gives the attribute column its own namespace setting instead of following the
            ' table's namespace.
            Me.columnaction.Namespace = ""
            ' Numbers from 0 in steps of 1.
            Me.columnART_WEBWINKELS_Id.AutoIncrement = true
            Me.columnART_WEBWINKELS_Id.AllowDBNull = false
            Me.columnART_WEBWINKELS_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; action and ARTIKEL_Id are DBNull until set.
        ''' </summary>
        Public Function NewART_WEBWINKELSRow() As ART_WEBWINKELSRow
            Return CType(Me.NewRow,ART_WEBWINKELSRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_WEBWINKELSRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_WEBWINKELSRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_WEBWINKELSRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELSRowChanged(Me, New ART_WEBWINKELSRowChangeEvent(CType(e.Row,ART_WEBWINKELSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_WEBWINKELSRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELSRowChanging(Me, New ART_WEBWINKELSRowChangeEvent(CType(e.Row,ART_WEBWINKELSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original version of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_WEBWINKELSRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELSRowDeleted(Me, New ART_WEBWINKELSRowChangeEvent(CType(e.Row,ART_WEBWINKELSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_WEBWINKELSRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELSRowDeleting(Me, New ART_WEBWINKELSRowChangeEvent(CType(e.Row,ART_WEBWINKELSRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_WEBWINKELSRow(ByVal row As ART_WEBWINKELSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_WEBWINKELSRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_WEBWINKELS As ART_WEBWINKELSDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_WEBWINKELS = CType(Me.Table,ART_WEBWINKELSDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter: a row whose action was never set holds DBNull, and reading it throws
        ''' StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public Property action() As String
            Get
                Try
                    Return CType(Me(Me.tableART_WEBWINKELS.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'ART_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The String setter stores Nothing as given; to store DBNull, assign DBNull.Value
                ' through the row indexer.
                Me(Me.tableART_WEBWINKELS.actionColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Plain cast on the non-null key.
        ''' </summary>
        Public Property ART_WEBWINKELS_Id() As Integer
            Get
                Return CType(Me(Me.tableART_WEBWINKELS.ART_WEBWINKELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_WEBWINKELS.ART_WEBWINKELS_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the article link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_WEBWINKELS.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_WEBWINKELS.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_WEBWINKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_WEBWINKELRow)

        ''' <summary>
        ''' One string per row, written as an XML element and without a length limit.
        ''' </summary>
        Private columnART_WEBWINKEL_WEBWINKEL As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ART_WEBWINKELS row; there is no key of its own.
        ''' </summary>
        Private columnART_WEBWINKELS_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_WEBWINKEL" and builds its two columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_WEBWINKEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' The only column accessor in this class; used by ART_WEBWINKELRow.
        ''' </summary>
        Public ReadOnly Property ART_WEBWINKELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_WEBWINKELS_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_WEBWINKELRowChanging As ART_WEBWINKELRowChangeEventHandler
        Public Event ART_WEBWINKELRowChanged As ART_WEBWINKELRowChangeEventHandler
        Public Event ART_WEBWINKELRowDeleting As ART_WEBWINKELRowChangeEventHandler
        Public Event ART_WEBWINKELRowDeleted As ART_WEBWINKELRowChangeEventHandler
        ''' <summary>
        ''' With no constraint, duplicate rows under one collection are accepted.
        ''' </summary>
        Public Overloads Sub AddART_WEBWINKELRow(ByVal row As ART_WEBWINKELRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_WEBWINKELDataTable = CType(MyBase.Clone,ART_WEBWINKELDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_WEBWINKELDataTable()
        End Function
        ''' <summary>
        ''' A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_WEBWINKEL_WEBWINKEL = MyBase.Columns("ART_WEBWINKEL_WEBWINKEL")
            Me.columnART_WEBWINKELS_Id = MyBase.Columns("ART_WEBWINKELS_Id")
        End Sub
        ''' <summary>
        ''' Neither column is constrained or auto-numbered.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_WEBWINKEL_WEBWINKEL = New Global.System.Data.DataColumn("ART_WEBWINKEL_WEBWINKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_WEBWINKEL_WEBWINKEL)
            Me.columnART_WEBWINKELS_Id = New Global.System.Data.DataColumn("ART_WEBWINKELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_WEBWINKELS_Id)
        End Sub
        ''' <summary>
        ''' Both values of the new row start as DBNull.
        ''' </summary>
        Public Function NewART_WEBWINKELRow() As ART_WEBWINKELRow
            Return CType(Me.NewRow,ART_WEBWINKELRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_WEBWINKELRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_WEBWINKELRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_WEBWINKELRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELRowChanged(Me, New ART_WEBWINKELRowChangeEvent(CType(e.Row,ART_WEBWINKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_WEBWINKELRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELRowChanging(Me, New ART_WEBWINKELRowChangeEvent(CType(e.Row,ART_WEBWINKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_WEBWINKELRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELRowDeleted(Me, New ART_WEBWINKELRowChangeEvent(CType(e.Row,ART_WEBWINKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_WEBWINKELRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_WEBWINKELRowDeleting(Me, New ART_WEBWINKELRowChangeEvent(CType(e.Row,ART_WEBWINKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_WEBWINKELRow(ByVal row As ART_WEBWINKELRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_WEBWINKELRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_WEBWINKEL As ART_WEBWINKELDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_WEBWINKEL = CType(Me.Table,ART_WEBWINKELDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter; a row never linked to a collection throws when this is read.
        ''' </summary>
        Public Property ART_WEBWINKELS_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_WEBWINKEL.ART_WEBWINKELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBWINKELS_Id' in table 'ART_WEBWINKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_WEBWINKEL.ART_WEBWINKELS_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VRIJERUBRIEKENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VRIJERUBRIEKENRow)

        ''' <summary>
        ''' Own key of a name/value collection row, stored by the ART_VRIJERUBRIEK rows.
        ''' </summary>
        Private columnART_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_VRIJERUBRIEKEN" and builds its hidden key and link.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VRIJERUBRIEKEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; settings equal to the source DataSet's stay inherited.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VRIJERUBRIEKEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_VRIJERUBRIEKENRowChanging As ART_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKENRowChanged As ART_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKENRowDeleting As ART_VRIJERUBRIEKENRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKENRowDeleted As ART_VRIJERUBRIEKENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate key is refused with ConstraintException.
        ''' </summary>
        Public Overloads Sub AddART_VRIJERUBRIEKENRow(ByVal row As ART_VRIJERUBRIEKENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VRIJERUBRIEKENDataTable = CType(MyBase.Clone,ART_VRIJERUBRIEKENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VRIJERUBRIEKENDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_VRIJERUBRIEKEN_Id = MyBase.Columns("ART_VRIJERUBRIEKEN_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' Same layout as the other per-article collection tables.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ART_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VRIJERUBRIEKEN_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes the key the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_VRIJERUBRIEKEN_Id}, true))
            ' Numbers from 0 in steps of 1.
            Me.columnART_VRIJERUBRIEKEN_Id.AutoIncrement = true
            Me.columnART_VRIJERUBRIEKEN_Id.AllowDBNull = false
            Me.columnART_VRIJERUBRIEKEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; ARTIKEL_Id stays DBNull until set.
        ''' </summary>
        Public Function NewART_VRIJERUBRIEKENRow() As ART_VRIJERUBRIEKENRow
            Return CType(Me.NewRow,ART_VRIJERUBRIEKENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VRIJERUBRIEKENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VRIJERUBRIEKENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VRIJERUBRIEKENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKENRowChanged(Me, New ART_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VRIJERUBRIEKENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKENRowChanging(Me, New ART_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original values of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VRIJERUBRIEKENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKENRowDeleted(Me, New ART_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VRIJERUBRIEKENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKENRowDeleting(Me, New ART_VRIJERUBRIEKENRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_VRIJERUBRIEKENRow(ByVal row As ART_VRIJERUBRIEKENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VRIJERUBRIEKEN As ART_VRIJERUBRIEKENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VRIJERUBRIEKEN = CType(Me.Table,ART_VRIJERUBRIEKENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the key.
        ''' </summary>
        Public Property ART_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_VRIJERUBRIEKEN.ART_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_VRIJERUBRIEKEN.ART_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the article link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VRIJERUBRIEKEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VRIJERUBRIEKEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VRIJERUBRIEKDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VRIJERUBRIEKRow)

        ''' <summary>
        ''' The pair's name, required and at most 40 characters long.
        ''' </summary>
        Private columnART_VRIJERUBRIEK_NAAM As Global.System.Data.DataColumn
        ''' <summary>
        ''' The pair's value; it has no length limit and may be DBNull.
        ''' </summary>
        Private columnART_VRIJERUBRIEK_WAARDE As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ART_VRIJERUBRIEKEN row; there is no key of its own.
        ''' </summary>
        Private columnART_VRIJERUBRIEKEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_VRIJERUBRIEK" and builds its three columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VRIJERUBRIEK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' Name column accessor, used by the row's non-guarded NAAM property.
        ''' </summary>
        Public ReadOnly Property ART_VRIJERUBRIEK_NAAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VRIJERUBRIEK_NAAM
            End Get
        End Property
        ''' <summary>
        ''' Value column accessor, used by the guarded WAARDE property.
        ''' </summary>
        Public ReadOnly Property ART_VRIJERUBRIEK_WAARDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VRIJERUBRIEK_WAARDE
            End Get
        End Property
        ''' <summary>
        ''' Link column accessor.
        ''' </summary>
        Public ReadOnly Property ART_VRIJERUBRIEKEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VRIJERUBRIEKEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_VRIJERUBRIEKRowChanging As ART_VRIJERUBRIEKRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKRowChanged As ART_VRIJERUBRIEKRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKRowDeleting As ART_VRIJERUBRIEKRowChangeEventHandler
        Public Event ART_VRIJERUBRIEKRowDeleted As ART_VRIJERUBRIEKRowChangeEventHandler
        ''' <summary>
        ''' A row whose NAAM is still DBNull is refused with NoNullAllowedException; two rows with
        ''' the same name are accepted, since nothing makes NAAM unique.
        ''' </summary>
        Public Overloads Sub AddART_VRIJERUBRIEKRow(ByVal row As ART_VRIJERUBRIEKRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds all three fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VRIJERUBRIEKDataTable = CType(MyBase.Clone,ART_VRIJERUBRIEKDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VRIJERUBRIEKDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_VRIJERUBRIEK_NAAM = MyBase.Columns("ART_VRIJERUBRIEK_NAAM")
            Me.columnART_VRIJERUBRIEK_WAARDE = MyBase.Columns("ART_VRIJERUBRIEK_WAARDE")
            Me.columnART_VRIJERUBRIEKEN_Id = MyBase.Columns("ART_VRIJERUBRIEKEN_Id")
        End Sub
        ''' <summary>
        ''' Two element columns for name and value, then the hidden link.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_VRIJERUBRIEK_NAAM = New Global.System.Data.DataColumn("ART_VRIJERUBRIEK_NAAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VRIJERUBRIEK_NAAM)
            Me.columnART_VRIJERUBRIEK_WAARDE = New Global.System.Data.DataColumn("ART_VRIJERUBRIEK_WAARDE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VRIJERUBRIEK_WAARDE)
            Me.columnART_VRIJERUBRIEKEN_Id = New Global.System.Data.DataColumn("ART_VRIJERUBRIEKEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VRIJERUBRIEKEN_Id)
            ' NAAM must be filled before the row is added; the other two columns may be DBNull.
            Me.columnART_VRIJERUBRIEK_NAAM.AllowDBNull = false
            ' A name of 40 characters fits; one of 41 characters throws ArgumentException when
            ' assigned.
            Me.columnART_VRIJERUBRIEK_NAAM.MaxLength = 40
        End Sub
        ''' <summary>
        ''' All three columns of the new row start as DBNull, so NAAM must be set before the row is
        ''' added.
        ''' </summary>
        Public Function NewART_VRIJERUBRIEKRow() As ART_VRIJERUBRIEKRow
            Return CType(Me.NewRow,ART_VRIJERUBRIEKRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VRIJERUBRIEKRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VRIJERUBRIEKRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VRIJERUBRIEKRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKRowChanged(Me, New ART_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VRIJERUBRIEKRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKRowChanging(Me, New ART_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VRIJERUBRIEKRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKRowDeleted(Me, New ART_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VRIJERUBRIEKRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VRIJERUBRIEKRowDeleting(Me, New ART_VRIJERUBRIEKRowChangeEvent(CType(e.Row,ART_VRIJERUBRIEKRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_VRIJERUBRIEKRow(ByVal row As ART_VRIJERUBRIEKRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VRIJERUBRIEK As ART_VRIJERUBRIEKDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VRIJERUBRIEK = CType(Me.Table,ART_VRIJERUBRIEKDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast without a DBNull guard, relying on the column disallowing DBNull; on a new
        ''' row read before NAAM is set, the cast itself throws InvalidCastException.
        ''' </summary>
        Public Property ART_VRIJERUBRIEK_NAAM() As String
            Get
                Return CType(Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEK_NAAMColumn),String)
            End Get
            Set
                Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter, because the value may legitimately be DBNull.
        ''' </summary>
        Public Property ART_VRIJERUBRIEK_WAARDE() As String
            Get
                Try
                    Return CType(Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VRIJERUBRIEK_WAARDE' in table 'ART_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the link to the collection row.
        ''' </summary>
        Public Property ART_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VRIJERUBRIEKEN_Id' in table 'ART_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VRIJERUBRIEK.ART_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VOLGARTIKELENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VOLGARTIKELENRow)

        ''' <summary>
        ''' Own key of a collection row, stored by the ART_VOLGARTIKEL rows.
        ''' </summary>
        Private columnART_VOLGARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_VOLGARTIKELEN" and builds its hidden key and link.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VOLGARTIKELEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_VOLGARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOLGARTIKELEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_VOLGARTIKELENRowChanging As ART_VOLGARTIKELENRowChangeEventHandler
        Public Event ART_VOLGARTIKELENRowChanged As ART_VOLGARTIKELENRowChangeEventHandler
        Public Event ART_VOLGARTIKELENRowDeleting As ART_VOLGARTIKELENRowChangeEventHandler
        Public Event ART_VOLGARTIKELENRowDeleted As ART_VOLGARTIKELENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate key is refused by Constraint1.
        ''' </summary>
        Public Overloads Sub AddART_VOLGARTIKELENRow(ByVal row As ART_VOLGARTIKELENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VOLGARTIKELENDataTable = CType(MyBase.Clone,ART_VOLGARTIKELENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VOLGARTIKELENDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_VOLGARTIKELEN_Id = MyBase.Columns("ART_VOLGARTIKELEN_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' Key plus link, both hidden from the XML.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_VOLGARTIKELEN_Id = New Global.System.Data.DataColumn("ART_VOLGARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VOLGARTIKELEN_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes the key the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_VOLGARTIKELEN_Id}, true))
            ' Numbers from 0 in steps of 1.
            Me.columnART_VOLGARTIKELEN_Id.AutoIncrement = true
            Me.columnART_VOLGARTIKELEN_Id.AllowDBNull = false
            Me.columnART_VOLGARTIKELEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; ARTIKEL_Id is DBNull until set.
        ''' </summary>
        Public Function NewART_VOLGARTIKELENRow() As ART_VOLGARTIKELENRow
            Return CType(Me.NewRow,ART_VOLGARTIKELENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VOLGARTIKELENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VOLGARTIKELENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VOLGARTIKELENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELENRowChanged(Me, New ART_VOLGARTIKELENRowChangeEvent(CType(e.Row,ART_VOLGARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VOLGARTIKELENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELENRowChanging(Me, New ART_VOLGARTIKELENRowChangeEvent(CType(e.Row,ART_VOLGARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original values of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VOLGARTIKELENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELENRowDeleted(Me, New ART_VOLGARTIKELENRowChangeEvent(CType(e.Row,ART_VOLGARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VOLGARTIKELENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELENRowDeleting(Me, New ART_VOLGARTIKELENRowChangeEvent(CType(e.Row,ART_VOLGARTIKELENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_VOLGARTIKELENRow(ByVal row As ART_VOLGARTIKELENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_VOLGARTIKELENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VOLGARTIKELEN As ART_VOLGARTIKELENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VOLGARTIKELEN = CType(Me.Table,ART_VOLGARTIKELENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the key.
        ''' </summary>
        Public Property ART_VOLGARTIKELEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_VOLGARTIKELEN.ART_VOLGARTIKELEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_VOLGARTIKELEN.ART_VOLGARTIKELEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the article link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VOLGARTIKELEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_VOLGARTIKELEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VOLGARTIKELEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_VOLGARTIKELDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_VOLGARTIKELRow)

        ''' <summary>
        ''' One string per row, written as an XML element and without a length limit.
        ''' </summary>
        Private columnART_VOLGARTIKEL_VOLGARTIKEL As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ART_VOLGARTIKELEN row.
        ''' </summary>
        Private columnART_VOLGARTIKELEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_VOLGARTIKEL" and builds its two columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_VOLGARTIKEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; settings equal to the source DataSet's stay inherited.
        ''' </summary>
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
        ''' <summary>
        ''' The only column accessor in this class.
        ''' </summary>
        Public ReadOnly Property ART_VOLGARTIKELEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_VOLGARTIKELEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_VOLGARTIKELRowChanging As ART_VOLGARTIKELRowChangeEventHandler
        Public Event ART_VOLGARTIKELRowChanged As ART_VOLGARTIKELRowChangeEventHandler
        Public Event ART_VOLGARTIKELRowDeleting As ART_VOLGARTIKELRowChangeEventHandler
        Public Event ART_VOLGARTIKELRowDeleted As ART_VOLGARTIKELRowChangeEventHandler
        ''' <summary>
        ''' Without constraints, the same string may be added twice under one collection.
        ''' </summary>
        Public Overloads Sub AddART_VOLGARTIKELRow(ByVal row As ART_VOLGARTIKELRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_VOLGARTIKELDataTable = CType(MyBase.Clone,ART_VOLGARTIKELDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_VOLGARTIKELDataTable()
        End Function
        ''' <summary>
        ''' A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_VOLGARTIKEL_VOLGARTIKEL = MyBase.Columns("ART_VOLGARTIKEL_VOLGARTIKEL")
            Me.columnART_VOLGARTIKELEN_Id = MyBase.Columns("ART_VOLGARTIKELEN_Id")
        End Sub
        ''' <summary>
        ''' Neither column is constrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_VOLGARTIKEL_VOLGARTIKEL = New Global.System.Data.DataColumn("ART_VOLGARTIKEL_VOLGARTIKEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_VOLGARTIKEL_VOLGARTIKEL)
            Me.columnART_VOLGARTIKELEN_Id = New Global.System.Data.DataColumn("ART_VOLGARTIKELEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_VOLGARTIKELEN_Id)
        End Sub
        ''' <summary>
        ''' Both values of the new row start as DBNull.
        ''' </summary>
        Public Function NewART_VOLGARTIKELRow() As ART_VOLGARTIKELRow
            Return CType(Me.NewRow,ART_VOLGARTIKELRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_VOLGARTIKELRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_VOLGARTIKELRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_VOLGARTIKELRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELRowChanged(Me, New ART_VOLGARTIKELRowChangeEvent(CType(e.Row,ART_VOLGARTIKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_VOLGARTIKELRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELRowChanging(Me, New ART_VOLGARTIKELRowChangeEvent(CType(e.Row,ART_VOLGARTIKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_VOLGARTIKELRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELRowDeleted(Me, New ART_VOLGARTIKELRowChangeEvent(CType(e.Row,ART_VOLGARTIKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_VOLGARTIKELRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_VOLGARTIKELRowDeleting(Me, New ART_VOLGARTIKELRowChangeEvent(CType(e.Row,ART_VOLGARTIKELRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_VOLGARTIKELRow(ByVal row As ART_VOLGARTIKELRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_VOLGARTIKELRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_VOLGARTIKEL As ART_VOLGARTIKELDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_VOLGARTIKEL = CType(Me.Table,ART_VOLGARTIKELDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter on the link.
        ''' </summary>
        Public Property ART_VOLGARTIKELEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_VOLGARTIKEL.ART_VOLGARTIKELEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOLGARTIKELEN_Id' in table 'ART_VOLGARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_VOLGARTIKEL.ART_VOLGARTIKELEN_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_MAGAZIJNENDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_MAGAZIJNENRow)

        ''' <summary>
        ''' Own key of a collection row, stored by the ART_MAGAZIJN rows.
        ''' </summary>
        Private columnART_MAGAZIJNEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' The owning article's ARTIKEL_Id.
        ''' </summary>
        Private columnARTIKEL_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_MAGAZIJNEN" and builds its hidden key and link.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_MAGAZIJNEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; the source must belong to a DataSet.
        ''' </summary>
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
        ''' <summary>
        ''' Key column accessor.
        ''' </summary>
        Public ReadOnly Property ART_MAGAZIJNEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MAGAZIJNEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Parent-link column accessor.
        ''' </summary>
        Public ReadOnly Property ARTIKEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARTIKEL_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_MAGAZIJNENRowChanging As ART_MAGAZIJNENRowChangeEventHandler
        Public Event ART_MAGAZIJNENRowChanged As ART_MAGAZIJNENRowChangeEventHandler
        Public Event ART_MAGAZIJNENRowDeleting As ART_MAGAZIJNENRowChangeEventHandler
        Public Event ART_MAGAZIJNENRowDeleted As ART_MAGAZIJNENRowChangeEventHandler
        ''' <summary>
        ''' A duplicate key is refused with ConstraintException.
        ''' </summary>
        Public Overloads Sub AddART_MAGAZIJNENRow(ByVal row As ART_MAGAZIJNENRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields in the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_MAGAZIJNENDataTable = CType(MyBase.Clone,ART_MAGAZIJNENDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_MAGAZIJNENDataTable()
        End Function
        ''' <summary>
        ''' The names must match InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_MAGAZIJNEN_Id = MyBase.Columns("ART_MAGAZIJNEN_Id")
            Me.columnARTIKEL_Id = MyBase.Columns("ARTIKEL_Id")
        End Sub
        ''' <summary>
        ''' Same layout as the other per-article collection tables.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_MAGAZIJNEN_Id = New Global.System.Data.DataColumn("ART_MAGAZIJNEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_MAGAZIJNEN_Id)
            Me.columnARTIKEL_Id = New Global.System.Data.DataColumn("ARTIKEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnARTIKEL_Id)
            ' Makes the key the primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnART_MAGAZIJNEN_Id}, true))
            ' Numbers from 0 in steps of 1.
            Me.columnART_MAGAZIJNEN_Id.AutoIncrement = true
            Me.columnART_MAGAZIJNEN_Id.AllowDBNull = false
            Me.columnART_MAGAZIJNEN_Id.Unique = true
        End Sub
        ''' <summary>
        ''' The new row holds its key; ARTIKEL_Id is DBNull until set.
        ''' </summary>
        Public Function NewART_MAGAZIJNENRow() As ART_MAGAZIJNENRow
            Return CType(Me.NewRow,ART_MAGAZIJNENRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_MAGAZIJNENRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_MAGAZIJNENRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_MAGAZIJNENRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNENRowChanged(Me, New ART_MAGAZIJNENRowChangeEvent(CType(e.Row,ART_MAGAZIJNENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; a handler that throws blocks the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_MAGAZIJNENRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNENRowChanging(Me, New ART_MAGAZIJNENRowChangeEvent(CType(e.Row,ART_MAGAZIJNENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Only the Original values of the deleted row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_MAGAZIJNENRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNENRowDeleted(Me, New ART_MAGAZIJNENRowChangeEvent(CType(e.Row,ART_MAGAZIJNENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_MAGAZIJNENRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNENRowDeleting(Me, New ART_MAGAZIJNENRowChangeEvent(CType(e.Row,ART_MAGAZIJNENRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_MAGAZIJNENRow(ByVal row As ART_MAGAZIJNENRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_MAGAZIJNENRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_MAGAZIJNEN As ART_MAGAZIJNENDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_MAGAZIJNEN = CType(Me.Table,ART_MAGAZIJNENDataTable)
        End Sub
        ''' <summary>
        ''' Plain cast on the key.
        ''' </summary>
        Public Property ART_MAGAZIJNEN_Id() As Integer
            Get
                Return CType(Me(Me.tableART_MAGAZIJNEN.ART_MAGAZIJNEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableART_MAGAZIJNEN.ART_MAGAZIJNEN_IdColumn) = value
            End Set
        End Property
        ''' <summary>
        ''' Guarded getter on the article link.
        ''' </summary>
        Public Property ARTIKEL_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_MAGAZIJNEN.ARTIKEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARTIKEL_Id' in table 'ART_MAGAZIJNEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_MAGAZIJNEN.ARTIKEL_IdColumn) = value
            End Set
        End Property
    End Class

    Partial Public Class ART_MAGAZIJNDataTable
        Inherits Global.System.Data.TypedTableBase(Of ART_MAGAZIJNRow)

        ''' <summary>
        ''' One string per row, written as an XML element and without a length limit.
        ''' </summary>
        Private columnART_MAGAZIJN_MAGAZIJN As Global.System.Data.DataColumn
        ''' <summary>
        ''' Link to the owning ART_MAGAZIJNEN row.
        ''' </summary>
        Private columnART_MAGAZIJNEN_Id As Global.System.Data.DataColumn
        ''' <summary>
        ''' Names the table "ART_MAGAZIJN" and builds its two columns.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ART_MAGAZIJN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        ''' <summary>
        ''' Creates no columns; settings equal to the source DataSet's stay inherited.
        ''' </summary>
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
        ''' <summary>
        ''' The only column accessor in this class.
        ''' </summary>
        Public ReadOnly Property ART_MAGAZIJNEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnART_MAGAZIJNEN_Id
            End Get
        End Property
        ''' <summary>
        ''' Typed events raised after the base events.
        ''' </summary>
        Public Event ART_MAGAZIJNRowChanging As ART_MAGAZIJNRowChangeEventHandler
        Public Event ART_MAGAZIJNRowChanged As ART_MAGAZIJNRowChangeEventHandler
        Public Event ART_MAGAZIJNRowDeleting As ART_MAGAZIJNRowChangeEventHandler
        Public Event ART_MAGAZIJNRowDeleted As ART_MAGAZIJNRowChangeEventHandler
        ''' <summary>
        ''' Without constraints, repeated strings are accepted.
        ''' </summary>
        Public Overloads Sub AddART_MAGAZIJNRow(ByVal row As ART_MAGAZIJNRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Rebinds both fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ART_MAGAZIJNDataTable = CType(MyBase.Clone,ART_MAGAZIJNDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ART_MAGAZIJNDataTable()
        End Function
        ''' <summary>
        ''' A missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnART_MAGAZIJN_MAGAZIJN = MyBase.Columns("ART_MAGAZIJN_MAGAZIJN")
            Me.columnART_MAGAZIJNEN_Id = MyBase.Columns("ART_MAGAZIJNEN_Id")
        End Sub
        ''' <summary>
        ''' Neither column is constrained.
        ''' </summary>
        Private Sub InitClass()
            Me.columnART_MAGAZIJN_MAGAZIJN = New Global.System.Data.DataColumn("ART_MAGAZIJN_MAGAZIJN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnART_MAGAZIJN_MAGAZIJN)
            Me.columnART_MAGAZIJNEN_Id = New Global.System.Data.DataColumn("ART_MAGAZIJNEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnART_MAGAZIJNEN_Id)
        End Sub
        ''' <summary>
        ''' Both values of the new row start as DBNull.
        ''' </summary>
        Public Function NewART_MAGAZIJNRow() As ART_MAGAZIJNRow
            Return CType(Me.NewRow,ART_MAGAZIJNRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ART_MAGAZIJNRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ART_MAGAZIJNRow)
        End Function
        ''' <summary>
        ''' Typed RowChanged after the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ART_MAGAZIJNRowChangedEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNRowChanged(Me, New ART_MAGAZIJNRowChangeEvent(CType(e.Row,ART_MAGAZIJNRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Typed RowChanging; throwing aborts the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ART_MAGAZIJNRowChangingEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNRowChanging(Me, New ART_MAGAZIJNRowChangeEvent(CType(e.Row,ART_MAGAZIJNRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' The deleted row's current values cannot be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ART_MAGAZIJNRowDeletedEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNRowDeleted(Me, New ART_MAGAZIJNRowChangeEvent(CType(e.Row,ART_MAGAZIJNRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Current values are still readable before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ART_MAGAZIJNRowDeletingEvent) Is Nothing) Then
                RaiseEvent ART_MAGAZIJNRowDeleting(Me, New ART_MAGAZIJNRowChangeEvent(CType(e.Row,ART_MAGAZIJNRow), e.Action))
            End If
        End Sub
        ''' <summary>
        ''' Removes the row outright.
        ''' </summary>
        Public Sub RemoveART_MAGAZIJNRow(ByVal row As ART_MAGAZIJNRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ART_MAGAZIJNRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table.
        ''' </summary>
        Private tableART_MAGAZIJN As ART_MAGAZIJNDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableART_MAGAZIJN = CType(Me.Table,ART_MAGAZIJNDataTable)
        End Sub
        ''' <summary>
        ''' Guarded getter on the link.
        ''' </summary>
        Public Property ART_MAGAZIJNEN_Id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableART_MAGAZIJN.ART_MAGAZIJNEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MAGAZIJNEN_Id' in table 'ART_MAGAZIJN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableART_MAGAZIJN.ART_MAGAZIJNEN_IdColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event data for the KING_ARTIKELEN table's typed events; the row and the action are fixed at
    ''' construction, so every handler of one raise sees the same pair.
    ''' </summary>
    Public Class KING_ARTIKELENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As KING_ARTIKELENRow
        Private eventAction As Global.System.Data.DataRowAction
        ''' <summary>
        ''' Built by the table's On* overrides from the base event's row and action.
        ''' </summary>
        Public Sub New(ByVal row As KING_ARTIKELENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' Returns the table's own row object, not a copy, so edits made through it change the
        ''' table and raise further events.
        ''' </summary>
        Public ReadOnly Property Row() As KING_ARTIKELENRow
            Get
                Return Me.eventRow
            End Get
        End Property
        ''' <summary>
        ''' Tells handlers what happened, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for the ARTIKELEN table, typed to ARTIKELENRow.
    ''' </summary>
    Public Class ARTIKELENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ARTIKELENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ARTIKELENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' The same row object the table holds.
        ''' </summary>
        Public ReadOnly Property Row() As ARTIKELENRow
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

    ''' <summary>
    ''' Event data for the ARTIKEL table, typed to ARTIKELRow.
    ''' </summary>
    Public Class ARTIKELRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ARTIKELRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ARTIKELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        ''' <summary>
        ''' The same row object the table holds; for a deleted row, only its Original version can be
        ''' read.
        ''' </summary>
        Public ReadOnly Property Row() As ARTIKELRow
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

    ''' <summary>
    ''' Event data for ART_TAALOMSCHRIJVINGEN, typed to its row class.
    ''' </summary>
    Public Class ART_TAALOMSCHRIJVINGENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_TAALOMSCHRIJVINGENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_TAALOMSCHRIJVINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_TAALOMSCHRIJVINGENRow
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

    ''' <summary>
    ''' Event data for ART_TAALOMSCHRIJVING.
    ''' </summary>
    Public Class ART_TAALOMSCHRIJVINGRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_TAALOMSCHRIJVINGRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_TAALOMSCHRIJVINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_TAALOMSCHRIJVINGRow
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

    ''' <summary>
    ''' Event data for ART_EANCODES.
    ''' </summary>
    Public Class ART_EANCODESRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_EANCODESRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_EANCODESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_EANCODESRow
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

    ''' <summary>
    ''' Event data for ART_EANCODE.
    ''' </summary>
    Public Class ART_EANCODERowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_EANCODERow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_EANCODERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_EANCODERow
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

    ''' <summary>
    ''' Event data for ART_VERKOOPEENHEDEN.
    ''' </summary>
    Public Class ART_VERKOOPEENHEDENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VERKOOPEENHEDENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VERKOOPEENHEDENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VERKOOPEENHEDENRow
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

    ''' <summary>
    ''' Event data typed to ART_VERKOOPEENHEIDRow.
    ''' </summary>
    Public Class ART_VERKOOPEENHEIDRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VERKOOPEENHEIDRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VERKOOPEENHEIDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VERKOOPEENHEIDRow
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

    ''' <summary>
    ''' Event data for ART_INKOOPGEGEVENS.
    ''' </summary>
    Public Class ART_INKOOPGEGEVENSRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_INKOOPGEGEVENSRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_INKOOPGEGEVENSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_INKOOPGEGEVENSRow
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

    ''' <summary>
    ''' Event data for ART_INKOOPGEGEVEN.
    ''' </summary>
    Public Class ART_INKOOPGEGEVENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_INKOOPGEGEVENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_INKOOPGEGEVENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_INKOOPGEGEVENRow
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

    ''' <summary>
    ''' Event data for ART_INKOOPEENHEDEN.
    ''' </summary>
    Public Class ART_INKOOPEENHEDENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_INKOOPEENHEDENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_INKOOPEENHEDENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_INKOOPEENHEDENRow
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

    ''' <summary>
    ''' Event data typed to ART_INKOOPEENHEIDRow, used by that table's Changing and Changed events.
    ''' </summary>
    Public Class ART_INKOOPEENHEIDRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_INKOOPEENHEIDRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_INKOOPEENHEIDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_INKOOPEENHEIDRow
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

    ''' <summary>
    ''' Event data for ART_WEBWINKELS.
    ''' </summary>
    Public Class ART_WEBWINKELSRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_WEBWINKELSRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_WEBWINKELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_WEBWINKELSRow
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

    ''' <summary>
    ''' Event data for ART_WEBWINKEL.
    ''' </summary>
    Public Class ART_WEBWINKELRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_WEBWINKELRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_WEBWINKELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_WEBWINKELRow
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

    ''' <summary>
    ''' Event data for ART_VRIJERUBRIEKEN.
    ''' </summary>
    Public Class ART_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VRIJERUBRIEKENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VRIJERUBRIEKENRow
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

    ''' <summary>
    ''' Event data for ART_VRIJERUBRIEK.
    ''' </summary>
    Public Class ART_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VRIJERUBRIEKRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VRIJERUBRIEKRow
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

    ''' <summary>
    ''' Event data for ART_VOLGARTIKELEN.
    ''' </summary>
    Public Class ART_VOLGARTIKELENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VOLGARTIKELENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VOLGARTIKELENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VOLGARTIKELENRow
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

    ''' <summary>
    ''' Event data for ART_VOLGARTIKEL.
    ''' </summary>
    Public Class ART_VOLGARTIKELRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_VOLGARTIKELRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_VOLGARTIKELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_VOLGARTIKELRow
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

    ''' <summary>
    ''' Event data for ART_MAGAZIJNEN.
    ''' </summary>
    Public Class ART_MAGAZIJNENRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_MAGAZIJNENRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_MAGAZIJNENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_MAGAZIJNENRow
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

    ''' <summary>
    ''' Event data for ART_MAGAZIJN; like the others, it only stores the row reference and the
    ''' DataRowAction given to its constructor.
    ''' </summary>
    Public Class ART_MAGAZIJNRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ART_MAGAZIJNRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As ART_MAGAZIJNRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As ART_MAGAZIJNRow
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
