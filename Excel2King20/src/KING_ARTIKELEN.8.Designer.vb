Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKELRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_MEENEMENINBESTELADVIEZEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_MEENEMENINBESTELADVIEZENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MEENEMENINBESTELADVIEZEN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_MEENEMENINBESTELADVIEZENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_MEENEMENINPRODUCTIEADVIEZEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_MEENEMENINPRODUCTIEADVIEZENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MEENEMENINPRODUCTIEADVIEZEN' in table 'ARTIKEL' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_MEENEMENINPRODUCTIEADVIEZENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_KOSTPRIJSWIJZIGENBIJORDERINVOER() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KOSTPRIJSWIJZIGENBIJORDERINVOER' in table 'ARTIKEL' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_KOSTPRIJSWIJZIGENBIJORDERINVOERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_BESTELLENVIADIRECTEINKOOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_BESTELLENVIADIRECTEINKOOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BESTELLENVIADIRECTEINKOOP' in table 'ARTIKEL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_BESTELLENVIADIRECTEINKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_OMSCHRIJVINGVERKOOPORDEROVERNEMENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_OMSCHRIJVINGVERKOOPORDEROVERNEMEN' in table 'ARTIKEL' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_OMSCHRIJVINGVERKOOPORDEROVERNEMENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_BESTELLENVOORDIRECTELEVERING() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_BESTELLENVOORDIRECTELEVERINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BESTELLENVOORDIRECTELEVERING' in table 'ARTIKEL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_BESTELLENVOORDIRECTELEVERINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_WEBARTIKEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_WEBARTIKELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBARTIKEL' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_WEBARTIKELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_WEBBESTELGROOTTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_WEBBESTELGROOTTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBBESTELGROOTTE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_WEBBESTELGROOTTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_WEBLEVERTIJD() As Long
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_WEBLEVERTIJDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBLEVERTIJD' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_WEBLEVERTIJDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_WEBTONENVANAF() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_WEBTONENVANAFColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBTONENVANAF' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_WEBTONENVANAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_WEBTONENTM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_WEBTONENTMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_WEBTONENTM' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_WEBTONENTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_AFBEELDINGKLEIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_AFBEELDINGKLEINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_AFBEELDINGKLEIN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_AFBEELDINGKLEINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_AFBEELDINGGROOT() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_AFBEELDINGGROOTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_AFBEELDINGGROOT' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_AFBEELDINGGROOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_AFBEELDINGKLEIN_BESTANDSINHOUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_AFBEELDINGKLEIN_BESTANDSINHOUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_AFBEELDINGKLEIN_BESTANDSINHOUD' in table 'ARTIKEL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_AFBEELDINGKLEIN_BESTANDSINHOUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_AFBEELDINGGROOT_BESTANDSINHOUD() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_AFBEELDINGGROOT_BESTANDSINHOUDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_AFBEELDINGGROOT_BESTANDSINHOUD' in table 'ARTIKEL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_AFBEELDINGGROOT_BESTANDSINHOUDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_REGISTREREN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_REGISTRERENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_REGISTREREN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_REGISTRERENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM_TEKST_VOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_TEKST_VOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM_TEKST_VOOR' in table 'ARTIKEL' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_TEKST_VOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM_VOLGNR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_VOLGNRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM_VOLGNR' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_VOLGNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM_UITVULLEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_UITVULLENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM_UITVULLEN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_UITVULLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM_LENGTE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_LENGTEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM_LENGTE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_LENGTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_AUTO_NUM_TEKST_ACHTER() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_TEKST_ACHTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_AUTO_NUM_TEKST_ACHTER' in table 'ARTIKEL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_AUTO_NUM_TEKST_ACHTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOER' in table 'ARTIKEL' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_VERPLICHT_BIJ_ORDERINVOERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_KOSTPRIJS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_KOSTPRIJSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_KOSTPRIJS' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_KOSTPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULT' in table 'ARTIKEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_KOSTPRIJS_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_VERKOOPPRIJS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_VERKOOPPRIJSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_VERKOOPPRIJS' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_VERKOOPPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULT' in table 'ARTIKEL' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_VERKOOPPRIJS_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_TEKSTOPFACTUUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_TEKSTOPFACTUURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_TEKSTOPFACTUUR' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_TEKSTOPFACTUURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULT' in table 'ARTIKEL' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_APARTE_TEKSTOPFACTUUR_DEFAULTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_CONTROLE_OUDERDOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_CONTROLE_OUDERDOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_CONTROLE_OUDERDOM' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_CONTROLE_OUDERDOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULT' in table 'ARTIKEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PARTIJ_CONTROLE_OUDERDOM_DEFAULTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
