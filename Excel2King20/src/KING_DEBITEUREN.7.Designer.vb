Option Strict Off
Option Explicit On

Partial Public Class KING_DEBITEUREN
    Inherits Global.System.Data.DataSet

    Partial Public Class DEBITEURENRow
        Inherits Global.System.Data.DataRow

        Private tableDEBITEUREN As DEBITEURENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEBITEUREN = CType(Me.Table,DEBITEURENDataTable)
        End Sub

        Public Property DEBITEUREN_Id() As Integer
            Get
                Return CType(Me(Me.tableDEBITEUREN.DEBITEUREN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDEBITEUREN.DEBITEUREN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub DEBITEURENRowChangeEventHandler(ByVal sender As Object, ByVal e As DEBITEURENRowChangeEvent)

    Public Class DEBITEURENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DEBITEURENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DEBITEURENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DEBITEURENRow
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

    Partial Public Class DEBITEURRow
        Inherits Global.System.Data.DataRow

        Private tableDEBITEUR As DEBITEURDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDEBITEUR = CType(Me.Table,DEBITEURDataTable)
        End Sub

        Public Property DEBITEUR_Id() As Integer
            Get
                Return CType(Me(Me.tableDEBITEUR.DEBITEUR_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDEBITEUR.DEBITEUR_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUREN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDEBITEUR.DEBITEUREN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUREN_Id' in table 'DEBITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDEBITEUR.DEBITEUREN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub DEBITEURRowChangeEventHandler(ByVal sender As Object, ByVal e As DEBITEURRowChangeEvent)

    Public Class DEBITEURRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DEBITEURRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DEBITEURRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DEBITEURRow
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

    Partial Public Class NAW_WEBWINKELSRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_WEBWINKELS As NAW_WEBWINKELSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_WEBWINKELS = CType(Me.Table,NAW_WEBWINKELSDataTable)
        End Sub

        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_WEBWINKELS.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'NAW_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_WEBWINKELS.actionColumn) = value
            End Set
        End Property

        Public Property NAW_WEBWINKELS_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_WEBWINKELS.NAW_WEBWINKELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_WEBWINKELS.NAW_WEBWINKELS_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_WEBWINKELS.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_WEBWINKELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_WEBWINKELS.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_WEBWINKELSRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_WEBWINKELSRowChangeEvent)

    Public Class NAW_WEBWINKELSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_WEBWINKELSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_WEBWINKELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_WEBWINKELSRow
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

    Partial Public Class NAW_WEBWINKELRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_WEBWINKEL As NAW_WEBWINKELDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_WEBWINKEL = CType(Me.Table,NAW_WEBWINKELDataTable)
        End Sub

        Public Property NAW_WEBWINKELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_WEBWINKEL.NAW_WEBWINKELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_WEBWINKELS_Id' in table 'NAW_WEBWINKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_WEBWINKEL.NAW_WEBWINKELS_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_WEBWINKELRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_WEBWINKELRowChangeEvent)

    Public Class NAW_WEBWINKELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_WEBWINKELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_WEBWINKELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_WEBWINKELRow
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

    Partial Public Class NAW_VESTIGINGADRESRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_VESTIGINGADRES As NAW_VESTIGINGADRESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VESTIGINGADRES = CType(Me.Table,NAW_VESTIGINGADRESDataTable)
        End Sub

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_VESTIGINGADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VESTIGINGADRESRowChangeEvent)

    Public Class NAW_VESTIGINGADRESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_VESTIGINGADRESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_VESTIGINGADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_VESTIGINGADRESRow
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

    Partial Public Class NAW_CORRESPONDENTIEADRESRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_CORRESPONDENTIEADRES As NAW_CORRESPONDENTIEADRESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CORRESPONDENTIEADRES = CType(Me.Table,NAW_CORRESPONDENTIEADRESDataTable)
        End Sub

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_CORRESPONDENTIEADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_CORRESPONDENTIEADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_CORRESPONDENTIEADRESRowChangeEvent)

    Public Class NAW_CORRESPONDENTIEADRESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_CORRESPONDENTIEADRESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_CORRESPONDENTIEADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_CORRESPONDENTIEADRESRow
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

    Partial Public Class NAW_CONTACTPERSONENRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_CONTACTPERSONEN As NAW_CONTACTPERSONENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSONEN = CType(Me.Table,NAW_CONTACTPERSONENDataTable)
        End Sub

        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSONEN.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_CONTACTPERSONEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSONEN.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_CONTACTPERSONENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_CONTACTPERSONENRowChangeEvent)

    Public Class NAW_CONTACTPERSONENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_CONTACTPERSONENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_CONTACTPERSONENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_CONTACTPERSONENRow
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

    Partial Public Class NAW_CONTACTPERSOONRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_CONTACTPERSOON As NAW_CONTACTPERSOONDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSOON = CType(Me.Table,NAW_CONTACTPERSOONDataTable)
        End Sub

        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property

        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSONEN_Id' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_CONTACTPERSOONRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_CONTACTPERSOONRowChangeEvent)

    Public Class NAW_CONTACTPERSOONRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_CONTACTPERSOONRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_CONTACTPERSOONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_CONTACTPERSOONRow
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

    Partial Public Class CP_FUNCTIESRow
        Inherits Global.System.Data.DataRow

        Private tableCP_FUNCTIES As CP_FUNCTIESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIES = CType(Me.Table,CP_FUNCTIESDataTable)
        End Sub

        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_FUNCTIES.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property

        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_FUNCTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_FUNCTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub CP_FUNCTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_FUNCTIESRowChangeEvent)

    Public Class CP_FUNCTIESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_FUNCTIESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_FUNCTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_FUNCTIESRow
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

    Partial Public Class CP_FUNCTIERow
        Inherits Global.System.Data.DataRow

        Private tableCP_FUNCTIE As CP_FUNCTIEDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_FUNCTIE = CType(Me.Table,CP_FUNCTIEDataTable)
        End Sub

        Public Property CP_FUNCTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_FUNCTIES_Id' in table 'CP_FUNCTIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_FUNCTIE.CP_FUNCTIES_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub CP_FUNCTIERowChangeEventHandler(ByVal sender As Object, ByVal e As CP_FUNCTIERowChangeEvent)

    Public Class CP_FUNCTIERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_FUNCTIERow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_FUNCTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_FUNCTIERow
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

    Partial Public Class CP_SELECTIESRow
        Inherits Global.System.Data.DataRow

        Private tableCP_SELECTIES As CP_SELECTIESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIES = CType(Me.Table,CP_SELECTIESDataTable)
        End Sub

        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIES.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'CP_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_SELECTIES.actionColumn) = value
            End Set
        End Property

        Public Property CP_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_SELECTIES.CP_SELECTIES_IdColumn) = value
            End Set
        End Property

        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_SELECTIES.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub CP_SELECTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_SELECTIESRowChangeEvent)

    Public Class CP_SELECTIESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_SELECTIESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_SELECTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_SELECTIESRow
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

    Partial Public Class CP_SELECTIERow
        Inherits Global.System.Data.DataRow

        Private tableCP_SELECTIE As CP_SELECTIEDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_SELECTIE = CType(Me.Table,CP_SELECTIEDataTable)
        End Sub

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
    End Class

    Public Delegate Sub CP_SELECTIERowChangeEventHandler(ByVal sender As Object, ByVal e As CP_SELECTIERowChangeEvent)

    Public Class CP_SELECTIERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_SELECTIERow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_SELECTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_SELECTIERow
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

    Partial Public Class CP_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow

        Private tableCP_VRIJERUBRIEKEN As CP_VRIJERUBRIEKENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_VRIJERUBRIEKEN = CType(Me.Table,CP_VRIJERUBRIEKENDataTable)
        End Sub

        Public Property CP_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEKEN.CP_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property

        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSOON_Id' in table 'CP_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEKEN.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub CP_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_VRIJERUBRIEKENRowChangeEvent)

    Public Class CP_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_VRIJERUBRIEKENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_VRIJERUBRIEKENRow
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

    Partial Public Class CP_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow

        Private tableCP_VRIJERUBRIEK As CP_VRIJERUBRIEKDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCP_VRIJERUBRIEK = CType(Me.Table,CP_VRIJERUBRIEKDataTable)
        End Sub

        Public Property CP_VRIJERUBRIEK_NAAM() As String
            Get
                Return CType(Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAMColumn),String)
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property

        Public Property CP_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VRIJERUBRIEK_WAARDE' in table 'CP_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCP_VRIJERUBRIEK.CP_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property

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
    End Class

    Public Delegate Sub CP_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As CP_VRIJERUBRIEKRowChangeEvent)

    Public Class CP_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CP_VRIJERUBRIEKRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CP_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CP_VRIJERUBRIEKRow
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

    Partial Public Class NAW_VERZENDADRESSENRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_VERZENDADRESSEN As NAW_VERZENDADRESSENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VERZENDADRESSEN = CType(Me.Table,NAW_VERZENDADRESSENDataTable)
        End Sub

        Public Property NAW_VERZENDADRESSEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRESSEN.NAW_VERZENDADRESSEN_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRESSEN.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_VERZENDADRESSEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRESSEN.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_VERZENDADRESSENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VERZENDADRESSENRowChangeEvent)

    Public Class NAW_VERZENDADRESSENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_VERZENDADRESSENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_VERZENDADRESSENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_VERZENDADRESSENRow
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

    Partial Public Class NAW_VERZENDADRESRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_VERZENDADRES As NAW_VERZENDADRESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VERZENDADRES = CType(Me.Table,NAW_VERZENDADRESDataTable)
        End Sub

        Public Property NAW_VERZENDADRES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property

        Public Property NAW_VERZENDADRESSEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VERZENDADRESSEN_Id' in table 'NAW_VERZENDADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VERZENDADRES.NAW_VERZENDADRESSEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_VERZENDADRESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VERZENDADRESRowChangeEvent)

    Public Class NAW_VERZENDADRESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_VERZENDADRESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_VERZENDADRESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_VERZENDADRESRow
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

    Partial Public Class ADR_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow

        Private tableADR_VRIJERUBRIEKEN As ADR_VRIJERUBRIEKENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEKEN = CType(Me.Table,ADR_VRIJERUBRIEKENDataTable)
        End Sub

        Public Property ADR_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEKEN.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property

        Public Property NAW_VERZENDADRES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VERZENDADRES_Id' in table 'ADR_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEKEN.NAW_VERZENDADRES_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub ADR_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As ADR_VRIJERUBRIEKENRowChangeEvent)

    Public Class ADR_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ADR_VRIJERUBRIEKENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ADR_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ADR_VRIJERUBRIEKENRow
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

    Partial Public Class ADR_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow

        Private tableADR_VRIJERUBRIEK As ADR_VRIJERUBRIEKDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableADR_VRIJERUBRIEK = CType(Me.Table,ADR_VRIJERUBRIEKDataTable)
        End Sub

        Public Property ADR_VRIJERUBRIEK_NAAM() As String
            Get
                Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAMColumn),String)
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property

        Public Property ADR_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_VRIJERUBRIEK_WAARDE' in table 'ADR_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property

        Public Property ADR_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_VRIJERUBRIEKEN_Id' in table 'ADR_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableADR_VRIJERUBRIEK.ADR_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub ADR_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As ADR_VRIJERUBRIEKRowChangeEvent)

    Public Class ADR_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ADR_VRIJERUBRIEKRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ADR_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ADR_VRIJERUBRIEKRow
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

    Partial Public Class NAW_SELECTIESRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_SELECTIES As NAW_SELECTIESDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_SELECTIES = CType(Me.Table,NAW_SELECTIESDataTable)
        End Sub

        Public Property action() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIES.actionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'action' in table 'NAW_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.actionColumn) = value
            End Set
        End Property

        Public Property NAW_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIES.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_SELECTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_SELECTIESRowChangeEvent)

    Public Class NAW_SELECTIESRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_SELECTIESRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_SELECTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_SELECTIESRow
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

    Partial Public Class NAW_SELECTIERow
        Inherits Global.System.Data.DataRow

        Private tableNAW_SELECTIE As NAW_SELECTIEDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_SELECTIE = CType(Me.Table,NAW_SELECTIEDataTable)
        End Sub

        Public Property NAW_SELECTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_SELECTIES_Id' in table 'NAW_SELECTIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_SELECTIERowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_SELECTIERowChangeEvent)

    Public Class NAW_SELECTIERowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_SELECTIERow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_SELECTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_SELECTIERow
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

    Partial Public Class NAW_BANKREKENINGENRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_BANKREKENINGEN As NAW_BANKREKENINGENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_BANKREKENINGEN = CType(Me.Table,NAW_BANKREKENINGENDataTable)
        End Sub

        Public Property NAW_BANKREKENINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENINGEN.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_BANKREKENINGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENINGEN.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_BANKREKENINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_BANKREKENINGENRowChangeEvent)

    Public Class NAW_BANKREKENINGENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_BANKREKENINGENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_BANKREKENINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_BANKREKENINGENRow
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

    Partial Public Class NAW_BANKREKENINGRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_BANKREKENING As NAW_BANKREKENINGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_BANKREKENING = CType(Me.Table,NAW_BANKREKENINGDataTable)
        End Sub

        Public Property NAW_BANKREKENING_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENING_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENING_IdColumn) = value
            End Set
        End Property

        Public Property NAW_BANKREKENINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BANKREKENINGEN_Id' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_BANKREKENINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_BANKREKENINGRowChangeEvent)

    Public Class NAW_BANKREKENINGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_BANKREKENINGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_BANKREKENINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_BANKREKENINGRow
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

    Partial Public Class BANK_INCASSOMACHTIGINGENRow
        Inherits Global.System.Data.DataRow

        Private tableBANK_INCASSOMACHTIGINGEN As BANK_INCASSOMACHTIGINGENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBANK_INCASSOMACHTIGINGEN = CType(Me.Table,BANK_INCASSOMACHTIGINGENDataTable)
        End Sub

        Public Property BANK_INCASSOMACHTIGINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableBANK_INCASSOMACHTIGINGEN.BANK_INCASSOMACHTIGINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableBANK_INCASSOMACHTIGINGEN.BANK_INCASSOMACHTIGINGEN_IdColumn) = value
            End Set
        End Property

        Public Property NAW_BANKREKENING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BANKREKENING_Id' in table 'BANK_INCASSOMACHTIGINGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANK_INCASSOMACHTIGINGEN.NAW_BANKREKENING_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub BANK_INCASSOMACHTIGINGENRowChangeEventHandler(ByVal sender As Object, ByVal e As BANK_INCASSOMACHTIGINGENRowChangeEvent)

    Public Class BANK_INCASSOMACHTIGINGENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BANK_INCASSOMACHTIGINGENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BANK_INCASSOMACHTIGINGENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BANK_INCASSOMACHTIGINGENRow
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

    Partial Public Class BANK_INCASSOMACHTIGINGRow
        Inherits Global.System.Data.DataRow

        Private tableBANK_INCASSOMACHTIGING As BANK_INCASSOMACHTIGINGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBANK_INCASSOMACHTIGING = CType(Me.Table,BANK_INCASSOMACHTIGINGDataTable)
        End Sub

        Public Property BANK_INCASSOMACHTIGING_Id() As Integer
            Get
                Return CType(Me(Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGING_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGING_IdColumn) = value
            End Set
        End Property

        Public Property BANK_INCASSOMACHTIGINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_INCASSOMACHTIGINGEN_Id' in table 'BANK_INCASSOMACHTIGING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBANK_INCASSOMACHTIGING.BANK_INCASSOMACHTIGINGEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub BANK_INCASSOMACHTIGINGRowChangeEventHandler(ByVal sender As Object, ByVal e As BANK_INCASSOMACHTIGINGRowChangeEvent)

    Public Class BANK_INCASSOMACHTIGINGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BANK_INCASSOMACHTIGINGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BANK_INCASSOMACHTIGINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BANK_INCASSOMACHTIGINGRow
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

    Partial Public Class INCASSOMACHTIGINGEN_GEBRUIKTRow
        Inherits Global.System.Data.DataRow

        Private tableINCASSOMACHTIGINGEN_GEBRUIKT As INCASSOMACHTIGINGEN_GEBRUIKTDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCASSOMACHTIGINGEN_GEBRUIKT = CType(Me.Table,INCASSOMACHTIGINGEN_GEBRUIKTDataTable)
        End Sub

        Public Property INCASSOMACHTIGINGEN_GEBRUIKT_Id() As Integer
            Get
                Return CType(Me(Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn) = value
            End Set
        End Property

        Public Property BANK_INCASSOMACHTIGING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_INCASSOMACHTIGING_Id' in table 'INCASSOMACHTIGINGEN_GEBRUIKT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCASSOMACHTIGINGEN_GEBRUIKT.BANK_INCASSOMACHTIGING_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEventHandler(ByVal sender As Object, ByVal e As INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent)

    Public Class INCASSOMACHTIGINGEN_GEBRUIKTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As INCASSOMACHTIGINGEN_GEBRUIKTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As INCASSOMACHTIGINGEN_GEBRUIKTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As INCASSOMACHTIGINGEN_GEBRUIKTRow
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

    Partial Public Class INCASSOMACHTIGING_GEBRUIKTRow
        Inherits Global.System.Data.DataRow

        Private tableINCASSOMACHTIGING_GEBRUIKT As INCASSOMACHTIGING_GEBRUIKTDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINCASSOMACHTIGING_GEBRUIKT = CType(Me.Table,INCASSOMACHTIGING_GEBRUIKTDataTable)
        End Sub

        Public Property INCASSOMACHTIGINGEN_GEBRUIKT_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINCASSOMACHTIGING_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INCASSOMACHTIGINGEN_GEBRUIKT_Id' in table 'INCASSOMACHTIGING_GEBRUIKT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINCASSOMACHTIGING_GEBRUIKT.INCASSOMACHTIGINGEN_GEBRUIKT_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub INCASSOMACHTIGING_GEBRUIKTRowChangeEventHandler(ByVal sender As Object, ByVal e As INCASSOMACHTIGING_GEBRUIKTRowChangeEvent)

    Public Class INCASSOMACHTIGING_GEBRUIKTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As INCASSOMACHTIGING_GEBRUIKTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As INCASSOMACHTIGING_GEBRUIKTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As INCASSOMACHTIGING_GEBRUIKTRow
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

    Partial Public Class NAW_DOCUMENTENRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_DOCUMENTEN As NAW_DOCUMENTENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENTEN = CType(Me.Table,NAW_DOCUMENTENDataTable)
        End Sub

        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_DOCUMENTEN.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENTEN.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_DOCUMENTEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_DOCUMENTEN.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_DOCUMENTENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENTENRowChangeEvent)

    Public Class NAW_DOCUMENTENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_DOCUMENTENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_DOCUMENTENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_DOCUMENTENRow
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

    Partial Public Class NAW_DOCUMENTRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_DOCUMENT As NAW_DOCUMENTDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENT = CType(Me.Table,NAW_DOCUMENTDataTable)
        End Sub

        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENTEN_Id' in table 'NAW_DOCUMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_DOCUMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENTRowChangeEvent)

    Public Class NAW_DOCUMENTRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_DOCUMENTRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_DOCUMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_DOCUMENTRow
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

    Partial Public Class NAW_DOCUMENT_INSTELLINGRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_DOCUMENT_INSTELLING = CType(Me.Table,NAW_DOCUMENT_INSTELLINGDataTable)
        End Sub

        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property

        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENTEN_Id' in table 'NAW_DOCUMENT_INSTELLING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_DOCUMENT_INSTELLINGRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_DOCUMENT_INSTELLINGRowChangeEvent)

    Public Class NAW_DOCUMENT_INSTELLINGRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_DOCUMENT_INSTELLINGRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_DOCUMENT_INSTELLINGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_DOCUMENT_INSTELLINGRow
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

    Partial Public Class DOC_REGELSRow
        Inherits Global.System.Data.DataRow

        Private tableDOC_REGELS As DOC_REGELSDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGELS = CType(Me.Table,DOC_REGELSDataTable)
        End Sub

        Public Property DOC_REGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn) = value
            End Set
        End Property

        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENT_INSTELLING_Id' in table 'DOC_REGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub DOC_REGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELSRowChangeEvent)

    Public Class DOC_REGELSRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DOC_REGELSRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DOC_REGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DOC_REGELSRow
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

    Partial Public Class DOC_REGELRow
        Inherits Global.System.Data.DataRow

        Private tableDOC_REGEL As DOC_REGELDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGEL = CType(Me.Table,DOC_REGELDataTable)
        End Sub

        Public Property DOC_REGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_REGELS_Id' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub DOC_REGELRowChangeEventHandler(ByVal sender As Object, ByVal e As DOC_REGELRowChangeEvent)

    Public Class DOC_REGELRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DOC_REGELRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DOC_REGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DOC_REGELRow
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

    Partial Public Class NAW_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEKEN = CType(Me.Table,NAW_VRIJERUBRIEKENDataTable)
        End Sub

        Public Property NAW_VRIJERUBRIEKEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEKEN.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property

        Public Property DEBITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEKEN.DEBITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBITEUR_Id' in table 'NAW_VRIJERUBRIEKEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEKEN.DEBITEUR_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_VRIJERUBRIEKENRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKENRowChangeEvent)

    Public Class NAW_VRIJERUBRIEKENRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_VRIJERUBRIEKENRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_VRIJERUBRIEKENRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_VRIJERUBRIEKENRow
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

    Partial Public Class NAW_VRIJERUBRIEKRow
        Inherits Global.System.Data.DataRow

        Private tableNAW_VRIJERUBRIEK As NAW_VRIJERUBRIEKDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEK = CType(Me.Table,NAW_VRIJERUBRIEKDataTable)
        End Sub

        Public Property NAW_VRIJERUBRIEK_NAAM() As String
            Get
                Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAMColumn),String)
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_NAAMColumn) = value
            End Set
        End Property

        Public Property NAW_VRIJERUBRIEK_WAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VRIJERUBRIEK_WAARDE' in table 'NAW_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEK_WAARDEColumn) = value
            End Set
        End Property

        Public Property NAW_VRIJERUBRIEKEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_VRIJERUBRIEKEN_Id' in table 'NAW_VRIJERUBRIEK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VRIJERUBRIEK.NAW_VRIJERUBRIEKEN_IdColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NAW_VRIJERUBRIEKRowChangeEventHandler(ByVal sender As Object, ByVal e As NAW_VRIJERUBRIEKRowChangeEvent)

    Public Class NAW_VRIJERUBRIEKRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As NAW_VRIJERUBRIEKRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As NAW_VRIJERUBRIEKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As NAW_VRIJERUBRIEKRow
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
