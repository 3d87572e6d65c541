Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoCshPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OmgeoFlag() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.OmgeoFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.OmgeoFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.RolloverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.RolloverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.TenorColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIDealer() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.FIDealerColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.FIDealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestRM() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.InterestRMColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.InterestRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoCshAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.FoCshAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.FoCshAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoCshPositionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoCshPositionTrnHst As FoCshPositionTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCshPositionTrnHst = CType(Me.Table,FoCshPositionTrnHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshTrnID() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qCshTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qCshTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.RateColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityPrinciple() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.MaturityPrincipleColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.MaturityPrincipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiquidityProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.LiquidityProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.LiquidityProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.ProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.ProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qCshTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qCshTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.SourceBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.SourceBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OmgeoFlag() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.OmgeoFlagColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.OmgeoFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RolloverFlag() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.RolloverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.RolloverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.TenorColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIDealer() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.FIDealerColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.FIDealerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterestRM() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.InterestRMColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.InterestRMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoCshAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.FoCshAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.FoCshAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrnHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrnHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _FoCshBankDetail_BloombergAIM_CNCRRow
        Inherits Global.System.Data.DataRow
        
        Private table_FoCshBankDetail_BloombergAIM_CNCR As _FoCshBankDetail_BloombergAIM_CNCRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_FoCshBankDetail_BloombergAIM_CNCR = CType(Me.Table,_FoCshBankDetail_BloombergAIM_CNCRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_FoCshBankDetail_BloombergAIM_CNCR.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_FoCshBankDetail_BloombergAIM_CNCR.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapitalInOut() As Decimal
            Get
                Return CType(Me(Me.table_FoCshBankDetail_BloombergAIM_CNCR.CapitalInOutColumn),Decimal)
            End Get
            Set
                Me(Me.table_FoCshBankDetail_BloombergAIM_CNCR.CapitalInOutColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetGLBankBalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetGLBankBalance As sp_GetGLBankBalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetGLBankBalance = CType(Me.Table,sp_GetGLBankBalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetGLBankBalance.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GetGLBankBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetGLBankBalance.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetGLBankBalance.qCurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyCode' in table 'sp_GetGLBankBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetGLBankBalance.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLBankBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetGLBankBalance.GLBankBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLBankBalance' in table 'sp_GetGLBankBalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetGLBankBalance.GLBankBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetGLBankBalance.qFundCodeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
