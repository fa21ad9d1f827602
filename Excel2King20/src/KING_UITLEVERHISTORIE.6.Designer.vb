Partial Public Class KING_UITLEVERHISTORIE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAKBONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUITLEVERNUMMERNull()
            Me(Me.tablePAKBON.UITLEVERNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUITLEVERSOORTNull() As Boolean
            Return Me.IsNull(Me.tablePAKBON.UITLEVERSOORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUITLEVERSOORTNull()
            Me(Me.tablePAKBON.UITLEVERSOORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPAKBONNEN_IdNull() As Boolean
            Return Me.IsNull(Me.tablePAKBON.PAKBONNEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPAKBONNEN_IdNull()
            Me(Me.tablePAKBON.PAKBONNEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetORDERSRows() As ORDERSRow()
            If (Me.Table.ChildRelations("PAKBON_ORDERS") Is Nothing) Then
                Return New ORDERSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("PAKBON_ORDERS")),ORDERSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ORDERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDERS As ORDERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERS = CType(Me.Table,ORDERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERS_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERS.ORDERS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERS.ORDERS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERS.PAKBON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAKBON_Id' in table 'ORDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERS.PAKBON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAKBONRow() As PAKBONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("PAKBON_ORDERS")),PAKBONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("PAKBON_ORDERS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPAKBON_IdNull() As Boolean
            Return Me.IsNull(Me.tableORDERS.PAKBON_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPAKBON_IdNull()
            Me(Me.tableORDERS.PAKBON_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetORDERRows() As ORDERRow()
            If (Me.Table.ChildRelations("ORDERS_ORDER") Is Nothing) Then
                Return New ORDERRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ORDERS_ORDER")),ORDERRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ORDERRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDER As ORDERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDER = CType(Me.Table,ORDERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDER.ORDERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERNUMMER' in table 'ORDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDER.ORDERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDER_Id() As Integer
            Get
                Return CType(Me(Me.tableORDER.ORDER_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDER.ORDER_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDER.ORDERS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERS_Id' in table 'ORDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDER.ORDERS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERSRow() As ORDERSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ORDERS_ORDER")),ORDERSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ORDERS_ORDER"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsORDERNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableORDER.ORDERNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetORDERNUMMERNull()
            Me(Me.tableORDER.ORDERNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsORDERS_IdNull() As Boolean
            Return Me.IsNull(Me.tableORDER.ORDERS_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetORDERS_IdNull()
            Me(Me.tableORDER.ORDERS_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetORDERCOLLIRows() As ORDERCOLLIRow()
            If (Me.Table.ChildRelations("ORDER_ORDERCOLLI") Is Nothing) Then
                Return New ORDERCOLLIRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ORDER_ORDERCOLLI")),ORDERCOLLIRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ORDERCOLLIRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDERCOLLI As ORDERCOLLIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERCOLLI = CType(Me.Table,ORDERCOLLIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERCOLLI_Id() As Integer
            Get
                Return CType(Me(Me.tableORDERCOLLI.ORDERCOLLI_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableORDERCOLLI.ORDERCOLLI_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDER_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLI.ORDER_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDER_Id' in table 'ORDERCOLLI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLI.ORDER_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERRow() As ORDERRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ORDER_ORDERCOLLI")),ORDERRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ORDER_ORDERCOLLI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsORDER_IdNull() As Boolean
            Return Me.IsNull(Me.tableORDERCOLLI.ORDER_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetORDER_IdNull()
            Me(Me.tableORDERCOLLI.ORDER_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetORDERCOLLORows() As ORDERCOLLORow()
            If (Me.Table.ChildRelations("ORDERCOLLI_ORDERCOLLO") Is Nothing) Then
                Return New ORDERCOLLORow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ORDERCOLLI_ORDERCOLLO")),ORDERCOLLORow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ORDERCOLLORow
        Inherits Global.System.Data.DataRow
        
        Private tableORDERCOLLO As ORDERCOLLODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableORDERCOLLO = CType(Me.Table,ORDERCOLLODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_REGELNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_REGELNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_REGELNUMMER' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_REGELNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_TYPE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_TYPE_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_TYPE_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_TYPE_OMSCHRIJVING' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_TYPE_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_CODE_BIJ_VERVOERDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_CODE_BIJ_VERVOERDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_CODE_BIJ_VERVOERDER' in table 'ORDERCOLLO' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_CODE_BIJ_VERVOERDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_AANTAL() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_AANTALColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_AANTAL' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_AANTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_GEWICHT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_GEWICHTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_GEWICHT' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_GEWICHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_VOLUME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_VOLUMEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_VOLUME' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_HOOGTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_HOOGTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_HOOGTE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_HOOGTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_BREEDTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_BREEDTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_BREEDTE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_BREEDTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_DIEPTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_DIEPTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_DIEPTE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_DIEPTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_LENGTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_LENGTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_LENGTE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_LENGTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_LENGTE_EENHEID() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_LENGTE_EENHEIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_LENGTE_EENHEID' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_LENGTE_EENHEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_TRACKTRACE_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_TRACKTRACE_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_TRACKTRACE_CODE' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_TRACKTRACE_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_TRACKTRACE_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_TRACKTRACE_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_TRACKTRACE_URL' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_TRACKTRACE_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COLLO_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.COLLO_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLLO_OPMERKING' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.COLLO_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERCOLLI_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableORDERCOLLO.ORDERCOLLI_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERCOLLI_Id' in table 'ORDERCOLLO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERCOLLO.ORDERCOLLI_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORDERCOLLIRow() As ORDERCOLLIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ORDERCOLLI_ORDERCOLLO")),ORDERCOLLIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ORDERCOLLI_ORDERCOLLO"))
            End Set
        End Property
        
    End Class
    
End Class
