Option Strict Off
Option Explicit On

Partial Public Class KING_ARTIKELEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTIKELRow
        Inherits Global.System.Data.DataRow
        
        Private tableARTIKEL As ARTIKELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_DIMENSIE_BREEDTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_DIMENSIE_BREEDTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_DIMENSIE_BREEDTE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_DIMENSIE_BREEDTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_DIMENSIE_HOOGTE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_DIMENSIE_HOOGTEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_DIMENSIE_HOOGTE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_DIMENSIE_HOOGTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEWICHTPEREENHEID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEWICHTPEREENHEIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEWICHTPEREENHEID' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEWICHTPEREENHEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEWICHTPER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEWICHTPERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEWICHTPER' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEWICHTPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEWICHT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEWICHTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEWICHT' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEWICHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VOLUMEPEREENHEID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VOLUMEPEREENHEIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOLUMEPEREENHEID' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VOLUMEPEREENHEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VOLUMEPER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VOLUMEPERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOLUMEPER' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VOLUMEPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VOLUME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VOLUMEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOLUME' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_CBS_GOEDERENCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_CBS_GOEDERENCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_CBS_GOEDERENCODE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_CBS_GOEDERENCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_CBS_MAATSTAF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_CBS_MAATSTAFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_CBS_MAATSTAF' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_CBS_MAATSTAFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_BTWCODEINKOOP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_BTWCODEINKOOPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BTWCODEINKOOP' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_BTWCODEINKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_BTWCODEVERKOOP() As Long
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_BTWCODEVERKOOPColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BTWCODEVERKOOP' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_BTWCODEVERKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PRIJZENAUTOMATISCHBEREKENEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PRIJZENAUTOMATISCHBEREKENENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PRIJZENAUTOMATISCHBEREKENEN' in table 'ARTIKEL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PRIJZENAUTOMATISCHBEREKENENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_BEREKENPRIJS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_BEREKENPRIJSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_BEREKENPRIJS' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_BEREKENPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_MARGEBASIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_MARGEBASISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MARGEBASIS' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_MARGEBASISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_MARGEPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_MARGEPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_MARGEPERCENTAGE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_MARGEPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_PRIJSPER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_PRIJSPERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_PRIJSPER' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_PRIJSPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_KOSTPRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_KOSTPRIJSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KOSTPRIJS' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_KOSTPRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VERKOOPPRIJSINCLBTW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VERKOOPPRIJSINCLBTWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VERKOOPPRIJSINCLBTW' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VERKOOPPRIJSINCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VERKOOPPRIJSEXCLBTW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VERKOOPPRIJSEXCLBTWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VERKOOPPRIJSEXCLBTW' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VERKOOPPRIJSEXCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KORTINGSPERCENTAGE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_KORTINGSBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_KORTINGSBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_KORTINGSBEDRAG' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_KORTINGSBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_STAFFELTABEL() As String
            Get
                Return CType(Me(Me.tableARTIKEL.ART_STAFFELTABELColumn),String)
            End Get
            Set
                Me(Me.tableARTIKEL.ART_STAFFELTABELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_ADVIESPRIJSINCLBTW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_ADVIESPRIJSINCLBTWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ADVIESPRIJSINCLBTW' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_ADVIESPRIJSINCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_ADVIESPRIJSEXCLBTW() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_ADVIESPRIJSEXCLBTWColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_ADVIESPRIJSEXCLBTW' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_ADVIESPRIJSEXCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_TEKSTWIJZIGENBIJORDERINVOER() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_TEKSTWIJZIGENBIJORDERINVOERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_TEKSTWIJZIGENBIJORDERINVOER' in table 'ARTIKEL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_TEKSTWIJZIGENBIJORDERINVOERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VOORRAADEENHEID_EANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VOORRAADEENHEID_EANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOORRAADEENHEID_EANCODE' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VOORRAADEENHEID_EANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_OPMERKING' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VOORRAADARTIKEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VOORRAADARTIKELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VOORRAADARTIKEL' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VOORRAADARTIKELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEBLOKKEERDVOORVERKOOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORVERKOOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEBLOKKEERDVOORVERKOOP' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORVERKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEBLOKKEERDVOORINKOOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORINKOOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEBLOKKEERDVOORINKOOP' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORINKOOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORMAGAZIJNONTVANGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_GEBLOKKEERDVOORMAGAZIJNONTVANGST' in table 'ARTIKEL' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_GEBLOKKEERDVOORMAGAZIJNONTVANGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_VERKOOPMUTATIEBIJHOUDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_VERKOOPMUTATIEBIJHOUDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_VERKOOPMUTATIEBIJHOUDEN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_VERKOOPMUTATIEBIJHOUDENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ART_INKOOPMUTATIEBIJHOUDEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTIKEL.ART_INKOOPMUTATIEBIJHOUDENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ART_INKOOPMUTATIEBIJHOUDEN' in table 'ARTIKEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTIKEL.ART_INKOOPMUTATIEBIJHOUDENColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
