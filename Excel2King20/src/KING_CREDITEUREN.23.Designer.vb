Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CREDITEURRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_KVKNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_KVKNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_KVKNUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_KVKNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_OPMERKING' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_WEBSITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_WEBSITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_WEBSITE' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_WEBSITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOPGEGEVENSBIJHOUDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOPGEGEVENSBIJHOUDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOPGEGEVENSBIJHOUDEN' in table 'CREDITEUR' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOPGEGEVENSBIJHOUDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BLOKKERENVOORBESTELLEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BLOKKERENVOORBESTELLENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BLOKKERENVOORBESTELLEN' in table 'CREDITEUR' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BLOKKERENVOORBESTELLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELADRESSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELADRESSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELADRESSOORT' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELADRESSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELADRESNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELADRESNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELADRESNUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELADRESNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOPERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOPERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOPERNUMMER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOPERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_MINIMUMBESTELBEDRAG_VALUTACODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_MINIMUMBESTELBEDRAG_VALUTACODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_MINIMUMBESTELBEDRAG_VALUTACODE' in table 'CREDITEUR'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_MINIMUMBESTELBEDRAG_VALUTACODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_MINIMUMBESTELBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_MINIMUMBESTELBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_MINIMUMBESTELBEDRAG' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_MINIMUMBESTELBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELKOSTEN_VALUTACODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_VALUTACODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELKOSTEN_VALUTACODE' in table 'CREDITEUR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_VALUTACODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELKOSTEN_BEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_BEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELKOSTEN_BEDRAG' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_BEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELKOSTEN_VANAFBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_VANAFBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELKOSTEN_VANAFBEDRAG' in table 'CREDITEUR' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_VANAFBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_BESTELKOSTEN_TMBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_TMBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_BESTELKOSTEN_TMBEDRAG' in table 'CREDITEUR' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_BESTELKOSTEN_TMBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_LEVERTIJDINDAGEN() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_LEVERTIJDINDAGENColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_LEVERTIJDINDAGEN' in table 'CREDITEUR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_LEVERTIJDINDAGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_KWALITEIT() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_KWALITEITColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_KWALITEIT' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_KWALITEITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOPPRIJSPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOPPRIJSPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOPPRIJSPER' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOPPRIJSPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_KORTINGSPERCENTAGE' in table 'CREDITEUR' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_BEREKENINGKOSTPRIJS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_BEREKENINGKOSTPRIJSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_BEREKENINGKOSTPRIJS' in table 'CREDITEUR' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_BEREKENINGKOSTPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_KOSTPRIJSFACTOR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_KOSTPRIJSFACTORColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_KOSTPRIJSFACTOR' in table 'CREDITEUR' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_KOSTPRIJSFACTORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAAN' in table 'CREDITEUR"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_DIRECTE_LEVERING_TOEGESTAANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING() As String
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERING' in table 'CR"& _ 
                            "EDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.NAW_INKOOP_EENHEDEN_DEFAULT_DIRECTE_LEVERINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUR_Id() As Integer
            Get
                Return CType(Me(Me.tableCREDITEUR.CREDITEUR_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCREDITEUR.CREDITEUR_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUREN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCREDITEUR.CREDITEUREN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUREN_Id' in table 'CREDITEUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCREDITEUR.CREDITEUREN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEURENRow() As CREDITEURENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CREDITEUREN_CREDITEUR")),CREDITEURENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CREDITEUREN_CREDITEUR"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_NUMMERNull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_NUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_NUMMERNull()
            Me(Me.tableCREDITEUR.NAW_NUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_ZOEKCODENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_ZOEKCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_ZOEKCODENull()
            Me(Me.tableCREDITEUR.NAW_ZOEKCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_BETALINGSCONDITIENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_BETALINGSCONDITIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_BETALINGSCONDITIENull()
            Me(Me.tableCREDITEUR.NAW_BETALINGSCONDITIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_LEVERINGSCONDITIENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_LEVERINGSCONDITIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_LEVERINGSCONDITIENull()
            Me(Me.tableCREDITEUR.NAW_LEVERINGSCONDITIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_VALUTACODENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_VALUTACODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_VALUTACODENull()
            Me(Me.tableCREDITEUR.NAW_VALUTACODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_BTWCODENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_BTWCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_BTWCODENull()
            Me(Me.tableCREDITEUR.NAW_BTWCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_TAALCODENull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_TAALCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_TAALCODENull()
            Me(Me.tableCREDITEUR.NAW_TAALCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_KREDIETLIMIETNull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_KREDIETLIMIETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_KREDIETLIMIETNull()
            Me(Me.tableCREDITEUR.NAW_KREDIETLIMIETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_TEGENREKENINGNull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_TEGENREKENINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_TEGENREKENINGNull()
            Me(Me.tableCREDITEUR.NAW_TEGENREKENINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_BTWNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_BTWNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_BTWNUMMERNull()
            Me(Me.tableCREDITEUR.NAW_BTWNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_ONSDEBITEURNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableCREDITEUR.NAW_ONSDEBITEURNUMMERColumn)
        End Function
        
    End Class
    
End Class
