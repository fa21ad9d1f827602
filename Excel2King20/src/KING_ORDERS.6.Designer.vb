Option Strict Off
Option Explicit On

Partial Public Class KING_ORDERS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ORDERKOPRow
        Inherits Global.System.Data.DataRow
        
        Private tableORDERKOP As ORDERKOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_INKOOPCOMBINATIE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_INKOOPCOMBINATIEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_INKOOPCOMBINATIE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_INKOOPCOMBINATIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEURNUMMERFACTUUR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEURNUMMERFACTUURColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEURNUMMERFACTUUR' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEURNUMMERFACTUURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEUREANCODEFACTUUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEFACTUURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEUREANCODEFACTUUR' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEFACTUURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEURNUMMEROMZET() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEURNUMMEROMZETColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEURNUMMEROMZET' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEURNUMMEROMZETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEUREANCODEOMZET() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEOMZETColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEUREANCODEOMZET' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEOMZETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEURNUMMERPRIJZEN() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEURNUMMERPRIJZENColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEURNUMMERPRIJZEN' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEURNUMMERPRIJZENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEBITEUREANCODEPRIJZEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEPRIJZENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEBITEUREANCODEPRIJZEN' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEBITEUREANCODEPRIJZENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_FACTUURADRESSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_FACTUURADRESSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_FACTUURADRESSOORT' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_FACTUURADRESSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_FACTUURADRESEANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_FACTUURADRESEANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_FACTUURADRESEANCODE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_FACTUURADRESEANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_VERZENDADRESSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_VERZENDADRESSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VERZENDADRESSOORT' in table 'ORDERKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_VERZENDADRESSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_VERZENDADRESNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_VERZENDADRESNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VERZENDADRESNUMMER' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_VERZENDADRESNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_VERZENDADRESEANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_VERZENDADRESEANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VERZENDADRESEANCODE' in table 'ORDERKOP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_VERZENDADRESEANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_EINDBESTEMMINGSOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGSOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_EINDBESTEMMINGSOORT' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_EINDBESTEMMINGADRESNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGADRESNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_EINDBESTEMMINGADRESNUMMER' in table 'ORDERKOP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGADRESNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_EINDBESTEMMINGADRESEANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGADRESEANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_EINDBESTEMMINGADRESEANCODE' in table 'ORDERKOP' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_EINDBESTEMMINGADRESEANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_PRIJZENINEXBTW() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_PRIJZENINEXBTWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_PRIJZENINEXBTW' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_PRIJZENINEXBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_VERZAMELLIJST() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_VERZAMELLIJSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VERZAMELLIJST' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_VERZAMELLIJSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_DEELLEVERING_TOEGESTAAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_DEELLEVERING_TOEGESTAANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_DEELLEVERING_TOEGESTAAN' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_DEELLEVERING_TOEGESTAANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_APARTEFACTUUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_APARTEFACTUURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_APARTEFACTUUR' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_APARTEFACTUURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_KORTINGSPERCENTAGE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_MAGAZIJN() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_MAGAZIJNColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_MAGAZIJN' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_MAGAZIJNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_VALUTACODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_VALUTACODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_VALUTACODE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_VALUTACODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_BETALINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_BETALINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_BETALINGSCONDITIE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_BETALINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_LEVERINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_LEVERINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_LEVERINGSCONDITIE' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_LEVERINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_KOSTENPLAATS() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_KOSTENPLAATSColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_KOSTENPLAATS' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_KOSTENPLAATSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_KOSTENDRAGER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_KOSTENDRAGERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_KOSTENDRAGER' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_KOSTENDRAGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_INCASSOREKENING() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_INCASSOREKENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_INCASSOREKENING' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_INCASSOREKENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_EDIORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_EDIORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_EDIORDER' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_EDIORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_EDIBUFFER() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_EDIBUFFERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_EDIBUFFER' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_EDIBUFFERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_MEENEMENINCBSAANGIFTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_MEENEMENINCBSAANGIFTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_MEENEMENINCBSAANGIFTE' in table 'ORDERKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_MEENEMENINCBSAANGIFTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_CBSGOEDERENSTROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_CBSGOEDERENSTROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_CBSGOEDERENSTROOM' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_CBSGOEDERENSTROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_CBSSTATISCHSTELSEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_CBSSTATISCHSTELSELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_CBSSTATISCHSTELSEL' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_CBSSTATISCHSTELSELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_CBSLANDBESTEMMING() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_CBSLANDBESTEMMINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_CBSLANDBESTEMMING' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_CBSLANDBESTEMMINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ORK_CBSVERKEERSGEBIED() As String
            Get
                Try 
                    Return CType(Me(Me.tableORDERKOP.ORK_CBSVERKEERSGEBIEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORK_CBSVERKEERSGEBIED' in table 'ORDERKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableORDERKOP.ORK_CBSVERKEERSGEBIEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
