Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexSettTranRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranIncomeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranIncome' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccTI() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccTIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccTI' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccTIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranGainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranGains' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccGain() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccGainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccGain' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranAmortAccreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranAmortAccre' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccAmortAccre() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccAmortAccreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccAmortAccre' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranPreAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranPreAcq' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccPreAcq() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccPreAcqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccPreAcq' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranExpensesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranExpenses' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccExpenses() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccExpensesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccExpenses' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.TranFXGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranFXGnL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccFXGnL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.AccFXGnLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccFXGnL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.AccFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.MarriedDealColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarriedDeal' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.BrokerageFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BrokerageFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ClearingFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.StampDutyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StampDuty' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.OtherFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFee' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.VATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.GSTRevChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTRevCharge' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianFeeCCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeCC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianFeeFCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianFeeFC' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustodianCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodianCode' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustDebitGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustDebitGL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustCreditGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustCreditGL' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustSettleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustSettleID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CustCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustCurrency' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.SettFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettFlag' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEvtDeclareID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.PurchaseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CapProcDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapProcDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ProcessDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessDate' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.CrossTradeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrossTrade' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ContraTradeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContraTrade' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.LCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCD' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.NCDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NCD' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexSettTran.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'pLorvoVexSettTran' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexSettTran.ParcelIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
