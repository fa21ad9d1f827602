Option Strict Off
Option Explicit On

Partial Public Class KING_CREDITEUREN
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NAW_DOCUMENT_INSTELLINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_DOCUMENT_INSTELLING As NAW_DOCUMENT_INSTELLINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_DOCUMENTSOORT() As String
            Get
                Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.DOC_DOCUMENTSOORTColumn),String)
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT_INSTELLING.DOC_DOCUMENTSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_DOCUMENTEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENTEN_Id' in table 'NAW_DOCUMENT_INSTELLING' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_DOCUMENTENRow() As NAW_DOCUMENTENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING")),NAW_DOCUMENTENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_DOCUMENTEN_NAW_DOCUMENT_INSTELLING"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_DOCUMENTEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_DOCUMENTEN_IdNull()
            Me(Me.tableNAW_DOCUMENT_INSTELLING.NAW_DOCUMENTEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDOC_REGELSRows() As DOC_REGELSRow()
            If (Me.Table.ChildRelations("NAW_DOCUMENT_INSTELLING_DOC_REGELS") Is Nothing) Then
                Return New DOC_REGELSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_DOCUMENT_INSTELLING_DOC_REGELS")),DOC_REGELSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DOC_REGELSRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOC_REGELS As DOC_REGELSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGELS = CType(Me.Table,DOC_REGELSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_REGELS_Id() As Integer
            Get
                Return CType(Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableDOC_REGELS.DOC_REGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_DOCUMENT_INSTELLING_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_DOCUMENT_INSTELLING_Id' in table 'DOC_REGELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_DOCUMENT_INSTELLINGRow() As NAW_DOCUMENT_INSTELLINGRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_DOCUMENT_INSTELLING_DOC_REGELS")),NAW_DOCUMENT_INSTELLINGRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_DOCUMENT_INSTELLING_DOC_REGELS"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_DOCUMENT_INSTELLING_IdNull() As Boolean
            Return Me.IsNull(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_DOCUMENT_INSTELLING_IdNull()
            Me(Me.tableDOC_REGELS.NAW_DOCUMENT_INSTELLING_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDOC_REGELRows() As DOC_REGELRow()
            If (Me.Table.ChildRelations("DOC_REGELS_DOC_REGEL") Is Nothing) Then
                Return New DOC_REGELRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("DOC_REGELS_DOC_REGEL")),DOC_REGELRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DOC_REGELRow
        Inherits Global.System.Data.DataRow
        
        Private tableDOC_REGEL As DOC_REGELDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDOC_REGEL = CType(Me.Table,DOC_REGELDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_REGELSOORT() As String
            Get
                Return CType(Me(Me.tableDOC_REGEL.DOC_REGELSOORTColumn),String)
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_REGELSOORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_AFDRUKFORMAATNUMMER() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_AFDRUKFORMAATNUMMERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_AFDRUKFORMAATNUMMER' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_AFDRUKFORMAATNUMMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_AFDRUKVOORWAARDE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_AFDRUKVOORWAARDEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_AFDRUKVOORWAARDE' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_AFDRUKVOORWAARDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_LAYOUTNUMMER_EXCLBTW() As Long
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_LAYOUTNUMMER_EXCLBTWColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_LAYOUTNUMMER_EXCLBTW' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_LAYOUTNUMMER_EXCLBTWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_REGELS_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOC_REGELS_Id' in table 'DOC_REGEL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOC_REGELSRow() As DOC_REGELSRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DOC_REGELS_DOC_REGEL")),DOC_REGELSRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DOC_REGELS_DOC_REGEL"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDOC_AFDRUKFORMAATNUMMERNull() As Boolean
            Return Me.IsNull(Me.tableDOC_REGEL.DOC_AFDRUKFORMAATNUMMERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDOC_AFDRUKFORMAATNUMMERNull()
            Me(Me.tableDOC_REGEL.DOC_AFDRUKFORMAATNUMMERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDOC_AFDRUKVOORWAARDENull() As Boolean
            Return Me.IsNull(Me.tableDOC_REGEL.DOC_AFDRUKVOORWAARDEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDOC_AFDRUKVOORWAARDENull()
            Me(Me.tableDOC_REGEL.DOC_AFDRUKVOORWAARDEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDOC_LAYOUTNUMMER_EXCLBTWNull() As Boolean
            Return Me.IsNull(Me.tableDOC_REGEL.DOC_LAYOUTNUMMER_EXCLBTWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDOC_LAYOUTNUMMER_EXCLBTWNull()
            Me(Me.tableDOC_REGEL.DOC_LAYOUTNUMMER_EXCLBTWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDOC_REGELS_IdNull() As Boolean
            Return Me.IsNull(Me.tableDOC_REGEL.DOC_REGELS_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDOC_REGELS_IdNull()
            Me(Me.tableDOC_REGEL.DOC_REGELS_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NAW_AFLEVERDAGENRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_AFLEVERDAGEN As NAW_AFLEVERDAGENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_AFLEVERDAGEN = CType(Me.Table,NAW_AFLEVERDAGENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_AFLEVERDAGEN_Id() As Integer
            Get
                Return CType(Me(Me.tableNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAGEN.NAW_AFLEVERDAGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEUR_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDITEUR_Id' in table 'NAW_AFLEVERDAGEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREDITEURRow() As CREDITEURRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CREDITEUR_NAW_AFLEVERDAGEN")),CREDITEURRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CREDITEUR_NAW_AFLEVERDAGEN"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREDITEUR_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREDITEUR_IdNull()
            Me(Me.tableNAW_AFLEVERDAGEN.CREDITEUR_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetNAW_AFLEVERDAGRows() As NAW_AFLEVERDAGRow()
            If (Me.Table.ChildRelations("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG") Is Nothing) Then
                Return New NAW_AFLEVERDAGRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG")),NAW_AFLEVERDAGRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NAW_AFLEVERDAGRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_AFLEVERDAG As NAW_AFLEVERDAGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_AFLEVERDAG = CType(Me.Table,NAW_AFLEVERDAGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AFLEVERDAG() As String
            Get
                Return CType(Me(Me.tableNAW_AFLEVERDAG.AFLEVERDAGColumn),String)
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAG.AFLEVERDAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AFLEVERMOMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_AFLEVERDAG.AFLEVERMOMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AFLEVERMOMENT' in table 'NAW_AFLEVERDAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAG.AFLEVERMOMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BESTELLENVOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_AFLEVERDAG.BESTELLENVOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BESTELLENVOOR' in table 'NAW_AFLEVERDAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAG.BESTELLENVOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIJDSTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableNAW_AFLEVERDAG.TIJDSTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIJDSTIP' in table 'NAW_AFLEVERDAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAG.TIJDSTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_AFLEVERDAGEN_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAW_AFLEVERDAGEN_Id' in table 'NAW_AFLEVERDAG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAW_AFLEVERDAGENRow() As NAW_AFLEVERDAGENRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG")),NAW_AFLEVERDAGENRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("NAW_AFLEVERDAGEN_NAW_AFLEVERDAG"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAFLEVERMOMENTNull() As Boolean
            Return Me.IsNull(Me.tableNAW_AFLEVERDAG.AFLEVERMOMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAFLEVERMOMENTNull()
            Me(Me.tableNAW_AFLEVERDAG.AFLEVERMOMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBESTELLENVOORNull() As Boolean
            Return Me.IsNull(Me.tableNAW_AFLEVERDAG.BESTELLENVOORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBESTELLENVOORNull()
            Me(Me.tableNAW_AFLEVERDAG.BESTELLENVOORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIJDSTIPNull() As Boolean
            Return Me.IsNull(Me.tableNAW_AFLEVERDAG.TIJDSTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIJDSTIPNull()
            Me(Me.tableNAW_AFLEVERDAG.TIJDSTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNAW_AFLEVERDAGEN_IdNull() As Boolean
            Return Me.IsNull(Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNAW_AFLEVERDAGEN_IdNull()
            Me(Me.tableNAW_AFLEVERDAG.NAW_AFLEVERDAGEN_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NAW_VRIJERUBRIEKENRow
        Inherits Global.System.Data.DataRow
        
        Private tableNAW_VRIJERUBRIEKEN As NAW_VRIJERUBRIEKENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNAW_VRIJERUBRIEKEN = CType(Me.Table,NAW_VRIJERUBRIEKENDataTable)
        End Sub
        
    End Class
    
    
End Class
