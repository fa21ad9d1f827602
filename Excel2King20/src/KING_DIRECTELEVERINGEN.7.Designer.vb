Option Strict Off
Option Explicit On

Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIRECTELEVERINGKOPRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_BETALINGSCONDITIENull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSCONDITIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_AANGEMAAKTDOORNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTDOORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_AANGEMAAKTDOORNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTDOORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_AANGEMAAKTOPNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_AANGEMAAKTOPNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_OMSCHRIJVINGNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_OMSCHRIJVINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_OMSCHRIJVINGNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_OMSCHRIJVINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_PAKBONNUMMERLEVERANCIERNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_PAKBONNUMMERLEVERANCIERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_PAKBONNUMMERLEVERANCIERNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_PAKBONNUMMERLEVERANCIERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_OPMERKINGNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_OPMERKINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_OPMERKINGNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_OPMERKINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_FACTUURBOEKINGMAKENNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURBOEKINGMAKENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_FACTUURBOEKINGMAKENNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURBOEKINGMAKENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_FACTUURNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_FACTUURNUMMERNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_FACTUURDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURDATUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_FACTUURDATUMNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURDATUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_VERVALDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_VERVALDATUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_VERVALDATUMNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_VERVALDATUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_BETALINGSKENMERKNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSKENMERKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_BETALINGSKENMERKNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSKENMERKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIRECTELEVERING_IdNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIRECTELEVERING_IdNull()
            Me(Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DIRECTELEVERINGREGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIRECTELEVERINGREGELS As DIRECTELEVERINGREGELSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGREGELS = CType(Me.Table,DIRECTELEVERINGREGELSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGREGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERINGREGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERINGREGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERING_Id' in table 'DIRECTELEVERINGREGELS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGRow() As DIRECTELEVERINGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DIRECTELEVERING_DIRECTELEVERINGREGELS")),DIRECTELEVERINGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DIRECTELEVERING_DIRECTELEVERINGREGELS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIRECTELEVERING_IdNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIRECTELEVERING_IdNull()
            Me(Me.tableDIRECTELEVERINGREGELS.DIRECTELEVERING_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDIRECTELEVERINGREGELRows() As DIRECTELEVERINGREGELRow()
            If (Me.Table.ChildRelations("DIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL") Is Nothing) Then
                Return New DIRECTELEVERINGREGELRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DIRECTELEVERINGREGELS_DIRECTELEVERINGREGEL")),DIRECTELEVERINGREGELRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIRECTELEVERINGREGELRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIRECTELEVERINGREGEL As DIRECTELEVERINGREGELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGREGEL = CType(Me.Table,DIRECTELEVERINGREGELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_SOORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_SOORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_SOORT' in table 'DIRECTELEVERINGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_SOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_ARTIKELNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_ARTIKELNUMMER' in table 'DIRECTELEVERINGREGEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_ARTIKELEANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELEANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_ARTIKELEANCODE' in table 'DIRECTELEVERINGREGEL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELEANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_ARTIKELNUMMERLEVERANCIER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELNUMMERLEVERANCIERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_ARTIKELNUMMERLEVERANCIER' in table 'DIRECTELEVERINGREG"& _ 
                            "EL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_ARTIKELNUMMERLEVERANCIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_BESTELNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_BESTELNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_BESTELNUMMER' in table 'DIRECTELEVERINGREGEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_BESTELNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_BESTELREGELNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_BESTELREGELNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_BESTELREGELNUMMER' in table 'DIRECTELEVERINGREGEL' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_BESTELREGELNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_PARTIJNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_PARTIJNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_PARTIJNUMMER' in table 'DIRECTELEVERINGREGEL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_PARTIJNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_INKOOPEENHEID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_INKOOPEENHEIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_INKOOPEENHEID' in table 'DIRECTELEVERINGREGEL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_INKOOPEENHEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_VOORRAADEENHEDENININKOOPEENHEID() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_VOORRAADEENHEDENININKOOPEENHEIDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_VOORRAADEENHEDENININKOOPEENHEID' in table 'DIRECTELEVER"& _ 
                            "INGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_VOORRAADEENHEDENININKOOPEENHEIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_AANTALONTVANGEN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_AANTALONTVANGENColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_AANTALONTVANGEN' in table 'DIRECTELEVERINGREGEL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_AANTALONTVANGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_INKOOPPRIJSPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_INKOOPPRIJSPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_INKOOPPRIJSPER' in table 'DIRECTELEVERINGREGEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_INKOOPPRIJSPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_PRIJS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_PRIJSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_PRIJS' in table 'DIRECTELEVERINGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_PRIJSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_KORTINGSBEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_KORTINGSBEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_KORTINGSBEDRAG' in table 'DIRECTELEVERINGREGEL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_KORTINGSBEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_KORTINGSPERCENTAGE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_KORTINGSPERCENTAGEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_KORTINGSPERCENTAGE' in table 'DIRECTELEVERINGREGEL' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_KORTINGSPERCENTAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_BTWCODE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_BTWCODEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_BTWCODE' in table 'DIRECTELEVERINGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_BTWCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_AANTALCORRECTIE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_AANTALCORRECTIEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_AANTALCORRECTIE' in table 'DIRECTELEVERINGREGEL' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_AANTALCORRECTIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLR_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGREGEL.DLR_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLR_OPMERKING' in table 'DIRECTELEVERINGREGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGREGEL.DLR_OPMERKINGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
