' Part of a typed ADO.NET DataSet, KING_TARIEVEN: one table class with ten TAR_PROJECT columns and
' a hidden TARIEF_Id, plus row classes that give typed access to TARIEVEN and TARIEF rows. The
' table builds its columns in InitClass and, through NewRowFromBuilder, makes each new row an
' instance of its own row class. It also re-raises the base row events with that typed row. A
' TARIEVEN row finds its TARIEF children through the relation named TARIEVEN_TARIEF. Most TARIEF
' accessors turn a cast failure on a DBNull column into a StrongTypingException, and a shared
' function supplies the table's XML schema type.
Option Strict Off
Option Explicit On

Partial Public Class KING_TARIEVEN
    Inherits Global.System.Data.DataSet

    Partial Public Class TAR_PROJECT_GEGEVENSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAR_PROJECT_GEGEVENSRow)

        ''' <summary>
        ''' Each column field holds the DataColumn object that InitClass creates and adds to the
        ''' table. Keeping the reference lets code in this class reach the column directly instead
        ''' of looking it up by name.
        ''' </summary>
        Private columnTAR_PROJECT_TARIEFSOORT As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_EENHEID As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_HEEFT_FACTUUREENHEID As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_FACTUUREENHEID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Typed as Double, while the two monetary-looking columns below are Decimal, so values
        ''' moved between them go through a numeric conversion.
        ''' </summary>
        Private columnTAR_PROJECT_FACTUUREENHEIDFACTOR As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_BEREKENVERKOOPPRIJSOBV As Global.System.Data.DataColumn

        ''' <summary>
        ''' Decimal, so amounts stored here keep exact decimal digits rather than binary
        ''' floating-point approximations.
        ''' </summary>
        Private columnTAR_PROJECT_VERKOOPPRIJSEXCLBTW As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_DOORBELASTPERCENTAGE As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING As Global.System.Data.DataColumn

        Private columnTAR_PROJECT_GEBLOKKEERDVOORINVOER As Global.System.Data.DataColumn

        ''' <summary>
        ''' The only Integer column and the only one mapped as Hidden. Its value is therefore not
        ''' written as an element or attribute when the table is serialized to XML.
        ''' </summary>
        Private columnTARIEF_Id As Global.System.Data.DataColumn

        ''' <summary>
        ''' The four typed events mirror the base DataTable row events. The Changing and Deleting
        ''' events fire before the row is altered, and the Changed and Deleted events fire after.
        ''' </summary>
        Public Event TAR_PROJECT_GEGEVENSRowChanging As TAR_PROJECT_GEGEVENSRowChangeEventHandler

        Public Event TAR_PROJECT_GEGEVENSRowChanged As TAR_PROJECT_GEGEVENSRowChangeEventHandler

        Public Event TAR_PROJECT_GEGEVENSRowDeleting As TAR_PROJECT_GEGEVENSRowChangeEventHandler

        Public Event TAR_PROJECT_GEGEVENSRowDeleted As TAR_PROJECT_GEGEVENSRowChangeEventHandler

        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's ordinal, from
        ''' TAR_PROJECT_TARIEFSOORT at 0 to TARIEF_Id at 10. Reordering the calls changes any access
        ''' by index or by position.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Private Sub InitClass()
            ' The third argument, Nothing, means the column is stored rather than computed from an
            ' expression. MappingType.Element serializes it as a child element of the row in XML.
            Me.columnTAR_PROJECT_TARIEFSOORT = New Global.System.Data.DataColumn("TAR_PROJECT_TARIEFSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_TARIEFSOORT)
            Me.columnTAR_PROJECT_EENHEID = New Global.System.Data.DataColumn("TAR_PROJECT_EENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_EENHEID)
            Me.columnTAR_PROJECT_HEEFT_FACTUUREENHEID = New Global.System.Data.DataColumn("TAR_PROJECT_HEEFT_FACTUUREENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_HEEFT_FACTUUREENHEID)
            Me.columnTAR_PROJECT_FACTUUREENHEID = New Global.System.Data.DataColumn("TAR_PROJECT_FACTUUREENHEID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_FACTUUREENHEID)
            Me.columnTAR_PROJECT_FACTUUREENHEIDFACTOR = New Global.System.Data.DataColumn("TAR_PROJECT_FACTUUREENHEIDFACTOR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_FACTUUREENHEIDFACTOR)
            Me.columnTAR_PROJECT_BEREKENVERKOOPPRIJSOBV = New Global.System.Data.DataColumn("TAR_PROJECT_BEREKENVERKOOPPRIJSOBV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_BEREKENVERKOOPPRIJSOBV)
            Me.columnTAR_PROJECT_VERKOOPPRIJSEXCLBTW = New Global.System.Data.DataColumn("TAR_PROJECT_VERKOOPPRIJSEXCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_VERKOOPPRIJSEXCLBTW)
            Me.columnTAR_PROJECT_DOORBELASTPERCENTAGE = New Global.System.Data.DataColumn("TAR_PROJECT_DOORBELASTPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_DOORBELASTPERCENTAGE)
            Me.columnTAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING = New Global.System.Data.DataColumn("TAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_STANDAARD_GEBRUIKSTOESTEMMING)
            Me.columnTAR_PROJECT_GEBLOKKEERDVOORINVOER = New Global.System.Data.DataColumn("TAR_PROJECT_GEBLOKKEERDVOORINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_PROJECT_GEBLOKKEERDVOORINVOER)
            ' MappingType.Hidden keeps this column out of the XML elements and attributes written
            ' for the row, unlike the ten Element columns above.
            Me.columnTARIEF_Id = New Global.System.Data.DataColumn("TARIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEF_Id)
            ' Only these two string columns get a length limit. Storing a longer string in either
            ' one makes the DataTable throw, while the other string columns keep the default of no
            ' limit.
            Me.columnTAR_PROJECT_EENHEID.MaxLength = 20
            Me.columnTAR_PROJECT_FACTUUREENHEID.MaxLength = 20
        End Sub

        ''' <summary>
        ''' NewRow calls NewRowFromBuilder below, so the CType to the typed row cannot fail. The
        ''' returned row is detached and only joins Rows once it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Function NewTAR_PROJECT_GEGEVENSRow() As TAR_PROJECT_GEGEVENSRow
            Return CType(Me.NewRow, TAR_PROJECT_GEGEVENSRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this for every row it builds. That is what guarantees each row
        ''' in this table is a TAR_PROJECT_GEGEVENSRow, which the event overrides rely on when they
        ''' cast e.Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAR_PROJECT_GEGEVENSRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable base, which uses it where it needs the row
        ''' type, for example to create row arrays of that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAR_PROJECT_GEGEVENSRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers are notified before the
        ''' typed event. Testing the event's backing delegate skips building the typed event
        ''' arguments when nobody has subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAR_PROJECT_GEGEVENSRowChangedEvent) Is Nothing) Then
                RaiseEvent TAR_PROJECT_GEGEVENSRowChanged(Me, New TAR_PROJECT_GEGEVENSRowChangeEvent(CType(e.Row, TAR_PROJECT_GEGEVENSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern as OnRowChanged, but this runs before the change is applied. A handler
        ''' therefore sees the proposed values together with e.Action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAR_PROJECT_GEGEVENSRowChangingEvent) Is Nothing) Then
                RaiseEvent TAR_PROJECT_GEGEVENSRowChanging(Me, New TAR_PROJECT_GEGEVENSRowChangeEvent(CType(e.Row, TAR_PROJECT_GEGEVENSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs after a deletion. The row passed on is in the Deleted state, so its current-version
        ''' values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAR_PROJECT_GEGEVENSRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAR_PROJECT_GEGEVENSRowDeleted(Me, New TAR_PROJECT_GEGEVENSRowChangeEvent(CType(e.Row, TAR_PROJECT_GEGEVENSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a deletion, while the row's values can still be read through the typed
        ''' properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAR_PROJECT_GEGEVENSRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAR_PROJECT_GEGEVENSRowDeleting(Me, New TAR_PROJECT_GEGEVENSRowChangeEvent(CType(e.Row, TAR_PROJECT_GEGEVENSRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' No pending delete is left for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Sub RemoveTAR_PROJECT_GEGEVENSRow(ByVal row As TAR_PROJECT_GEGEVENSRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema complex type that describes this table. The type has two lax
        ''' wildcards: any content from the XML Schema namespace, zero or more times, then content
        ''' from the diffgram namespace, exactly once by default. It also carries two fixed
        ''' attributes naming the dataset namespace and this table type. As a side effect, the
        ''' function adds the dataset's own schema to xs unless its byte comparison finds that
        ''' schema already present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance, created only to read its Namespace and its
            ' serializable schema.
            Dim ds As KING_TARIEVEN = New KING_TARIEVEN
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs set to Decimal.MaxValue makes this wildcard optional and
            ' effectively unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 this wildcard
            ' must match exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TAR_PROJECT_GEGEVENSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema whose TargetNamespace decides whether xs already holds a
            ' candidate to compare against.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If no schema in xs has this target namespace, the comparison is skipped and the
            ' schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized into s1 only once, before the loop, and
                    ' then compared against each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets a single stream be reused for every candidate schema
                        ' in the namespace.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The length check is a cheap filter: a candidate whose serialized form
                        ' has a different byte count is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both streams advance one byte per step while the bytes agree. When
                            ' s1's position reaches its length, the candidate is treated as
                            ' already present, and the function returns without adding dsSchema.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both memory streams on either exit: the early
                    ' Return inside the loop, or falling through to the Add below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema with this namespace, or when no candidate passed the
            ' comparison. The dataset schema is then added to the caller's set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TARIEVENRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed parent table, set once in the constructor so the properties can use its
        ''' column accessors without casting Me.Table each time.
        ''' </summary>
        Private tableTARIEVEN As TARIEVENDataTable

        ''' <summary>
        ''' Friend access means rows are created only through the table's row builder. The CType
        ''' assumes the owning table is a TARIEVENDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTARIEVEN = CType(Me.Table, TARIEVENDataTable)
        End Sub

        ''' <summary>
        ''' This getter has no DBNull handling. Reading it while the column is DBNull raises a plain
        ''' InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TARIEVEN_Id() As Integer
            Get
                Return CType(Me(Me.tableTARIEVEN.TARIEVEN_IdColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTARIEVEN.TARIEVEN_IdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The relation is looked up by name on every call. If the table has no child relation
        ''' called TARIEVEN_TARIEF, the result is an empty array, not Nothing. Otherwise the child
        ''' rows linked to this row are returned as TARIEFRow objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Function GetTARIEFRows() As TARIEFRow()
            If (Me.Table.ChildRelations("TARIEVEN_TARIEF") Is Nothing) Then
                ' New TARIEFRow(-1) {} creates a zero-length array, so callers can loop over the
                ' result without a null check.
                Return New TARIEFRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TARIEVEN_TARIEF")), TARIEFRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TARIEFRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, set in the constructor and used by every property below to reach its
        ''' column.
        ''' </summary>
        Private tableTARIEF As TARIEFDataTable

        ''' <summary>
        ''' Called through the TARIEF table's row builder. The cast makes each property's column
        ''' lookup a direct field access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTARIEF = CType(Me.Table, TARIEFDataTable)
        End Sub

        ''' <summary>
        ''' Unlike most accessors in this class, this getter has no Try block. A DBNull value
        ''' surfaces as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_NUMMER() As String
            Get
                Return CType(Me(Me.tableTARIEF.TAR_NUMMERColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_NUMMERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CType of DBNull.Value to String fails with InvalidCastException. The getter rethrows
        ''' that as a StrongTypingException naming the column and table, with the original exception
        ''' as its inner exception. The setter stores the value unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_ZOEKCODE() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_ZOEKCODEColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_ZOEKCODE' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_ZOEKCODEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull-to-StrongTypingException pattern as TAR_ZOEKCODE. A row whose description
        ''' was never set throws on read instead of returning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_OMSCHRIJVING() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_OMSCHRIJVINGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_OMSCHRIJVING' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_OMSCHRIJVINGColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor with the same StrongTypingException wrapping for a DBNull value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_OPBRENGSTGROEP() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_OPBRENGSTGROEPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_OPBRENGSTGROEP' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_OPBRENGSTGROEPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed as Long. A DBNull value fails the CType and is reported as a
        ''' StrongTypingException, not returned as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_BTWCODEVERKOOP() As Long
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_BTWCODEVERKOOPColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_BTWCODEVERKOOP' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableTARIEF.TAR_BTWCODEVERKOOPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor. DBNull is reported as a StrongTypingException rather than read as 0,
        ''' so callers cannot tell "unset" from zero except by catching the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_KORTINGSPERCENTAGE() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_KORTINGSPERCENTAGEColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_KORTINGSPERCENTAGE' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTARIEF.TAR_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Long accessor with the same DBNull wrapping as the other numeric properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_AANTALDECIMALENPRIJZEN() As Long
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_AANTALDECIMALENPRIJZENColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_AANTALDECIMALENPRIJZEN' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableTARIEF.TAR_AANTALDECIMALENPRIJZENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Long accessor, parallel to TAR_AANTALDECIMALENPRIJZEN, with the same exception wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_AANTALDECIMALENAANTALLEN() As Long
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_AANTALDECIMALENAANTALLENColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_AANTALDECIMALENAANTALLEN' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tableTARIEF.TAR_AANTALDECIMALENAANTALLENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor. A DBNull value throws a StrongTypingException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_KOSTPRIJS() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_KOSTPRIJSColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_KOSTPRIJS' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTARIEF.TAR_KOSTPRIJSColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only price accessor here without a Try block. A DBNull value raises
        ''' InvalidCastException directly, while TAR_VERKOOPPRIJSEXCLBTW below raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_VERKOOPPRIJSINCLBTW() As Decimal
            Get
                Return CType(Me(Me.tableTARIEF.TAR_VERKOOPPRIJSINCLBTWColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTARIEF.TAR_VERKOOPPRIJSINCLBTWColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal accessor that wraps the DBNull cast failure in a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_VERKOOPPRIJSEXCLBTW() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_VERKOOPPRIJSEXCLBTWColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_VERKOOPPRIJSEXCLBTW' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableTARIEF.TAR_VERKOOPPRIJSEXCLBTWColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor with StrongTypingException wrapping for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_AANTALLEN_BIJHOUDEN() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_AANTALLEN_BIJHOUDENColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_AANTALLEN_BIJHOUDEN' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_AANTALLEN_BIJHOUDENColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor with the same wrapping. The stored text is returned as-is, with no
        ''' conversion to Boolean.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_GEBLOKKEERDVOORVERKOOP() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_GEBLOKKEERDVOORVERKOOPColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_GEBLOKKEERDVOORVERKOOP' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_GEBLOKKEERDVOORVERKOOPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The error message is split across two literals only to keep the line short. The text at
        ''' run time is one continuous message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER' in table 'TARIEF' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the previous accessor. The trailing empty literal adds nothing to the
        ''' message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_TEKSTWIJZIGENBIJORDERINVOER() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_TEKSTWIJZIGENBIJORDERINVOERColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_TEKSTWIJZIGENBIJORDERINVOER' in table 'TARIEF' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_TEKSTWIJZIGENBIJORDERINVOERColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor with StrongTypingException wrapping for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_WEBTARIEF() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_WEBTARIEFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_WEBTARIEF' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_WEBTARIEFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date accessor. A DBNull value fails the CType to Date and is reported as a
        ''' StrongTypingException rather than returned as Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_WEBTONENVANAF() As Date
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_WEBTONENVANAFColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_WEBTONENVANAF' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableTARIEF.TAR_WEBTONENVANAFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date accessor with the same DBNull wrapping as TAR_WEBTONENVANAF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_WEBTONENTM() As Date
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_WEBTONENTMColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_WEBTONENTM' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableTARIEF.TAR_WEBTONENTMColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last accessor in the class, a String with the same StrongTypingException wrapping for
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Property TAR_IS_PROJECT_TARIEF() As String
            Get
                Try
                    Return CType(Me(Me.tableTARIEF.TAR_IS_PROJECT_TARIEFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAR_IS_PROJECT_TARIEF' in table 'TARIEF' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableTARIEF.TAR_IS_PROJECT_TARIEFColumn) = value
            End Set
        End Property

    End Class

End Class
