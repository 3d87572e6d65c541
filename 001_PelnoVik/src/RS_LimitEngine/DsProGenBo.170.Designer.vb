Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GetCNDNJournalEntriesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_idNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_idNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_currencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_currencyNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnavNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnavNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnet_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnet_amountNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_net_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_net_amountNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsunitNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetunitNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscurrency_rateNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcurrency_rateNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_currency_rateNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_currency_rateNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettypeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isworkflow_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setworkflow_codeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isip_addressNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setip_addressNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GetCNDNJournalEntries_BankInterestRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_GetCNDNJournalEntries_BankInterest As SELDALIX_GetCNDNJournalEntries_BankInterestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest = CType(Me.Table,SELDALIX_GetCNDNJournalEntries_BankInterestDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_PK_ID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.OP_PK_IDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.OP_PK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UW_order_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.UW_order_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetCNDNJournalEntries_BankI"& _ 
                            "nterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.UW_order_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetCNDNJournalEntries_BankInter"& _ 
                            "est' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetCNDNJournalEntries_BankInteres"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetCNDNJournalEntries_BankInterest"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetCNDNJournalEntries_Ban"& _ 
                            "kInterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetCNDNJournalEntries_BankInterest' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetCNDNJournalEntries_BankInte"& _ 
                            "rest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetCNDNJournalEntries_BankI"& _ 
                            "nterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetCNDNJournalEntries_BankInterest"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetCNDNJournalEntries_Bank"& _ 
                            "Interest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetCNDNJournalEntries_Ban"& _ 
                            "kInterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remark() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.remarkColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetCNDNJournalEntries_BankInterest' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property workflow_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.workflow_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetCNDNJournalEntries_Bank"& _ 
                            "Interest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.workflow_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ref_no() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ref_noColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ref_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ip_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetCNDNJournalEntries_BankInte"& _ 
                            "rest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.ip_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUW_order_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.UW_order_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUW_order_noNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.UW_order_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_idNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_idNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfund_currencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_currencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfund_currencyNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.fund_currencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnavNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.navColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnavNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.navColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isnet_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.net_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setnet_amountNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.net_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ism_net_amountNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_net_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setm_net_amountNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries_BankInterest.m_net_amountColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
