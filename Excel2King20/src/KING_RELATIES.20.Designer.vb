Option Strict Off
Option Explicit On

Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_VESTIGINGADRESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_EMAIL' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOON2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON2' in table 'NAW_VESTIGINGADRES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOON2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFAX' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_EAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.ADR_EANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_EAN' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.ADR_EANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_VESTIGINGADRES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIERow() As RELATIERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RELATIE_NAW_VESTIGINGADRES")),RELATIERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RELATIE_NAW_VESTIGINGADRES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_NAAM1Null() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_NAAM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_NAAM1Null()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_NAAM2Null() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_NAAM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_NAAM2Null()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_NAAM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_STRAATNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_STRAATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_STRAATNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_STRAATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_HUISNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_HUISNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_HUISNUMMERNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_HUISNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_POSTCODENull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_POSTCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_POSTCODENull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_POSTCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_WOONPLAATSNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_WOONPLAATSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_WOONPLAATSNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_WOONPLAATSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_LANDNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_LANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_LANDNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_LANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_EMAILNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFOONNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFOONNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFOON2Null() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOON2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFOON2Null()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFOON2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFAXNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_TELEFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFAXNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_TELEFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_EANNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.ADR_EANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_EANNull()
            Me(Me.tableNAW_VESTIGINGADRES.ADR_EANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRELATIE_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRELATIE_IdNull()
            Me(Me.tableNAW_VESTIGINGADRES.RELATIE_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_CORRESPONDENTIEADRESRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_CORRESPONDENTIEADRES As NAW_CORRESPONDENTIEADRESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CORRESPONDENTIEADRES = CType(Me.Table,NAW_CORRESPONDENTIEADRESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM1' in table 'NAW_CORRESPONDENTIEADRES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_NAAM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_NAAM2' in table 'NAW_CORRESPONDENTIEADRES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_STRAAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_STRAATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_STRAAT' in table 'NAW_CORRESPONDENTIEADRES' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_STRAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_HUISNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_HUISNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_HUISNUMMER' in table 'NAW_CORRESPONDENTIEADRES' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_HUISNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_POSTCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_POSTCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_POSTCODE' in table 'NAW_CORRESPONDENTIEADRES' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_POSTCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_WOONPLAATS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_WOONPLAATSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_WOONPLAATS' in table 'NAW_CORRESPONDENTIEADRES' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_WOONPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_LAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_LANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_LAND' in table 'NAW_CORRESPONDENTIEADRES' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_LANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_EMAIL' in table 'NAW_CORRESPONDENTIEADRES' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON' in table 'NAW_CORRESPONDENTIEADRES' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFOON2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOON2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFOON2' in table 'NAW_CORRESPONDENTIEADRES' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOON2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_TELEFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_TELEFAX' in table 'NAW_CORRESPONDENTIEADRES' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADR_EAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADR_EAN' in table 'NAW_CORRESPONDENTIEADRES' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_CORRESPONDENTIEADRES' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIERow() As RELATIERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RELATIE_NAW_CORRESPONDENTIEADRES")),RELATIERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RELATIE_NAW_CORRESPONDENTIEADRES"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_NAAM1Null() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_NAAM1Null()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_NAAM2Null() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_NAAM2Null()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_NAAM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_STRAATNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_STRAATColumn)
        End Function
        
    End Class
    
End Class
