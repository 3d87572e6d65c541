Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOTransactionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.TranPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceedFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NetProceedFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostFC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SaleCostSC() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.SaleCostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyParcelID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.BuyParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YieldRate() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.YieldRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccInt() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.AccIntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestToMaturity() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.InterestToMaturityColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.InterestToMaturityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.RolloverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpClearingFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpStampDuty() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpStampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpStampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpOtherFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpOtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExpOtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExIncome() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExTax() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExFee() As Decimal
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CorpExSettCurrency() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CorpExSettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherRef() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.OtherRefColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.OtherRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn),Double)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExercisePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExerciseDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ExerciseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CallDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NCDColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewStockCode() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.NewStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyPair() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.CurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.CurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.UploadFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValidationResult() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.ValidationResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileCategory() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.FileCategoryColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.FileCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordSeq() As Integer
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn),Integer)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.RecordSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOTransactionTrnHst.qAssetAccTypeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoCTMMapFundPdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoCTMMapFundPdf As FoCTMMapFundPdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCTMMapFundPdf = CType(Me.Table,FoCTMMapFundPdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.qExtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLocalCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.qLocalCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.qLocalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCTMMapFundPdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapFundPdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_MIDENOCustodianUploadProcessRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_MIDENOCustodianUploadProcess As sp_MIDENOCustodianUploadProcessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_MIDENOCustodianUploadProcess = CType(Me.Table,sp_MIDENOCustodianUploadProcessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sErrMsg' in table 'sp_MIDENOCustodianUploadProcess' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsErrMsgNull()
            Me(Me.tablesp_MIDENOCustodianUploadProcess.sErrMsgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ModelPortfolioOverviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableModelPortfolioOverview As ModelPortfolioOverviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableModelPortfolioOverview = CType(Me.Table,ModelPortfolioOverviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tableModelPortfolioOverview.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tableModelPortfolioOverview.qStrategyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrategyName() As String
            Get
                Return CType(Me(Me.tableModelPortfolioOverview.StrategyNameColumn),String)
            End Get
            Set
                Me(Me.tableModelPortfolioOverview.StrategyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfFund() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioOverview.NoOfFundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfFund' in table 'ModelPortfolioOverview' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioOverview.NoOfFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalNAV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableModelPortfolioOverview.TotalNAVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalNAV' in table 'ModelPortfolioOverview' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableModelPortfolioOverview.TotalNAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfFundNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioOverview.NoOfFundColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfFundNull()
            Me(Me.tableModelPortfolioOverview.NoOfFundColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNAVNull() As Boolean
            Return Me.IsNull(Me.tableModelPortfolioOverview.TotalNAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNAVNull()
            Me(Me.tableModelPortfolioOverview.TotalNAVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ModelPortfolioFundListRow
        Inherits Global.System.Data.DataRow
        
        Private tableModelPortfolioFundList As ModelPortfolioFundListDataTable
        
    End Class
    
End Class
End Namespace
