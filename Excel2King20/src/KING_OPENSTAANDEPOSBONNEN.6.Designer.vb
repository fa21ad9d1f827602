Option Strict Off
Option Explicit On

Partial Public Class KING_OPENSTAANDEPOSBONNEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class POSBONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPOSKOPRows() As POSKOPRow()
            If (Me.Table.ChildRelations("POSBON_POSKOP") Is Nothing) Then
                Return New POSKOPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("POSBON_POSKOP")),POSKOPRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPOSREGELSRows() As POSREGELSRow()
            If (Me.Table.ChildRelations("POSBON_POSREGELS") Is Nothing) Then
                Return New POSREGELSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("POSBON_POSREGELS")),POSREGELSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class POSKOPRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOSKOP As POSKOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOSKOP = CType(Me.Table,POSKOPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POK_BONNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POK_BONNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POK_BONNUMMER' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POK_BONNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POK_BONDATUMTIJD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POK_BONDATUMTIJDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POK_BONDATUMTIJD' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POK_BONDATUMTIJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POK_DEBITEURNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POK_DEBITEURNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POK_DEBITEURNUMMER' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POK_DEBITEURNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POK_VERKOPERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POK_VERKOPERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POK_VERKOPERNUMMER' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POK_VERKOPERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POK_BONINCLUSIEFBTW() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POK_BONINCLUSIEFBTWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POK_BONINCLUSIEFBTW' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POK_BONINCLUSIEFBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOSKOP.POSBON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSBON_Id' in table 'POSKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSKOP.POSBON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBONRow() As POSBONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("POSBON_POSKOP")),POSBONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("POSBON_POSKOP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOK_BONNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POK_BONNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOK_BONNUMMERNull()
            Me(Me.tablePOSKOP.POK_BONNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOK_BONDATUMTIJDNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POK_BONDATUMTIJDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOK_BONDATUMTIJDNull()
            Me(Me.tablePOSKOP.POK_BONDATUMTIJDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOK_DEBITEURNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POK_DEBITEURNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOK_DEBITEURNUMMERNull()
            Me(Me.tablePOSKOP.POK_DEBITEURNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOK_VERKOPERNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POK_VERKOPERNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOK_VERKOPERNUMMERNull()
            Me(Me.tablePOSKOP.POK_VERKOPERNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOK_BONINCLUSIEFBTWNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POK_BONINCLUSIEFBTWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOK_BONINCLUSIEFBTWNull()
            Me(Me.tablePOSKOP.POK_BONINCLUSIEFBTWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOSBON_IdNull() As Boolean
            Return Me.IsNull(Me.tablePOSKOP.POSBON_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSBON_IdNull()
            Me(Me.tablePOSKOP.POSBON_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class POSREGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOSREGELS As POSREGELSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOSREGELS = CType(Me.Table,POSREGELSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tablePOSREGELS.POSREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePOSREGELS.POSREGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBON_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGELS.POSBON_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSBON_Id' in table 'POSREGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGELS.POSBON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSBONRow() As POSBONRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("POSBON_POSREGELS")),POSBONRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("POSBON_POSREGELS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOSBON_IdNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGELS.POSBON_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOSBON_IdNull()
            Me(Me.tablePOSREGELS.POSBON_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetPOSREGELRows() As POSREGELRow()
            If (Me.Table.ChildRelations("POSREGELS_POSREGEL") Is Nothing) Then
                Return New POSREGELRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("POSREGELS_POSREGEL")),POSREGELRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class POSREGELRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOSREGEL As POSREGELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOSREGEL = CType(Me.Table,POSREGELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_SOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_SOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_SOORT' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_SOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_ARTIKELNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_ARTIKELNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_ARTIKELNUMMER' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_ARTIKELNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_PARTIJNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_PARTIJNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_PARTIJNUMMER' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_PARTIJNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_SERIENUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_SERIENUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_SERIENUMMER' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_SERIENUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_TEKST() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_TEKSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_TEKST' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_TEKSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_AANTALBESTELD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_AANTALBESTELDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_AANTALBESTELD' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_AANTALBESTELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_PRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_PRIJSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_PRIJS' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_PRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_KORTINGISPERCENTAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_KORTINGISPERCENTAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_KORTINGISPERCENTAGE' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_KORTINGISPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_KORTING() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_KORTINGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_KORTING' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_KORTINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POR_BTWCODE() As Long
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POR_BTWCODEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POR_BTWCODE' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POR_BTWCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSREGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOSREGEL.POSREGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSREGELS_Id' in table 'POSREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOSREGEL.POSREGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POSREGELSRow() As POSREGELSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("POSREGELS_POSREGEL")),POSREGELSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("POSREGELS_POSREGEL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_SOORTNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_SOORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOR_SOORTNull()
            Me(Me.tablePOSREGEL.POR_SOORTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_ARTIKELNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_ARTIKELNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOR_ARTIKELNUMMERNull()
            Me(Me.tablePOSREGEL.POR_ARTIKELNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_PARTIJNUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_PARTIJNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOR_PARTIJNUMMERNull()
            Me(Me.tablePOSREGEL.POR_PARTIJNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_SERIENUMMERNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_SERIENUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOR_SERIENUMMERNull()
            Me(Me.tablePOSREGEL.POR_SERIENUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_TEKSTNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_TEKSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOR_TEKSTNull()
            Me(Me.tablePOSREGEL.POR_TEKSTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOR_AANTALBESTELDNull() As Boolean
            Return Me.IsNull(Me.tablePOSREGEL.POR_AANTALBESTELDColumn)
        End Function
        
    End Class
    
End Class
