Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class v_LorvoVexPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_LorvoVexPositionTrn As v_LorvoVexPositionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccCapital() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaceFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PlaceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFlag' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleTrnAccDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleTrnAccDt' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SettleTrnAccDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPName' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountry' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qManagerCode' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qManagerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CshTypeDesc' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CshTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RevDate() As Date
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.RevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'v_LorvoVexPositionTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CrossTradeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
