Option Strict Off
Option Explicit On

Partial Public Class KING_TARIEVEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TARIEFDataTable
        Inherits Global.System.Data.TypedTableBase(Of TARIEFRow)
        
        Private columnTAR_NUMMER As Global.System.Data.DataColumn
        
        Private columnTAR_ZOEKCODE As Global.System.Data.DataColumn
        
        Private columnTAR_OMSCHRIJVING As Global.System.Data.DataColumn
        
        Private columnTAR_OPBRENGSTGROEP As Global.System.Data.DataColumn
        
        Private columnTAR_BTWCODEVERKOOP As Global.System.Data.DataColumn
        
        Private columnTAR_KORTINGSPERCENTAGE As Global.System.Data.DataColumn
        
        Private columnTAR_AANTALDECIMALENPRIJZEN As Global.System.Data.DataColumn
        
        Private columnTAR_AANTALDECIMALENAANTALLEN As Global.System.Data.DataColumn
        
        Private columnTAR_KOSTPRIJS As Global.System.Data.DataColumn
        
        Private columnTAR_VERKOOPPRIJSINCLBTW As Global.System.Data.DataColumn
        
        Private columnTAR_VERKOOPPRIJSEXCLBTW As Global.System.Data.DataColumn
        
        Private columnTAR_AANTALLEN_BIJHOUDEN As Global.System.Data.DataColumn
        
        Private columnTAR_GEBLOKKEERDVOORVERKOOP As Global.System.Data.DataColumn
        
        Private columnTAR_KOSTPRIJSWIJZIGENBIJORDERINVOER As Global.System.Data.DataColumn
        
        Private columnTAR_TEKSTWIJZIGENBIJORDERINVOER As Global.System.Data.DataColumn
        
        Private columnTAR_WEBTARIEF As Global.System.Data.DataColumn
        
        Private columnTAR_WEBTONENVANAF As Global.System.Data.DataColumn
        
        Private columnTAR_WEBTONENTM As Global.System.Data.DataColumn
        
        Private columnTAR_IS_PROJECT_TARIEF As Global.System.Data.DataColumn
        
        Private columnTARIEF_Id As Global.System.Data.DataColumn
        
        Private columnTARIEVEN_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_GEBLOKKEERDVOORVERKOOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_GEBLOKKEERDVOORVERKOOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_KOSTPRIJSWIJZIGENBIJORDERINVOER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_TEKSTWIJZIGENBIJORDERINVOERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_TEKSTWIJZIGENBIJORDERINVOER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_WEBTARIEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBTARIEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_WEBTONENVANAFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBTONENVANAF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_WEBTONENTMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_WEBTONENTM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TAR_IS_PROJECT_TARIEFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAR_IS_PROJECT_TARIEF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TARIEF_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEF_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TARIEVEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTARIEVEN_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TARIEFRow
            Get
                Return CType(Me.Rows(index),TARIEFRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TARIEFRowChanging As TARIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TARIEFRowChanged As TARIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TARIEFRowDeleting As TARIEFRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event TARIEFRowDeleted As TARIEFRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddTARIEFRow(ByVal row As TARIEFRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddTARIEFRow( _
                    ByVal TAR_NUMMER As String,  _
                    ByVal TAR_ZOEKCODE As String,  _
                    ByVal TAR_OMSCHRIJVING As String,  _
                    ByVal TAR_OPBRENGSTGROEP As String,  _
                    ByVal TAR_BTWCODEVERKOOP As Long,  _
                    ByVal TAR_KORTINGSPERCENTAGE As Decimal,  _
                    ByVal TAR_AANTALDECIMALENPRIJZEN As Long,  _
                    ByVal TAR_AANTALDECIMALENAANTALLEN As Long,  _
                    ByVal TAR_KOSTPRIJS As Decimal,  _
                    ByVal TAR_VERKOOPPRIJSINCLBTW As Decimal,  _
                    ByVal TAR_VERKOOPPRIJSEXCLBTW As Decimal,  _
                    ByVal TAR_AANTALLEN_BIJHOUDEN As String,  _
                    ByVal TAR_GEBLOKKEERDVOORVERKOOP As String,  _
                    ByVal TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER As String,  _
                    ByVal TAR_TEKSTWIJZIGENBIJORDERINVOER As String,  _
                    ByVal TAR_WEBTARIEF As String,  _
                    ByVal TAR_WEBTONENVANAF As Date,  _
                    ByVal TAR_WEBTONENTM As Date,  _
                    ByVal TAR_IS_PROJECT_TARIEF As String,  _
                    ByVal parentTARIEVENRowByTARIEVEN_TARIEF As TARIEVENRow) As TARIEFRow
            Dim rowTARIEFRow As TARIEFRow = CType(Me.NewRow,TARIEFRow)
            Dim columnValuesArray() As Object = New Object() {TAR_NUMMER, TAR_ZOEKCODE, TAR_OMSCHRIJVING, TAR_OPBRENGSTGROEP, TAR_BTWCODEVERKOOP, TAR_KORTINGSPERCENTAGE, TAR_AANTALDECIMALENPRIJZEN, TAR_AANTALDECIMALENAANTALLEN, TAR_KOSTPRIJS, TAR_VERKOOPPRIJSINCLBTW, TAR_VERKOOPPRIJSEXCLBTW, TAR_AANTALLEN_BIJHOUDEN, TAR_GEBLOKKEERDVOORVERKOOP, TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER, TAR_TEKSTWIJZIGENBIJORDERINVOER, TAR_WEBTARIEF, TAR_WEBTONENVANAF, TAR_WEBTONENTM, TAR_IS_PROJECT_TARIEF, Nothing, Nothing}
            If (Not (parentTARIEVENRowByTARIEVEN_TARIEF) Is Nothing) Then
                columnValuesArray(20) = parentTARIEVENRowByTARIEVEN_TARIEF(0)
            End If
            rowTARIEFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTARIEFRow)
            Return rowTARIEFRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TARIEFDataTable = CType(MyBase.Clone,TARIEFDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TARIEFDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTAR_NUMMER = MyBase.Columns("TAR_NUMMER")
            Me.columnTAR_ZOEKCODE = MyBase.Columns("TAR_ZOEKCODE")
            Me.columnTAR_OMSCHRIJVING = MyBase.Columns("TAR_OMSCHRIJVING")
            Me.columnTAR_OPBRENGSTGROEP = MyBase.Columns("TAR_OPBRENGSTGROEP")
            Me.columnTAR_BTWCODEVERKOOP = MyBase.Columns("TAR_BTWCODEVERKOOP")
            Me.columnTAR_KORTINGSPERCENTAGE = MyBase.Columns("TAR_KORTINGSPERCENTAGE")
            Me.columnTAR_AANTALDECIMALENPRIJZEN = MyBase.Columns("TAR_AANTALDECIMALENPRIJZEN")
            Me.columnTAR_AANTALDECIMALENAANTALLEN = MyBase.Columns("TAR_AANTALDECIMALENAANTALLEN")
            Me.columnTAR_KOSTPRIJS = MyBase.Columns("TAR_KOSTPRIJS")
            Me.columnTAR_VERKOOPPRIJSINCLBTW = MyBase.Columns("TAR_VERKOOPPRIJSINCLBTW")
            Me.columnTAR_VERKOOPPRIJSEXCLBTW = MyBase.Columns("TAR_VERKOOPPRIJSEXCLBTW")
            Me.columnTAR_AANTALLEN_BIJHOUDEN = MyBase.Columns("TAR_AANTALLEN_BIJHOUDEN")
            Me.columnTAR_GEBLOKKEERDVOORVERKOOP = MyBase.Columns("TAR_GEBLOKKEERDVOORVERKOOP")
            Me.columnTAR_KOSTPRIJSWIJZIGENBIJORDERINVOER = MyBase.Columns("TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER")
            Me.columnTAR_TEKSTWIJZIGENBIJORDERINVOER = MyBase.Columns("TAR_TEKSTWIJZIGENBIJORDERINVOER")
            Me.columnTAR_WEBTARIEF = MyBase.Columns("TAR_WEBTARIEF")
            Me.columnTAR_WEBTONENVANAF = MyBase.Columns("TAR_WEBTONENVANAF")
            Me.columnTAR_WEBTONENTM = MyBase.Columns("TAR_WEBTONENTM")
            Me.columnTAR_IS_PROJECT_TARIEF = MyBase.Columns("TAR_IS_PROJECT_TARIEF")
            Me.columnTARIEF_Id = MyBase.Columns("TARIEF_Id")
            Me.columnTARIEVEN_Id = MyBase.Columns("TARIEVEN_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTAR_NUMMER = New Global.System.Data.DataColumn("TAR_NUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_NUMMER)
            Me.columnTAR_ZOEKCODE = New Global.System.Data.DataColumn("TAR_ZOEKCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_ZOEKCODE)
            Me.columnTAR_OMSCHRIJVING = New Global.System.Data.DataColumn("TAR_OMSCHRIJVING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_OMSCHRIJVING)
            Me.columnTAR_OPBRENGSTGROEP = New Global.System.Data.DataColumn("TAR_OPBRENGSTGROEP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_OPBRENGSTGROEP)
            Me.columnTAR_BTWCODEVERKOOP = New Global.System.Data.DataColumn("TAR_BTWCODEVERKOOP", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_BTWCODEVERKOOP)
            Me.columnTAR_KORTINGSPERCENTAGE = New Global.System.Data.DataColumn("TAR_KORTINGSPERCENTAGE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_KORTINGSPERCENTAGE)
            Me.columnTAR_AANTALDECIMALENPRIJZEN = New Global.System.Data.DataColumn("TAR_AANTALDECIMALENPRIJZEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_AANTALDECIMALENPRIJZEN)
            Me.columnTAR_AANTALDECIMALENAANTALLEN = New Global.System.Data.DataColumn("TAR_AANTALDECIMALENAANTALLEN", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_AANTALDECIMALENAANTALLEN)
            Me.columnTAR_KOSTPRIJS = New Global.System.Data.DataColumn("TAR_KOSTPRIJS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_KOSTPRIJS)
            Me.columnTAR_VERKOOPPRIJSINCLBTW = New Global.System.Data.DataColumn("TAR_VERKOOPPRIJSINCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_VERKOOPPRIJSINCLBTW)
            Me.columnTAR_VERKOOPPRIJSEXCLBTW = New Global.System.Data.DataColumn("TAR_VERKOOPPRIJSEXCLBTW", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_VERKOOPPRIJSEXCLBTW)
            Me.columnTAR_AANTALLEN_BIJHOUDEN = New Global.System.Data.DataColumn("TAR_AANTALLEN_BIJHOUDEN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_AANTALLEN_BIJHOUDEN)
            Me.columnTAR_GEBLOKKEERDVOORVERKOOP = New Global.System.Data.DataColumn("TAR_GEBLOKKEERDVOORVERKOOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_GEBLOKKEERDVOORVERKOOP)
            Me.columnTAR_KOSTPRIJSWIJZIGENBIJORDERINVOER = New Global.System.Data.DataColumn("TAR_KOSTPRIJSWIJZIGENBIJORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_KOSTPRIJSWIJZIGENBIJORDERINVOER)
            Me.columnTAR_TEKSTWIJZIGENBIJORDERINVOER = New Global.System.Data.DataColumn("TAR_TEKSTWIJZIGENBIJORDERINVOER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_TEKSTWIJZIGENBIJORDERINVOER)
            Me.columnTAR_WEBTARIEF = New Global.System.Data.DataColumn("TAR_WEBTARIEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_WEBTARIEF)
            Me.columnTAR_WEBTONENVANAF = New Global.System.Data.DataColumn("TAR_WEBTONENVANAF", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_WEBTONENVANAF)
            Me.columnTAR_WEBTONENTM = New Global.System.Data.DataColumn("TAR_WEBTONENTM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_WEBTONENTM)
            Me.columnTAR_IS_PROJECT_TARIEF = New Global.System.Data.DataColumn("TAR_IS_PROJECT_TARIEF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAR_IS_PROJECT_TARIEF)
            Me.columnTARIEF_Id = New Global.System.Data.DataColumn("TARIEF_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEF_Id)
            Me.columnTARIEVEN_Id = New Global.System.Data.DataColumn("TARIEVEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnTARIEVEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTARIEF_Id}, true))
            Me.columnTAR_NUMMER.AllowDBNull = false
            Me.columnTAR_NUMMER.MaxLength = 20
            Me.columnTAR_ZOEKCODE.MaxLength = 8
            Me.columnTAR_OMSCHRIJVING.MaxLength = 40
            Me.columnTAR_OPBRENGSTGROEP.MaxLength = 4
            Me.columnTAR_VERKOOPPRIJSINCLBTW.AllowDBNull = false
            Me.columnTARIEF_Id.AutoIncrement = true
            Me.columnTARIEF_Id.AllowDBNull = false
            Me.columnTARIEF_Id.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewTARIEFRow() As TARIEFRow
            Return CType(Me.NewRow,TARIEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TARIEFRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TARIEFRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TARIEFRowChangedEvent) Is Nothing) Then
                RaiseEvent TARIEFRowChanged(Me, New TARIEFRowChangeEvent(CType(e.Row,TARIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TARIEFRowChangingEvent) Is Nothing) Then
                RaiseEvent TARIEFRowChanging(Me, New TARIEFRowChangeEvent(CType(e.Row,TARIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TARIEFRowDeletedEvent) Is Nothing) Then
                RaiseEvent TARIEFRowDeleted(Me, New TARIEFRowChangeEvent(CType(e.Row,TARIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TARIEFRowDeletingEvent) Is Nothing) Then
                RaiseEvent TARIEFRowDeleting(Me, New TARIEFRowChangeEvent(CType(e.Row,TARIEFRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveTARIEFRow(ByVal row As TARIEFRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As KING_TARIEVEN = New KING_TARIEVEN()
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
            attribute2.FixedValue = "TARIEFDataTable"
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
    
End Class
