' Defines a typed DataSet with two strongly typed tables whose rows, columns and change events are
' exposed with specific types instead of the general DataTable API. Rows come from NewRow, which
' the base table routes through NewRowFromBuilder to produce typed rows. InitClass builds the
' columns for a fresh table, while InitVars only re-binds the column fields to columns that
' already exist after cloning or deserialization. Row notifications from the base table are
' re-raised as typed events only when a handler is attached. GetTypedTableSchema supplies the XML
' schema for a table and adds the dataset schema to the caller's set unless an identical one is
' already there.
Option Strict Off
Option Explicit On

Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_SELECTIEDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_SELECTIERow)
        
        ''' <summary>
        ''' Adds a row built beforehand, normally from NewNAW_SELECTIERow; Rows.Add throws if the
        ''' row already belongs to this or another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_SELECTIERow(ByVal row As NAW_SELECTIERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call. The parent row's second item (index 1) is copied
        ''' into NAW_SELECTIES_Id, so passing "ABC" with a parent whose item 1 is 7 gives ItemArray
        ''' {"ABC", 7}. With no parent, the Nothing entry is skipped by ItemArray and the column
        ''' keeps its default. A code longer than 3 characters, or no code at all, breaks the column
        ''' limits set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNAW_SELECTIERow(ByVal NAW_SELECTIECODE As String, ByVal parentNAW_SELECTIESRowByNAW_SELECTIES_NAW_SELECTIE As NAW_SELECTIESRow) As NAW_SELECTIERow
            Dim rowNAW_SELECTIERow As NAW_SELECTIERow = CType(Me.NewRow,NAW_SELECTIERow)
            Dim columnValuesArray() As Object = New Object() {NAW_SELECTIECODE, Nothing}
            If (Not (parentNAW_SELECTIESRowByNAW_SELECTIES_NAW_SELECTIE) Is Nothing) Then
                columnValuesArray(1) = parentNAW_SELECTIESRowByNAW_SELECTIES_NAW_SELECTIE(1)
            End If
            rowNAW_SELECTIERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNAW_SELECTIERow)
            Return rowNAW_SELECTIERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the copy through CreateInstance; InitVars then points the
            ' typed column fields at the clone's own columns, so its properties do not refer to
            ' the source table.
            Dim cln As NAW_SELECTIEDataTable = CType(MyBase.Clone,NAW_SELECTIEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone produce this typed class rather than a plain
            ' DataTable.
            Return New NAW_SELECTIEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNAW_SELECTIECODE = MyBase.Columns("NAW_SELECTIECODE")
            Me.columnNAW_SELECTIES_Id = MyBase.Columns("NAW_SELECTIES_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The code is mapped as an XML element, while the key column is Hidden, so XML output
            ' does not write it as an ordinary element.
            Me.columnNAW_SELECTIECODE = New Global.System.Data.DataColumn("NAW_SELECTIECODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAW_SELECTIECODE)
            Me.columnNAW_SELECTIES_Id = New Global.System.Data.DataColumn("NAW_SELECTIES_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnNAW_SELECTIES_Id)
            Me.columnNAW_SELECTIECODE.AllowDBNull = false
            Me.columnNAW_SELECTIECODE.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNAW_SELECTIERow() As NAW_SELECTIERow
            ' NewRow calls NewRowFromBuilder, so the cast always succeeds; the row stays detached
            ' until it is added.
            Return CType(Me.NewRow,NAW_SELECTIERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base table each time it creates a row, which is how every row in this
            ' table becomes typed.
            Return New NAW_SELECTIERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table the row type, for example when it builds typed row arrays.
            Return GetType(NAW_SELECTIERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handlers run first; the typed event is raised only when the event field
            ' shows a subscriber, so no event argument is created otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.NAW_SELECTIERowChangedEvent) Is Nothing) Then
                RaiseEvent NAW_SELECTIERowChanged(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NAW_SELECTIERowChangingEvent) Is Nothing) Then
                RaiseEvent NAW_SELECTIERowChanging(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been marked deleted; the handler receives that deleted row.
            MyBase.OnRowDeleted(e)
            If (Not (Me.NAW_SELECTIERowDeletedEvent) Is Nothing) Then
                RaiseEvent NAW_SELECTIERowDeleted(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NAW_SELECTIERowDeletingEvent) Is Nothing) Then
                RaiseEvent NAW_SELECTIERowDeleting(Me, New NAW_SELECTIERowChangeEvent(CType(e.Row,NAW_SELECTIERow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNAW_SELECTIERow(ByVal row As NAW_SELECTIERow)
            ' Rows.Remove takes the row out of the collection at once, unlike Delete, which only
            ' marks it for a later AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table as a sequence that holds any number of XSD schema elements
            ' followed by a required diffgram element, plus fixed attributes that give the dataset
            ' namespace and the table type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_RELATIES = New KING_RELATIES()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' One diffgram element is required, because the table data travels as a diffgram.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NAW_SELECTIEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas in this namespace, each one is serialized and
            ' compared byte for byte with the dataset schema, so an identical copy is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate is written, so no bytes are left over
                        ' from the last comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop advances both streams while the bytes agree. If s1 holds 3
                            ' bytes and all 3 match, Position ends at 3 and equals Length. A
                            ' mismatch at the second byte stops the loop with Position 2, so that
                            ' schema is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed even when the early Return leaves the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is new or no schema in the set matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NAW_BANKREKENINGENDataTable
        Inherits Global.System.Data.TypedTableBase(Of NAW_BANKREKENINGENRow)
        
        ''' <summary>
        ''' Set by InitClass or InitVars and returned by the typed column properties.
        ''' </summary>
        Private columnNAW_BANKREKENINGEN_Id As Global.System.Data.DataColumn
        
        Private columnRELATIE_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' InitClass runs between BeginInit and EndInit, so the table finishes initializing
            ' only after all its columns are added.
            MyBase.New
            Me.TableName = "NAW_BANKREKENINGEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, so only InitVars is
            ' needed to bind the typed fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAW_BANKREKENINGEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAW_BANKREKENINGEN_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RELATIE_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRELATIE_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows that are marked deleted but
                ' not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As NAW_BANKREKENINGENRow
            Get
                ' The index is passed straight to Rows, so an index outside 0 to Count - 1 throws
                ' there; the cast holds because every row is created through NewRowFromBuilder.
                Return CType(Me.Rows(index),NAW_BANKREKENINGENRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed change events carry a typed row and the action; they mirror the base table's
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGENRowChanging As NAW_BANKREKENINGENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGENRowChanged As NAW_BANKREKENINGENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGENRowDeleting As NAW_BANKREKENINGENRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NAW_BANKREKENINGENRowDeleted As NAW_BANKREKENINGENRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNAW_BANKREKENINGENRow(ByVal row As NAW_BANKREKENINGENRow)
            ' Takes a row that was created beforehand; it must be detached, or Rows.Add throws.
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
