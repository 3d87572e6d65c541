Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SELDALIX_GenerateEODTransactionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.PaymentEntityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'SELDALIX_GenerateEODTransaction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ContractNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellYTM() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMasterUnits() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTranNetProceed() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranSCControl() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranBuyCapital() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranIncome() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranGains() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranAmortAccre() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPreAcq() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranExpenses() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranFXGnL() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriedDeal() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATF() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTax() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLevy() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
