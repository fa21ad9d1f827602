Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CP_SELECTIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCP_SELECTIES As CP_SELECTIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSOONRow() As NAW_CONTACTPERSOONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_CONTACTPERSOON_CP_SELECTIES")),NAW_CONTACTPERSOONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_CONTACTPERSOON_CP_SELECTIES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactionNull() As Boolean
            Return Me.IsNull(Me.tableCP_SELECTIES.actionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactionNull()
            Me(Me.tableCP_SELECTIES.actionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_CONTACTPERSOON_IdNull() As Boolean
            Return Me.IsNull(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_CONTACTPERSOON_IdNull()
            Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCP_SELECTIERows() As CP_SELECTIERow()
            If (Me.Table.ChildRelations("CP_SELECTIES_CP_SELECTIE") Is Nothing) Then
                Return New CP_SELECTIERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CP_SELECTIES_CP_SELECTIE")),CP_SELECTIERow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CP_SELECTIERow
        Inherits Global.System.Data.DataRow
        
        Private tableCP_SELECTIE As CP_SELECTIEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIE = CType(Me.Table,CP_SELECTIEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_SELECTIECODE() As String
            Get
                Return CType(Me(Me.tableCP_SELECTIE.CP_SELECTIECODEColumn),String)
            End Get
            Set
                Me(Me.tableCP_SELECTIE.CP_SELECTIECODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_SELECTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_SELECTIES_Id' in table 'CP_SELECTIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_SELECTIESRow() As CP_SELECTIESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CP_SELECTIES_CP_SELECTIE")),CP_SELECTIESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CP_SELECTIES_CP_SELECTIE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_SELECTIES_IdNull() As Boolean
            Return Me.IsNull(Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_SELECTIES_IdNull()
            Me(Me.tableCP_SELECTIE.CP_SELECTIES_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CP_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        
        Private tableCP_VRIJERUBRIEKEN As CP_VRIJERUBRIEKENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_VRIJERUBRIEKEN = CType(Me.Table,CP_VRIJERUBRIEKENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_VRIJERUBRIEKEN' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSOONRow() As NAW_CONTACTPERSOONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN")),NAW_CONTACTPERSOONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_CONTACTPERSOON_CP_VRIJERUBRIEKEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_CONTACTPERSOON_IdNull() As Boolean
            Return Me.IsNull(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_CONTACTPERSOON_IdNull()
            Me(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetCP_VRIJERUBRIEKRows() As CP_VRIJERUBRIEKRow()
            If (Me.Table.ChildRelations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK") Is Nothing) Then
                Return New CP_VRIJERUBRIEKRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK")),CP_VRIJERUBRIEKRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CP_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow
        
        Private tableCP_VRIJERUBRIEK As CP_VRIJERUBRIEKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_VRIJERUBRIEK = CType(Me.Table,CP_VRIJERUBRIEKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VRIJERUBRIEK_NAAM() As String
            Get
                Return CType(Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAMColumn),String)
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VRIJERUBRIEK_WAARDE' in table 'CP_VRIJERUBRIEK' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VRIJERUBRIEKEN_Id' in table 'CP_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VRIJERUBRIEKENRow() As CP_VRIJERUBRIEKENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK")),CP_VRIJERUBRIEKENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CP_VRIJERUBRIEKEN_CP_VRIJERUBRIEK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_VRIJERUBRIEK_WAARDENull() As Boolean
            Return Me.IsNull(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_VRIJERUBRIEK_WAARDENull()
            Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_VRIJERUBRIEKEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_VRIJERUBRIEKEN_IdNull()
            Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEKEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_VERZENDADRESSENRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_VERZENDADRESSEN As NAW_VERZENDADRESSENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VERZENDADRESSEN = CType(Me.Table,NAW_VERZENDADRESSENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_VERZENDADRESSEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_VERZENDADRESSEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEURRow() As CREDITEURRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CREDITEUR_NAW_VERZENDADRESSEN")),CREDITEURRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CREDITEUR_NAW_VERZENDADRESSEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREDITEUR_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREDITEUR_IdNull()
            Me(Me.tableNAW_VERZENDADRESSEN.CREDITEUR_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_VERZENDADRESRows() As NAW_VERZENDADRESRow()
            If (Me.Table.ChildRelations("NAW_VERZENDADRESSEN_NAW_VERZENDADRES") Is Nothing) Then
                Return New NAW_VERZENDADRESRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_VERZENDADRESSEN_NAW_VERZENDADRES")),NAW_VERZENDADRESRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_VERZENDADRESRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_VERZENDADRES As NAW_VERZENDADRESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VERZENDADRES = CType(Me.Table,NAW_VERZENDADRESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_NAAM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM1' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_NAAM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_NAAM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM2' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_NAAM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_STRAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_STRAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_STRAAT' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_STRAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_HUISNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_HUISNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_HUISNUMMER' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_HUISNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_POSTCODE' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_WOONPLAATS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_WOONPLAATSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_WOONPLAATS' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_WOONPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_LAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_LANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_LAND' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_LANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_EMAIL' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_TELEFOONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_TELEFOONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_TELEFOON2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON2' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_TELEFOON2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.ADR_TELEFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFAX' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.ADR_TELEFAXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
