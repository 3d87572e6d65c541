Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFFoListingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Return CType(Me(Me.tablespUTFFoListing.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tablespUTFFoListing.UpfrontRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tablespUTFFoListing.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tablespUTFFoListing.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CpgCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TransferFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tablespUTFFoListing.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tablespUTFFoListing.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tablespUTFFoListing.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.UploadedColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablespUTFFoListing.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tablespUTFFoListing.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tablespUTFFoListing.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tablespUTFFoListing.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SwitchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tablespUTFFoListing.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SwithcInPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.RptSendStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.CancelByColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TrnDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFFoListing.AccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccType' in table 'spUTFFoListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFFoListing.AccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFFoListing.TrnTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnType' in table 'spUTFFoListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFFoListing.TrnTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFFoListing.TrnGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrnGroup' in table 'spUTFFoListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFFoListing.TrnGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFFoListing.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'spUTFFoListing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFFoListing.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.CPNameColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFFoListing.AccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccTypeNull()
            Me(Me.tablespUTFFoListing.AccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnTypeNull() As Boolean
            Return Me.IsNull(Me.tablespUTFFoListing.TrnTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnTypeNull()
            Me(Me.tablespUTFFoListing.TrnTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnGroupNull() As Boolean
            Return Me.IsNull(Me.tablespUTFFoListing.TrnGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnGroupNull()
            Me(Me.tablespUTFFoListing.TrnGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablespUTFFoListing.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tablespUTFFoListing.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaUTFRSPOrderHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaUTFRSPOrderHst As aaUTFRSPOrderHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFRSPOrderHst = CType(Me.Table,aaUTFRSPOrderHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapTrnID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.CapTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.CapTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFTrnID() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.UTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.UTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundPortfolioCode() As String
            Get
                Return CType(Me(Me.tableaaUTFRSPOrderHst.qFundPortfolioCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFRSPOrderHst.qFundPortfolioCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
