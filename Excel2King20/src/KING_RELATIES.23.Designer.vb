Option Strict Off
Option Explicit On

Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_SELECTIERow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_SELECTIE As NAW_SELECTIEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_SELECTIE = CType(Me.Table,NAW_SELECTIEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_SELECTIECODE() As String
            Get
                Return CType(Me(Me.tableNAW_SELECTIE.NAW_SELECTIECODEColumn),String)
            End Get
            Set
                Me(Me.tableNAW_SELECTIE.NAW_SELECTIECODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_SELECTIESRow() As NAW_SELECTIESRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_SELECTIES_NAW_SELECTIE")),NAW_SELECTIESRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_SELECTIES_NAW_SELECTIE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_SELECTIES_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_SELECTIES_IdNull()
            Me(Me.tableNAW_SELECTIE.NAW_SELECTIES_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NAW_BANKREKENINGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_BANKREKENINGEN As NAW_BANKREKENINGENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_BANKREKENINGEN = CType(Me.Table,NAW_BANKREKENINGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BANKREKENINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_BANKREKENINGEN.NAW_BANKREKENINGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_BANKREKENINGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIERow() As RELATIERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RELATIE_NAW_BANKREKENINGEN")),RELATIERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RELATIE_NAW_BANKREKENINGEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRELATIE_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRELATIE_IdNull()
            Me(Me.tableNAW_BANKREKENINGEN.RELATIE_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_BANKREKENINGRows() As NAW_BANKREKENINGRow()
            If (Me.Table.ChildRelations("NAW_BANKREKENINGEN_NAW_BANKREKENING") Is Nothing) Then
                Return New NAW_BANKREKENINGRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_BANKREKENINGEN_NAW_BANKREKENING")),NAW_BANKREKENINGRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_BANKREKENINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_BANKREKENING As NAW_BANKREKENINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_BANKREKENING = CType(Me.Table,NAW_BANKREKENINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_REKENINGNUMMER() As String
            Get
                Return CType(Me(Me.tableNAW_BANKREKENING.BANK_REKENINGNUMMERColumn),String)
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_REKENINGNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_REKENINGHOUDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_REKENINGHOUDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_REKENINGHOUDER' in table 'NAW_BANKREKENING' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_REKENINGHOUDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ADRES' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_POSTCODE' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_WOONPLAATS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_WOONPLAATSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_WOONPLAATS' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_WOONPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_LANDCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_LANDCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_LANDCODE' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_LANDCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ISDEFAULTREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ISDEFAULTREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISDEFAULTREKENING' in table 'NAW_BANKREKENING' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ISDEFAULTREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ISZUIVEREREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ISZUIVEREREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISZUIVEREREKENING' in table 'NAW_BANKREKENING' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ISZUIVEREREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ISBINNENLAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ISBINNENLANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISBINNENLAND' in table 'NAW_BANKREKENING' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ISBINNENLANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_BIC' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_BICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KANTOORNAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KANTOORNAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORNAAM' in table 'NAW_BANKREKENING' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KANTOORNAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KANTOORADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KANTOORADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORADRES' in table 'NAW_BANKREKENING' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KANTOORADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KANTOORPOSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KANTOORPOSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORPOSTCODE' in table 'NAW_BANKREKENING' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KANTOORPOSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KANTOORPLAATS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KANTOORPLAATSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORPLAATS' in table 'NAW_BANKREKENING' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KANTOORPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KANTOORLANDCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KANTOORLANDCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORLANDCODE' in table 'NAW_BANKREKENING' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KANTOORLANDCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_OPMERKING' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BANKREKENINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BANKREKENINGEN_Id' in table 'NAW_BANKREKENING' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.NAW_BANKREKENINGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BANKREKENINGENRow() As NAW_BANKREKENINGENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_BANKREKENINGEN_NAW_BANKREKENING")),NAW_BANKREKENINGENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_BANKREKENINGEN_NAW_BANKREKENING"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_REKENINGHOUDERNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_REKENINGHOUDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_REKENINGHOUDERNull()
            Me(Me.tableNAW_BANKREKENING.BANK_REKENINGHOUDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_ADRESNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_ADRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_ADRESNull()
            Me(Me.tableNAW_BANKREKENING.BANK_ADRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_POSTCODENull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_POSTCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_POSTCODENull()
            Me(Me.tableNAW_BANKREKENING.BANK_POSTCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_WOONPLAATSNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_WOONPLAATSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_WOONPLAATSNull()
            Me(Me.tableNAW_BANKREKENING.BANK_WOONPLAATSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_LANDCODENull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_LANDCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_LANDCODENull()
            Me(Me.tableNAW_BANKREKENING.BANK_LANDCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_ISDEFAULTREKENINGNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_ISDEFAULTREKENINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_ISDEFAULTREKENINGNull()
            Me(Me.tableNAW_BANKREKENING.BANK_ISDEFAULTREKENINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_ISZUIVEREREKENINGNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_ISZUIVEREREKENINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_ISZUIVEREREKENINGNull()
            Me(Me.tableNAW_BANKREKENING.BANK_ISZUIVEREREKENINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_ISBINNENLANDNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_ISBINNENLANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_ISBINNENLANDNull()
            Me(Me.tableNAW_BANKREKENING.BANK_ISBINNENLANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_BICNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_BICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBANK_BICNull()
            Me(Me.tableNAW_BANKREKENING.BANK_BICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBANK_KANTOORNAAMNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENING.BANK_KANTOORNAAMColumn)
        End Function
        
    End Class
    
End Class
