Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TransferFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCNetProceed() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FCNetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwithcInPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.RptSendStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentHolding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentHolding' in table 'sp_GetUTFOrderByFundHouseNTradeD"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HolidayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolidayDate' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterSwitchFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InterSwitchFlag' in table 'sp_GetUTFOrderByFundHouseNTradeD"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntraSwitchPairCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntraSwitchPairCode' in table 'sp_GetUTFOrderByFundHouseNTr"& _ 
                            "adeDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntraSwitchPairName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntraSwitchPairName' in table 'sp_GetUTFOrderByFundHouseNTr"& _ 
                            "adeDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
