Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FENNODEX_AIMS_NAVRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_NAV.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'FENNODEX_AIMS_NAV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            Me(Me.tableFENNODEX_AIMS_NAV.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tableFENNODEX_AIMS_NAV.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FENNODEX_AIMS_TSCFRow
        Inherits Global.System.Data.DataRow
        
        Private tableFENNODEX_AIMS_TSCF As FENNODEX_AIMS_TSCFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFENNODEX_AIMS_TSCF = CType(Me.Table,FENNODEX_AIMS_TSCFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityIdType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecurityIdType' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecurityID' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccountName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccountName' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumericValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CharValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CharValue' in table 'FENNODEX_AIMS_TSCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFieldIDNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFieldIDNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.FieldIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityIdTypeNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityIdTypeNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIdTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityIDNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityIDNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.SecurityIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccountNameNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccountNameNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.AccountNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumericValueNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumericValueNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.NumericValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCharValueNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCharValueNull()
            Me(Me.tableFENNODEX_AIMS_TSCF.CharValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GetCNDNJournalEntriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_GetCNDNJournalEntries As SELDALIX_GetCNDNJournalEntriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_GetCNDNJournalEntries = CType(Me.Table,SELDALIX_GetCNDNJournalEntriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_PK_ID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.OP_PK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UW_order_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetCNDNJournalEntries' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetCNDNJournalEntries' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.fund_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetCNDNJournalEntries' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetCNDNJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.currencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetCNDNJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetCNDNJournalEntries' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.m_currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remark() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.remarkColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetCNDNJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property workflow_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetCNDNJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.workflow_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ref_no() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.ref_noColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.ref_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetCNDNJournalEntries' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetCNDNJournalEntries.ip_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUW_order_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUW_order_noNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.UW_order_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_GetCNDNJournalEntries.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetCNDNJournalEntries.branchColumn)
        End Function
        
    End Class
    
End Class
End Namespace
