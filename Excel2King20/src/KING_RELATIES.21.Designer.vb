Partial Public Class KING_RELATIES
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_CORRESPONDENTIEADRESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_STRAATNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_STRAATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_HUISNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_HUISNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_HUISNUMMERNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_HUISNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_POSTCODENull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_POSTCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_POSTCODENull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_POSTCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_WOONPLAATSNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_WOONPLAATSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_WOONPLAATSNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_WOONPLAATSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_LANDNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_LANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_LANDNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_LANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_EMAILNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_EMAILNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFOONNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFOONNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFOON2Null() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOON2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFOON2Null()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFOON2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_TELEFAXNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_TELEFAXNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_TELEFAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADR_EANNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADR_EANNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.ADR_EANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRELATIE_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRELATIE_IdNull()
            Me(Me.tableNAW_CORRESPONDENTIEADRES.RELATIE_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NAW_CONTACTPERSONENRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_CONTACTPERSONEN As NAW_CONTACTPERSONENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSONEN = CType(Me.Table,NAW_CONTACTPERSONENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSONEN.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIE_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RELATIE_Id' in table 'NAW_CONTACTPERSONEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RELATIERow() As RELATIERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RELATIE_NAW_CONTACTPERSONEN")),RELATIERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RELATIE_NAW_CONTACTPERSONEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRELATIE_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRELATIE_IdNull()
            Me(Me.tableNAW_CONTACTPERSONEN.RELATIE_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_CONTACTPERSOONRows() As NAW_CONTACTPERSOONRow()
            If (Me.Table.ChildRelations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON") Is Nothing) Then
                Return New NAW_CONTACTPERSOONRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON")),NAW_CONTACTPERSOONRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_CONTACTPERSOONRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_CONTACTPERSOON As NAW_CONTACTPERSOONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_CONTACTPERSOON = CType(Me.Table,NAW_CONTACTPERSOONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_NUMMER() As Long
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_NUMMERColumn),Long)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_NUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_ACHTERNAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_ACHTERNAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_ACHTERNAAM' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_ACHTERNAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VOORVOEGSEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_VOORVOEGSELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VOORVOEGSEL' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_VOORVOEGSELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VOORLETTERS() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_VOORLETTERSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VOORLETTERS' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_VOORLETTERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VOORNAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_VOORNAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VOORNAAM' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_VOORNAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_TITEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_TITELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_TITEL' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_TITELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_ACHTERVOEGSEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_ACHTERVOEGSELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_ACHTERVOEGSEL' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_ACHTERVOEGSELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_VOLLEDIGENAAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_VOLLEDIGENAAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_VOLLEDIGENAAM' in table 'NAW_CONTACTPERSOON' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_VOLLEDIGENAAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_GESLACHT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_GESLACHTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_GESLACHT' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_GESLACHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_TELEFOON() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFOONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_TELEFOON' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFOONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_TELEFOON2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFOON2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_TELEFOON2' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFOON2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_TELEFAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_TELEFAX' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_TELEFAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_EMAIL' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_NAAMINADRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINADRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_NAAMINADRES' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINADRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_NAAMINAANHEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINAANHEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_NAAMINAANHEF' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINAANHEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_NAAMINBRIEF() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINBRIEFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_NAAMINBRIEF' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_NAAMINBRIEFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CP_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.CP_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CP_OPMERKING' in table 'NAW_CONTACTPERSOON' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.CP_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSOON_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSOON_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSONEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_CONTACTPERSONEN_Id' in table 'NAW_CONTACTPERSOON' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_CONTACTPERSOON.NAW_CONTACTPERSONEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_CONTACTPERSONENRow() As NAW_CONTACTPERSONENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON")),NAW_CONTACTPERSONENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_CONTACTPERSONEN_NAW_CONTACTPERSOON"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCP_ACHTERNAAMNull() As Boolean
            Return Me.IsNull(Me.tableNAW_CONTACTPERSOON.CP_ACHTERNAAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCP_ACHTERNAAMNull()
            Me(Me.tableNAW_CONTACTPERSOON.CP_ACHTERNAAMColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
