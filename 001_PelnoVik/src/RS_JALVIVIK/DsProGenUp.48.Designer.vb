Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingFee() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ClearingFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ClearingFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDuty() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.StampDutyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.StampDutyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VAT() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.VATColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATF() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.VATFColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.VATFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesTax() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SalesTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLevy() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TransactionLevyColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TransactionLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianFeeFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianFeeFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustodianCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustDebitGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustDebitGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustDebitGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCreditGL() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustCreditGLColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustCreditGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustSettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustSettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustCurrency() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CustCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrialBalanceRef() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TrialBalanceRefColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.TrialBalanceRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapProcDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CapProcDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CapProcDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrossTrade() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CrossTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CrossTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContraTrade() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ContraTradeColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ContraTradeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.LCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.NCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CshRollOverFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ShortSellStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSCMMNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCMMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSCMMNull()
            Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCMMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExRateNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExRateNull()
            Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAUPricingTrnMCRExtRoundAdjRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnMCRExtRoundAdj As pBoAAAUPricingTrnMCRExtRoundAdjDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAUPricingTrnMCRExtRoundAdj = CType(Me.Table,pBoAAAUPricingTrnMCRExtRoundAdjDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAUPricingSwitchTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingSwitchTrn As BoAAAUPricingSwitchTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingSwitchTrn = CType(Me.Table,BoAAAUPricingSwitchTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.RefFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.RefFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundFrom() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.FundFromColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.FundFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundTo() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.FundToColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.FundToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyPair() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.qCurrencyPairColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.qCurrencyPairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchExRate() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.SwitchExRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.SwitchExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFrom() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.UnitFromColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.UnitFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitTo() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.UnitToColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.UnitToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountFrom() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.AmountFromColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.AmountFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmountTo() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.AmountToColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.AmountToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingSwitchTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingSwitchTrn.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUPErrHandlingRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUPErrHandling As spUPErrHandlingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUPErrHandling = CType(Me.Table,spUPErrHandlingDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spInsUPUTPriceIntoPriceCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tablespInsUPUTPriceIntoPriceCalsavo As spInsUPUTPriceIntoPriceCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespInsUPUTPriceIntoPriceCalsavo = CType(Me.Table,spInsUPUTPriceIntoPriceCalsavoDataTable)
        End Sub
        
    End Class
    
End Class
End Namespace
