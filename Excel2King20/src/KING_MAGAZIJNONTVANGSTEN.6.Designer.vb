Option Strict Off
Option Explicit On

' Written to complete the generated pieces KING_MAGAZIJNONTVANGSTEN*.Designer.vb: the members they and
' KingMagazijnontvangsten.vb use that no piece holds, in the same form as the generated code and as the
' same tables of KING_DIRECTELEVERINGEN. The columns of MAGAZIJNONTVANGSTREGELDETAIL are those of
' DIRECTELEVERINGREGELDETAIL, with the prefix MORD_ (as MOK_/MOR_ stand for DLK_/DLR_).
Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Public ReadOnly Property MAGAZIJNONTVANGSTEN() As MAGAZIJNONTVANGSTENDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTEN
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGST() As MAGAZIJNONTVANGSTDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGST
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGSTKOP() As MAGAZIJNONTVANGSTKOPDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTKOP
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGSTREGELS() As MAGAZIJNONTVANGSTREGELSDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTREGELS
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGSTREGEL() As MAGAZIJNONTVANGSTREGELDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTREGEL
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGSTREGELDETAILS() As MAGAZIJNONTVANGSTREGELDETAILSDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTREGELDETAILS
        End Get
    End Property

    Public ReadOnly Property MAGAZIJNONTVANGSTREGELDETAIL() As MAGAZIJNONTVANGSTREGELDETAILDataTable
        Get
            Return Me.tableMAGAZIJNONTVANGSTREGELDETAIL
        End Get
    End Property

    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMAGAZIJNONTVANGSTEN = CType(MyBase.Tables("MAGAZIJNONTVANGSTEN"),MAGAZIJNONTVANGSTENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTEN) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTEN.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGST = CType(MyBase.Tables("MAGAZIJNONTVANGST"),MAGAZIJNONTVANGSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGST) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGST.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGSTKOP = CType(MyBase.Tables("MAGAZIJNONTVANGSTKOP"),MAGAZIJNONTVANGSTKOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTKOP) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTKOP.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGSTREGELS = CType(MyBase.Tables("MAGAZIJNONTVANGSTREGELS"),MAGAZIJNONTVANGSTREGELSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTREGELS) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTREGELS.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGSTREGEL = CType(MyBase.Tables("MAGAZIJNONTVANGSTREGEL"),MAGAZIJNONTVANGSTREGELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTREGEL) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTREGEL.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGSTREGELDETAILS = CType(MyBase.Tables("MAGAZIJNONTVANGSTREGELDETAILS"),MAGAZIJNONTVANGSTREGELDETAILSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTREGELDETAILS) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTREGELDETAILS.InitVars
            End If
        End If
        Me.tableMAGAZIJNONTVANGSTREGELDETAIL = CType(MyBase.Tables("MAGAZIJNONTVANGSTREGELDETAIL"),MAGAZIJNONTVANGSTREGELDETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAGAZIJNONTVANGSTREGELDETAIL) Is Nothing) Then
                Me.tableMAGAZIJNONTVANGSTREGELDETAIL.InitVars
            End If
        End If
        Me.relationMAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST = Me.Relations("MAGAZIJNONTVANGSTEN_MAGAZIJNONTVANGST")
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP = Me.Relations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTKOP")
        Me.relationMAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS = Me.Relations("MAGAZIJNONTVANGST_MAGAZIJNONTVANGSTREGELS")
        Me.relationMAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL = Me.Relations("MAGAZIJNONTVANGSTREGELS_MAGAZIJNONTVANGSTREGEL")
        Me.relationMAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS = Me.Relations("MAGAZIJNONTVANGSTREGEL_MAGAZIJNONTVANGSTREGELDETAILS")
        Me.relationMAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL = Me.Relations("MAGAZIJNONTVANGSTREGELDETAILS_MAGAZIJNONTVANGSTREGELDETAIL")
    End Sub

    Partial Public Class MAGAZIJNONTVANGSTENDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTENRow)

        Friend Sub InitVars()
            Me.columnMAGAZIJNONTVANGSTEN_Id = MyBase.Columns("MAGAZIJNONTVANGSTEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnMAGAZIJNONTVANGSTEN_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAGAZIJNONTVANGSTEN_Id}, true))
            Me.columnMAGAZIJNONTVANGSTEN_Id.AutoIncrement = true
            Me.columnMAGAZIJNONTVANGSTEN_Id.AllowDBNull = false
            Me.columnMAGAZIJNONTVANGSTEN_Id.Unique = true
        End Sub

        Public Function NewMAGAZIJNONTVANGSTENRow() As MAGAZIJNONTVANGSTENRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTENRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTENRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTENRow)
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class MAGAZIJNONTVANGSTDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTRow)

        Private columnMAGAZIJNONTVANGST_Id As Global.System.Data.DataColumn

        Private columnMAGAZIJNONTVANGSTEN_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MAGAZIJNONTVANGST_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGST_Id
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGSTEN_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTEN_Id
            End Get
        End Property

        Public Overloads Sub AddMAGAZIJNONTVANGSTRow(ByVal row As MAGAZIJNONTVANGSTRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnMAGAZIJNONTVANGST_Id = MyBase.Columns("MAGAZIJNONTVANGST_Id")
            Me.columnMAGAZIJNONTVANGSTEN_Id = MyBase.Columns("MAGAZIJNONTVANGSTEN_Id")
        End Sub

        Private Sub InitClass()
            Me.columnMAGAZIJNONTVANGST_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGST_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGST_Id)
            Me.columnMAGAZIJNONTVANGSTEN_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTEN_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTEN_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAGAZIJNONTVANGST_Id}, true))
            Me.columnMAGAZIJNONTVANGST_Id.AutoIncrement = true
            Me.columnMAGAZIJNONTVANGST_Id.AllowDBNull = false
            Me.columnMAGAZIJNONTVANGST_Id.Unique = true
        End Sub

        Public Function NewMAGAZIJNONTVANGSTRow() As MAGAZIJNONTVANGSTRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTRow)
        End Function
    End Class

    Partial Public Class MAGAZIJNONTVANGSTKOPDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTKOPRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTKOP"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MOK_ONTVANGSTNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_ONTVANGSTNUMMER
            End Get
        End Property

        Public ReadOnly Property MOK_LEVERANCIERNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_LEVERANCIERNUMMER
            End Get
        End Property

        Public ReadOnly Property MOK_LEVERANCIEREANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_LEVERANCIEREANCODE
            End Get
        End Property

        Public ReadOnly Property MOK_ONTVANGSTDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_ONTVANGSTDATUM
            End Get
        End Property

        Public ReadOnly Property MOK_MAGAZIJNCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_MAGAZIJNCODE
            End Get
        End Property

        Public ReadOnly Property MOK_VALUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_VALUTA
            End Get
        End Property

        Public ReadOnly Property MOK_BEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_BEDRAG
            End Get
        End Property

        Public ReadOnly Property MOK_BETALINGSCONDITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_BETALINGSCONDITIE
            End Get
        End Property

        Public ReadOnly Property MOK_AANGEMAAKTDOORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_AANGEMAAKTDOOR
            End Get
        End Property

        Public ReadOnly Property MOK_AANGEMAAKTOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_AANGEMAAKTOP
            End Get
        End Property

        Public ReadOnly Property MOK_AANGEMAAKTOP_TIJDSTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_AANGEMAAKTOP_TIJDSTIP
            End Get
        End Property

        Public ReadOnly Property MOK_OMSCHRIJVINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_OMSCHRIJVING
            End Get
        End Property

        Public ReadOnly Property MOK_PAKBONNUMMERLEVERANCIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_PAKBONNUMMERLEVERANCIER
            End Get
        End Property

        Public ReadOnly Property MOK_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_OPMERKING
            End Get
        End Property

        Public ReadOnly Property MOK_FACTUURBOEKINGMAKENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_FACTUURBOEKINGMAKEN
            End Get
        End Property

        Public ReadOnly Property MOK_FACTUURNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_FACTUURNUMMER
            End Get
        End Property

        Public ReadOnly Property MOK_FACTUURDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_FACTUURDATUM
            End Get
        End Property

        Public ReadOnly Property MOK_VERVALDATUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_VERVALDATUM
            End Get
        End Property

        Public ReadOnly Property MOK_BETALINGSKENMERKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOK_BETALINGSKENMERK
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGST_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGST_Id
            End Get
        End Property

        Public Event MAGAZIJNONTVANGSTKOPRowChanging As MAGAZIJNONTVANGSTKOPRowChangeEventHandler

        Public Event MAGAZIJNONTVANGSTKOPRowChanged As MAGAZIJNONTVANGSTKOPRowChangeEventHandler

        Public Event MAGAZIJNONTVANGSTKOPRowDeleting As MAGAZIJNONTVANGSTKOPRowChangeEventHandler

        Public Event MAGAZIJNONTVANGSTKOPRowDeleted As MAGAZIJNONTVANGSTKOPRowChangeEventHandler

        Public Overloads Sub AddMAGAZIJNONTVANGSTKOPRow(ByVal row As MAGAZIJNONTVANGSTKOPRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class MAGAZIJNONTVANGSTREGELSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELSRow)

        Public Overloads Sub AddMAGAZIJNONTVANGSTREGELSRow(ByVal row As MAGAZIJNONTVANGSTREGELSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnMAGAZIJNONTVANGSTREGELS_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGELS_Id")
            Me.columnMAGAZIJNONTVANGST_Id = MyBase.Columns("MAGAZIJNONTVANGST_Id")
        End Sub

        Private Sub InitClass()
            Me.columnMAGAZIJNONTVANGSTREGELS_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGELS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGELS_Id)
            Me.columnMAGAZIJNONTVANGST_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGST_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGST_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAGAZIJNONTVANGSTREGELS_Id}, true))
            Me.columnMAGAZIJNONTVANGSTREGELS_Id.AutoIncrement = true
            Me.columnMAGAZIJNONTVANGSTREGELS_Id.AllowDBNull = false
            Me.columnMAGAZIJNONTVANGSTREGELS_Id.Unique = true
        End Sub

        Public Function NewMAGAZIJNONTVANGSTREGELSRow() As MAGAZIJNONTVANGSTREGELSRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTREGELSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTREGELSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTREGELSRow)
        End Function
    End Class

    Partial Public Class MAGAZIJNONTVANGSTREGELDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTREGEL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MOR_SOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_SOORT
            End Get
        End Property

        Public ReadOnly Property MOR_ARTIKELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_ARTIKELNUMMER
            End Get
        End Property

        Public ReadOnly Property MOR_ARTIKELEANCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_ARTIKELEANCODE
            End Get
        End Property

        Public ReadOnly Property MOR_ARTIKELNUMMERLEVERANCIERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_ARTIKELNUMMERLEVERANCIER
            End Get
        End Property

        Public ReadOnly Property MOR_BESTELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_BESTELNUMMER
            End Get
        End Property

        Public ReadOnly Property MOR_BESTELREGELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_BESTELREGELNUMMER
            End Get
        End Property

        Public ReadOnly Property MOR_PARTIJNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_PARTIJNUMMER
            End Get
        End Property

        Public ReadOnly Property MOR_INKOOPEENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_INKOOPEENHEID
            End Get
        End Property

        Public ReadOnly Property MOR_VOORRAADEENHEDENININKOOPEENHEIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_VOORRAADEENHEDENININKOOPEENHEID
            End Get
        End Property

        Public ReadOnly Property MOR_AANTALONTVANGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_AANTALONTVANGEN
            End Get
        End Property

        Public ReadOnly Property MOR_INKOOPPRIJSPERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_INKOOPPRIJSPER
            End Get
        End Property

        Public ReadOnly Property MOR_PRIJSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_PRIJS
            End Get
        End Property

        Public ReadOnly Property MOR_KORTINGSBEDRAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_KORTINGSBEDRAG
            End Get
        End Property

        Public ReadOnly Property MOR_KORTINGSPERCENTAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_KORTINGSPERCENTAGE
            End Get
        End Property

        Public ReadOnly Property MOR_BTWCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_BTWCODE
            End Get
        End Property

        Public ReadOnly Property MOR_AANTALCORRECTIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_AANTALCORRECTIE
            End Get
        End Property

        Public ReadOnly Property MOR_OPMERKINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOR_OPMERKING
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGSTREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGEL_Id
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGSTREGELS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGELS_Id
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class MAGAZIJNONTVANGSTREGELDETAILSDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELDETAILSRow)

        Private columnMAGAZIJNONTVANGSTREGELDETAILS_Id As Global.System.Data.DataColumn

        Private columnMAGAZIJNONTVANGSTREGEL_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTREGELDETAILS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MAGAZIJNONTVANGSTREGELDETAILS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGSTREGEL_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGEL_Id
            End Get
        End Property

        Public Overloads Sub AddMAGAZIJNONTVANGSTREGELDETAILSRow(ByVal row As MAGAZIJNONTVANGSTREGELDETAILSRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGELDETAILS_Id")
            Me.columnMAGAZIJNONTVANGSTREGEL_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGEL_Id")
        End Sub

        Private Sub InitClass()
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGELDETAILS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id)
            Me.columnMAGAZIJNONTVANGSTREGEL_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGEL_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGEL_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id}, true))
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id.AutoIncrement = true
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id.AllowDBNull = false
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id.Unique = true
        End Sub

        Public Function NewMAGAZIJNONTVANGSTREGELDETAILSRow() As MAGAZIJNONTVANGSTREGELDETAILSRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTREGELDETAILSRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTREGELDETAILSRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTREGELDETAILSRow)
        End Function
    End Class

    Partial Public Class MAGAZIJNONTVANGSTREGELDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of MAGAZIJNONTVANGSTREGELDETAILRow)

        Private columnMORD_SERIENUMMER As Global.System.Data.DataColumn

        Private columnMORD_AANTALONTVANGEN As Global.System.Data.DataColumn

        Private columnMORD_AANTALCORRECTIE As Global.System.Data.DataColumn

        Private columnMORD_ORDERNUMMER As Global.System.Data.DataColumn

        Private columnMORD_ORDERREGELNUMMER As Global.System.Data.DataColumn

        Private columnMORD_BESTELREGELSOORT As Global.System.Data.DataColumn

        Private columnMAGAZIJNONTVANGSTREGELDETAILS_Id As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MAGAZIJNONTVANGSTREGELDETAIL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MORD_SERIENUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_SERIENUMMER
            End Get
        End Property

        Public ReadOnly Property MORD_AANTALONTVANGENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_AANTALONTVANGEN
            End Get
        End Property

        Public ReadOnly Property MORD_AANTALCORRECTIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_AANTALCORRECTIE
            End Get
        End Property

        Public ReadOnly Property MORD_ORDERNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_ORDERNUMMER
            End Get
        End Property

        Public ReadOnly Property MORD_ORDERREGELNUMMERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_ORDERREGELNUMMER
            End Get
        End Property

        Public ReadOnly Property MORD_BESTELREGELSOORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMORD_BESTELREGELSOORT
            End Get
        End Property

        Public ReadOnly Property MAGAZIJNONTVANGSTREGELDETAILS_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id
            End Get
        End Property

        Public Overloads Sub AddMAGAZIJNONTVANGSTREGELDETAILRow(ByVal row As MAGAZIJNONTVANGSTREGELDETAILRow)
            Me.Rows.Add(row)
        End Sub

        Friend Sub InitVars()
            Me.columnMORD_SERIENUMMER = MyBase.Columns("MORD_SERIENUMMER")
            Me.columnMORD_AANTALONTVANGEN = MyBase.Columns("MORD_AANTALONTVANGEN")
            Me.columnMORD_AANTALCORRECTIE = MyBase.Columns("MORD_AANTALCORRECTIE")
            Me.columnMORD_ORDERNUMMER = MyBase.Columns("MORD_ORDERNUMMER")
            Me.columnMORD_ORDERREGELNUMMER = MyBase.Columns("MORD_ORDERREGELNUMMER")
            Me.columnMORD_BESTELREGELSOORT = MyBase.Columns("MORD_BESTELREGELSOORT")
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id = MyBase.Columns("MAGAZIJNONTVANGSTREGELDETAILS_Id")
        End Sub

        Private Sub InitClass()
            Me.columnMORD_SERIENUMMER = New Global.System.Data.DataColumn("MORD_SERIENUMMER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_SERIENUMMER)
            Me.columnMORD_AANTALONTVANGEN = New Global.System.Data.DataColumn("MORD_AANTALONTVANGEN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_AANTALONTVANGEN)
            Me.columnMORD_AANTALCORRECTIE = New Global.System.Data.DataColumn("MORD_AANTALCORRECTIE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_AANTALCORRECTIE)
            Me.columnMORD_ORDERNUMMER = New Global.System.Data.DataColumn("MORD_ORDERNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_ORDERNUMMER)
            Me.columnMORD_ORDERREGELNUMMER = New Global.System.Data.DataColumn("MORD_ORDERREGELNUMMER", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_ORDERREGELNUMMER)
            Me.columnMORD_BESTELREGELSOORT = New Global.System.Data.DataColumn("MORD_BESTELREGELSOORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMORD_BESTELREGELSOORT)
            Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id = New Global.System.Data.DataColumn("MAGAZIJNONTVANGSTREGELDETAILS_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMAGAZIJNONTVANGSTREGELDETAILS_Id)
            Me.columnMORD_SERIENUMMER.MaxLength = 20
        End Sub

        Public Function NewMAGAZIJNONTVANGSTREGELDETAILRow() As MAGAZIJNONTVANGSTREGELDETAILRow
            Return CType(Me.NewRow,MAGAZIJNONTVANGSTREGELDETAILRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAGAZIJNONTVANGSTREGELDETAILRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAGAZIJNONTVANGSTREGELDETAILRow)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MAGAZIJNONTVANGSTKOPRow
        Inherits Global.System.Data.DataRow

        Public Property MAGAZIJNONTVANGST_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTKOP.MAGAZIJNONTVANGST_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGST_Id' in table 'MAGAZIJNONTVANGSTKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTKOP.MAGAZIJNONTVANGST_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MAGAZIJNONTVANGSTREGELSRow
        Inherits Global.System.Data.DataRow

        Private tableMAGAZIJNONTVANGSTREGELS As MAGAZIJNONTVANGSTREGELSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTREGELS = CType(Me.Table,MAGAZIJNONTVANGSTREGELSDataTable)
        End Sub

        Public Property MAGAZIJNONTVANGSTREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGSTREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGSTREGELS_IdColumn) = value
            End Set
        End Property

        Public Property MAGAZIJNONTVANGST_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGST_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGST_Id' in table 'MAGAZIJNONTVANGSTREGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGELS.MAGAZIJNONTVANGST_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MAGAZIJNONTVANGSTREGELRow
        Inherits Global.System.Data.DataRow

        Private tableMAGAZIJNONTVANGSTREGEL As MAGAZIJNONTVANGSTREGELDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTREGEL = CType(Me.Table,MAGAZIJNONTVANGSTREGELDataTable)
        End Sub

        Public Property MAGAZIJNONTVANGSTREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGEL_IdColumn) = value
            End Set
        End Property

        Public Property MAGAZIJNONTVANGSTREGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGSTREGELS_Id' in table 'MAGAZIJNONTVANGSTREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGEL.MAGAZIJNONTVANGSTREGELS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MAGAZIJNONTVANGSTREGELDETAILSRow
        Inherits Global.System.Data.DataRow

        Private tableMAGAZIJNONTVANGSTREGELDETAILS As MAGAZIJNONTVANGSTREGELDETAILSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTREGELDETAILS = CType(Me.Table,MAGAZIJNONTVANGSTREGELDETAILSDataTable)
        End Sub

        Public Property MAGAZIJNONTVANGSTREGELDETAILS_Id() As Integer
            Get
                Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn) = value
            End Set
        End Property

        Public Property MAGAZIJNONTVANGSTREGEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGSTREGEL_Id' in table 'MAGAZIJNONTVANGSTREGELDETAILS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGELDETAILS.MAGAZIJNONTVANGSTREGEL_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MAGAZIJNONTVANGSTREGELDETAILRow
        Inherits Global.System.Data.DataRow

        Private tableMAGAZIJNONTVANGSTREGELDETAIL As MAGAZIJNONTVANGSTREGELDETAILDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAGAZIJNONTVANGSTREGELDETAIL = CType(Me.Table,MAGAZIJNONTVANGSTREGELDETAILDataTable)
        End Sub

        Public Property MAGAZIJNONTVANGSTREGELDETAILS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAGAZIJNONTVANGSTREGELDETAIL.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAGAZIJNONTVANGSTREGELDETAILS_Id' in table 'MAGAZIJNONTVANGSTREGELDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAGAZIJNONTVANGSTREGELDETAIL.MAGAZIJNONTVANGSTREGELDETAILS_IdColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class MAGAZIJNONTVANGSTENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTENRow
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
    Public Class MAGAZIJNONTVANGSTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTRow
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
    Public Class MAGAZIJNONTVANGSTKOPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTKOPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTKOPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTKOPRow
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
    Public Class MAGAZIJNONTVANGSTREGELSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTREGELSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTREGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTREGELSRow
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
    Public Class MAGAZIJNONTVANGSTREGELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTREGELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTREGELRow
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
    Public Class MAGAZIJNONTVANGSTREGELDETAILSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTREGELDETAILSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTREGELDETAILSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTREGELDETAILSRow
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
    Public Class MAGAZIJNONTVANGSTREGELDETAILRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MAGAZIJNONTVANGSTREGELDETAILRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MAGAZIJNONTVANGSTREGELDETAILRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MAGAZIJNONTVANGSTREGELDETAILRow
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
