Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentModeID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qPaymentModeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleBankAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankedAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.BankedAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BankedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.BankGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BankGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.SettleGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FXGainsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXGainsGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FXGainsGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostAmt() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettCostAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCSettCostGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.FCSettCostGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentRef() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.PaymentRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PaymentRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.VoucherNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundAdj() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.RoundAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.RoundAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexSettTran.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qProductTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettleGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleGroup' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qVoucherIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterBuyID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qTranMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTranMethod' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qCDSAccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCDSAcc' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fTranRefPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSPrice' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSYTM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSYTM' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSProfit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSProfitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSProfit' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WSSettledValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSSettledValue' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.WSSettledValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBankAccNo' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentEntity' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ContractNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ContractNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRateSF' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ExchgRateSFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
