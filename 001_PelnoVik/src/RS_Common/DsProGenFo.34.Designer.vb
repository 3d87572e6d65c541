Option Strict Off
Option Explicit On

Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Public Class FoDORDAVIOTransactionTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOTransactionTrn As FoDORDAVIOTransactionTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOTransactionTrn = CType(Me.Table,FoDORDAVIOTransactionTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTempTrnID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qTempTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBatchID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUniqueRef() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qUniqueRefColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qUniqueRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceedFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.NetProceedFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostSC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.SaleCostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyParcelID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.BuyParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.BuyParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YieldRate() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.YieldRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.YieldRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccInt() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.AccIntColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.AccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestToMaturity() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.InterestToMaturityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.InterestToMaturityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.RolloverFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.RolloverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExpBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExpClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpStampDuty() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpStampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExpStampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExpTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpOtherFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExpOtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExpOtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExIncome() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CorpExIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CorpExTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CorpExFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExSettCurrency() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CorpExSettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CorpExSettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherRef() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.OtherRefColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.OtherRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExercisePriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExercisePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExerciseDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ExerciseDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ExerciseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CallDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.LCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.NewStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.NewStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyPair() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.CurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.CurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.UploadFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.UploadFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidationResult() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.ValidationResultColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.ValidationResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileCategory() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.FileCategoryColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.FileCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordSeq() As Integer
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.RecordSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.RecordSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrn.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrn.qAssetAccTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOTransactionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOTransactionTrnHst As FoDORDAVIOTransactionTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOTransactionTrnHst = CType(Me.Table,FoDORDAVIOTransactionTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTempTrnID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTempTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qTempTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBatchID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUniqueRef() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qUniqueRefColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
