Partial Public Class KING_DIRECTELEVERINGEN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DIRECTELEVERINGENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGEN = CType(Me.Table,DIRECTELEVERINGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableDIRECTELEVERINGEN.DIRECTELEVERINGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGEN.DIRECTELEVERINGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDIRECTELEVERINGRows() As DIRECTELEVERINGRow()
            If (Me.Table.ChildRelations("DIRECTELEVERINGEN_DIRECTELEVERING") Is Nothing) Then
                Return New DIRECTELEVERINGRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DIRECTELEVERINGEN_DIRECTELEVERING")),DIRECTELEVERINGRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DIRECTELEVERINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIRECTELEVERING As DIRECTELEVERINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERING = CType(Me.Table,DIRECTELEVERINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERING_Id() As Integer
            Get
                Return CType(Me(Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDIRECTELEVERING.DIRECTELEVERING_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERINGEN_Id' in table 'DIRECTELEVERING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGENRow() As DIRECTELEVERINGENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DIRECTELEVERINGEN_DIRECTELEVERING")),DIRECTELEVERINGENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DIRECTELEVERINGEN_DIRECTELEVERING"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIRECTELEVERINGEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIRECTELEVERINGEN_IdNull()
            Me(Me.tableDIRECTELEVERING.DIRECTELEVERINGEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDIRECTELEVERINGKOPRows() As DIRECTELEVERINGKOPRow()
            If (Me.Table.ChildRelations("DIRECTELEVERING_DIRECTELEVERINGKOP") Is Nothing) Then
                Return New DIRECTELEVERINGKOPRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DIRECTELEVERING_DIRECTELEVERINGKOP")),DIRECTELEVERINGKOPRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDIRECTELEVERINGREGELSRows() As DIRECTELEVERINGREGELSRow()
            If (Me.Table.ChildRelations("DIRECTELEVERING_DIRECTELEVERINGREGELS") Is Nothing) Then
                Return New DIRECTELEVERINGREGELSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DIRECTELEVERING_DIRECTELEVERINGREGELS")),DIRECTELEVERINGREGELSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DIRECTELEVERINGKOPRow
        Inherits Global.System.Data.DataRow
        
        Private tableDIRECTELEVERINGKOP As DIRECTELEVERINGKOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDIRECTELEVERINGKOP = CType(Me.Table,DIRECTELEVERINGKOPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_ONTVANGSTNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_ONTVANGSTNUMMER' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_LEVERANCIERNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIERNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_LEVERANCIERNUMMER' in table 'DIRECTELEVERINGKOP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIERNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_LEVERANCIEREANCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIEREANCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_LEVERANCIEREANCODE' in table 'DIRECTELEVERINGKOP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIEREANCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_ONTVANGSTDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_ONTVANGSTDATUM' in table 'DIRECTELEVERINGKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_VALUTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_VALUTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_VALUTA' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_VALUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_BEDRAG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_BEDRAGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_BEDRAG' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_BEDRAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_BETALINGSCONDITIE() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSCONDITIEColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_BETALINGSCONDITIE' in table 'DIRECTELEVERINGKOP' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSCONDITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_AANGEMAAKTDOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTDOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_AANGEMAAKTDOOR' in table 'DIRECTELEVERINGKOP' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTDOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_AANGEMAAKTOP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTOPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_AANGEMAAKTOP' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_AANGEMAAKTOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_OMSCHRIJVING() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_OMSCHRIJVINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_OMSCHRIJVING' in table 'DIRECTELEVERINGKOP' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_OMSCHRIJVINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_PAKBONNUMMERLEVERANCIER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_PAKBONNUMMERLEVERANCIERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_PAKBONNUMMERLEVERANCIER' in table 'DIRECTELEVERINGKOP'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_PAKBONNUMMERLEVERANCIERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_OPMERKING() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_OPMERKINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_OPMERKING' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_OPMERKINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_FACTUURBOEKINGMAKEN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURBOEKINGMAKENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_FACTUURBOEKINGMAKEN' in table 'DIRECTELEVERINGKOP' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURBOEKINGMAKENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_FACTUURNUMMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURNUMMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_FACTUURNUMMER' in table 'DIRECTELEVERINGKOP' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_FACTUURDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_FACTUURDATUM' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_FACTUURDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_VERVALDATUM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_VERVALDATUMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_VERVALDATUM' in table 'DIRECTELEVERINGKOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_VERVALDATUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DLK_BETALINGSKENMERK() As String
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSKENMERKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DLK_BETALINGSKENMERK' in table 'DIRECTELEVERINGKOP' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSKENMERKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTELEVERING_Id' in table 'DIRECTELEVERINGKOP' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDIRECTELEVERINGKOP.DIRECTELEVERING_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIRECTELEVERINGRow() As DIRECTELEVERINGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DIRECTELEVERING_DIRECTELEVERINGKOP")),DIRECTELEVERINGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DIRECTELEVERING_DIRECTELEVERINGKOP"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_ONTVANGSTNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_ONTVANGSTNUMMERNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_LEVERANCIERNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIERNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_LEVERANCIERNUMMERNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIERNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_LEVERANCIEREANCODENull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIEREANCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_LEVERANCIEREANCODENull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_LEVERANCIEREANCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_ONTVANGSTDATUMNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTDATUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_ONTVANGSTDATUMNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_ONTVANGSTDATUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_VALUTANull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_VALUTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_VALUTANull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_VALUTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_BEDRAGNull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_BEDRAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDLK_BEDRAGNull()
            Me(Me.tableDIRECTELEVERINGKOP.DLK_BEDRAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDLK_BETALINGSCONDITIENull() As Boolean
            Return Me.IsNull(Me.tableDIRECTELEVERINGKOP.DLK_BETALINGSCONDITIEColumn)
        End Function
        
    End Class
    
End Class
