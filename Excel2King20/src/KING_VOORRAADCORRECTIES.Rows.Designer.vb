Option Strict Off
Option Explicit On

' The Row classes, row change events and their handlers of KING_VOORRAADCORRECTIES, which no piece of
' the generated code holds. Written in the generated style with only the members that the pieces and
' KingVoorraadcorrecties.vb use.
Partial Public Class KING_VOORRAADCORRECTIES
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIESRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIESRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIERowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIERowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIE_KOPRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIE_KOPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIE_REGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIE_REGELSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIEREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIEREGELRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIESERIENUMMERSRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIESERIENUMMERSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VOORRAADCORRECTIESERIENUMMERRowChangeEventHandler(ByVal sender As Object, ByVal e As VOORRAADCORRECTIESERIENUMMERRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIES = CType(Me.Table,VOORRAADCORRECTIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableVOORRAADCORRECTIES.VOORRAADCORRECTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIES.VOORRAADCORRECTIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIERow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIE As VOORRAADCORRECTIEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIE = CType(Me.Table,VOORRAADCORRECTIEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIE_Id() As Integer
            Get
                Return CType(Me(Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIES_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIES_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIES_Id' in table 'VOORRAADCORRECTIE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIE.VOORRAADCORRECTIES_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIE_KOPRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIE_KOP As VOORRAADCORRECTIE_KOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIE_KOP = CType(Me.Table,VOORRAADCORRECTIE_KOPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIE_KOP.VOORRAADCORRECTIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIE_Id' in table 'VOORRAADCORRECTIE_KOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIE_KOP.VOORRAADCORRECTIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIE_REGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIE_REGELS As VOORRAADCORRECTIE_REGELSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIE_REGELS = CType(Me.Table,VOORRAADCORRECTIE_REGELSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIE_REGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_REGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_REGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIE_Id' in table 'VOORRAADCORRECTIE_REGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIE_REGELS.VOORRAADCORRECTIE_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIEREGELRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIEREGEL As VOORRAADCORRECTIEREGELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIEREGEL = CType(Me.Table,VOORRAADCORRECTIEREGELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIEREGEL_Id() As Integer
            Get
                Return CType(Me(Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIEREGEL_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIEREGEL_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIE_REGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIE_REGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIE_REGELS_Id' in table 'VOORRAADCORRECTIEREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIEREGEL.VOORRAADCORRECTIE_REGELS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIESERIENUMMERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIESERIENUMMERS As VOORRAADCORRECTIESERIENUMMERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIESERIENUMMERS = CType(Me.Table,VOORRAADCORRECTIESERIENUMMERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIESERIENUMMERS_Id() As Integer
            Get
                Return CType(Me(Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIESERIENUMMERS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIESERIENUMMERS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIEREGEL_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIEREGEL_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIEREGEL_Id' in table 'VOORRAADCORRECTIESERIENUMMERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIESERIENUMMERS.VOORRAADCORRECTIEREGEL_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class VOORRAADCORRECTIESERIENUMMERRow
        Inherits Global.System.Data.DataRow
        
        Private tableVOORRAADCORRECTIESERIENUMMER As VOORRAADCORRECTIESERIENUMMERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVOORRAADCORRECTIESERIENUMMER = CType(Me.Table,VOORRAADCORRECTIESERIENUMMERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOORRAADCORRECTIESERIENUMMERS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVOORRAADCORRECTIESERIENUMMER.VOORRAADCORRECTIESERIENUMMERS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOORRAADCORRECTIESERIENUMMERS_Id' in table 'VOORRAADCORRECTIESERIENUMMER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVOORRAADCORRECTIESERIENUMMER.VOORRAADCORRECTIESERIENUMMERS_IdColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIE_KOPRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIE_KOPRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIE_KOPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIE_KOPRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIE_REGELSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIE_REGELSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIE_REGELSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIE_REGELSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIEREGELRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIEREGELRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIEREGELRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIEREGELRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIESERIENUMMERSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIESERIENUMMERSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIESERIENUMMERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIESERIENUMMERSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class VOORRAADCORRECTIESERIENUMMERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VOORRAADCORRECTIESERIENUMMERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As VOORRAADCORRECTIESERIENUMMERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As VOORRAADCORRECTIESERIENUMMERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
