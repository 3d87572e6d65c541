Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODHoldingPositionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnLSC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnLSC' in table 'SELDALIX_GenerateEODHoldingPosition' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GenerateEODHoldingPosition' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DenomPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DenomPrice' in table 'SELDALIX_GenerateEODHoldingPosition' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLPercNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLPercNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.MarketValueSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWAVNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWAVNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.WAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLSCNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLSCNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.UnGnLSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDenomPriceNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDenomPriceNull()
            Me(Me.tableSELDALIX_GenerateEODHoldingPosition.DenomPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_GetWrapFeeJournalEntriesRow
        Inherits Global.System.Data.DataRow
        
        Private tableSELDALIX_GetWrapFeeJournalEntries As SELDALIX_GetWrapFeeJournalEntriesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSELDALIX_GetWrapFeeJournalEntries = CType(Me.Table,SELDALIX_GetWrapFeeJournalEntriesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OP_PK_ID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.OP_PK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UW_order_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UW_order_no' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFECode' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_id' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fund_currency() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fund_currency' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.fund_currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nav() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nav' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.navColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_net_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property net_sst_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.net_sst_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_net_sst_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_net_sst_amount' in table 'SELDALIX_GetWrapFeeJournalEntries' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_net_sst_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property unit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.unitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property m_currency_rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm_currency_rate' in table 'SELDALIX_GetWrapFeeJournalEntries' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.m_currency_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property remark() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.remarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'type' in table 'SELDALIX_GetWrapFeeJournalEntries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property workflow_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'workflow_code' in table 'SELDALIX_GetWrapFeeJournalEntries' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.workflow_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ref_no() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ref_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ip_address() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ip_address' in table 'SELDALIX_GetWrapFeeJournalEntries' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.ip_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUW_order_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUW_order_noNull()
            Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.UW_order_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_GetWrapFeeJournalEntries.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_GetWrapFeeJournalEntries.branchColumn)
        End Function
        
    End Class
    
End Class
End Namespace
