Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_SELECTIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_SELECTIES As NAW_SELECTIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_SELECTIES_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.NAW_SELECTIES_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_SELECTIES.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_SELECTIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_SELECTIES.CREDITEUR_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEURRow() As CREDITEURRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CREDITEUR_NAW_SELECTIES")),CREDITEURRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CREDITEUR_NAW_SELECTIES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactionNull() As Boolean
            Return Me.IsNull(Me.tableNAW_SELECTIES.actionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactionNull()
            Me(Me.tableNAW_SELECTIES.actionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREDITEUR_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_SELECTIES.CREDITEUR_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREDITEUR_IdNull()
            Me(Me.tableNAW_SELECTIES.CREDITEUR_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_SELECTIERows() As NAW_SELECTIERow()
            If (Me.Table.ChildRelations("NAW_SELECTIES_NAW_SELECTIE") Is Nothing) Then
                Return New NAW_SELECTIERow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_SELECTIES_NAW_SELECTIE")),NAW_SELECTIERow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NAW_SELECTIERow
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
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_BANKREKENINGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEURRow() As CREDITEURRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CREDITEUR_NAW_BANKREKENINGEN")),CREDITEURRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CREDITEUR_NAW_BANKREKENINGEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREDITEUR_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREDITEUR_IdNull()
            Me(Me.tableNAW_BANKREKENINGEN.CREDITEUR_IdColumn) = Global.System.Convert.DBNull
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_REKENINGHOUDER' in table 'NAW_BANKREKENING' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISDEFAULTREKENING' in table 'NAW_BANKREKENING' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ISDEFAULTREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ISBETALINGSOPDRACHTENREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ISBETALINGSOPDRACHTENREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISBETALINGSOPDRACHTENREKENING' in table 'NAW_BANKREKENI"& _ 
                            "NG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_ISBETALINGSOPDRACHTENREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_ISZUIVEREREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_ISZUIVEREREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISZUIVEREREKENING' in table 'NAW_BANKREKENING' is DBNu"& _ 
                            "ll.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_ISBINNENLAND' in table 'NAW_BANKREKENING' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORNAAM' in table 'NAW_BANKREKENING' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORADRES' in table 'NAW_BANKREKENING' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORPOSTCODE' in table 'NAW_BANKREKENING' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORPLAATS' in table 'NAW_BANKREKENING' is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KANTOORLANDCODE' in table 'NAW_BANKREKENING' is DBNull"& _ 
                            ".", e)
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
        Public Property BANK_SOORTOPDRACHT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_SOORTOPDRACHTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_SOORTOPDRACHT' in table 'NAW_BANKREKENING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_SOORTOPDRACHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_SOORTUITVOERING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_SOORTUITVOERINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_SOORTUITVOERING' in table 'NAW_BANKREKENING' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_SOORTUITVOERINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BANK_KOSTENBINNENLAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_BANKREKENING.BANK_KOSTENBINNENLANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BANK_KOSTENBINNENLAND' in table 'NAW_BANKREKENING' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_BANKREKENING.BANK_KOSTENBINNENLANDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
