Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetDataAfterUTFCorpEventRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrevCostSCNull()
            Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrevCostFCNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrevCostFCNull()
            Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetDataAfterUTFCorpEvent.qMasterIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablesp_GetDataAfterUTFCorpEvent.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TrnRSPRow
        Inherits Global.System.Data.DataRow
        
        Private tableTrnRSP As TrnRSPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTrnRSP = CType(Me.Table,TrnRSPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_No() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Type() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Code() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Client_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Client_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Return CType(Me(Me.tableTrnRSP.BranchColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFECode() As String
            Get
                Return CType(Me(Me.tableTrnRSP.BFECodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.BFECodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFESubCode() As String
            Get
                Return CType(Me(Me.tableTrnRSP.BFESubCodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.BFESubCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fund_ID() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Fund_IDColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Fund_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fund_Curr_Code() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Fund_Curr_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Fund_Curr_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Curr_Code() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Payment_Curr_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Payment_Curr_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Failed_Payment_Count() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Failed_Payment_CountColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Failed_Payment_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Renew_Count() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Renew_CountColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Renew_CountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Date_Renewed() As Date
            Get
                Return CType(Me(Me.tableTrnRSP.Date_RenewedColumn),Date)
            End Get
            Set
                Me(Me.tableTrnRSP.Date_RenewedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Date_Started() As Date
            Get
                Return CType(Me(Me.tableTrnRSP.Date_StartedColumn),Date)
            End Get
            Set
                Me(Me.tableTrnRSP.Date_StartedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client_Bank_No() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Client_Bank_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Client_Bank_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Payment_Mode_Code() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Payment_Mode_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Payment_Mode_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Status() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_StatusColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Detail_No() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Detail_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Detail_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency_Type() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Frequency_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Frequency_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Frequency() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_FrequencyColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Amt() As Decimal
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_AmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dividend_Instruction() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Dividend_InstructionColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Dividend_InstructionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Workflow_Code() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Workflow_CodeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Workflow_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_No() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Charge_NoColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Charge_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Type() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Charge_TypeColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Charge_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Percentage() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Charge_PercentageColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Charge_PercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RSP_Charge_Amount() As String
            Get
                Return CType(Me(Me.tableTrnRSP.RSP_Charge_AmountColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.RSP_Charge_AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_By() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Created_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Created_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_At() As Date
            Get
                Return CType(Me(Me.tableTrnRSP.Created_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnRSP.Created_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Created_IP() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Created_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Created_IPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_By() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Updated_ByColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Updated_ByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_At() As Date
            Get
                Return CType(Me(Me.tableTrnRSP.Updated_AtColumn),Date)
            End Get
            Set
                Me(Me.tableTrnRSP.Updated_AtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Updated_IP() As String
            Get
                Return CType(Me(Me.tableTrnRSP.Updated_IPColumn),String)
            End Get
            Set
                Me(Me.tableTrnRSP.Updated_IPColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaUTFComCategoryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaUTFComCategoryCalsavo As aaUTFComCategoryCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFComCategoryCalsavo = CType(Me.Table,aaUTFComCategoryCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFComCategory() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.qUTFComCategoryColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.qUTFComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRateCode() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.UpfrontRateCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.UpfrontRateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExitFeeRateCode() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.ExitFeeRateCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.ExitFeeRateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchingRateCode() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.SwitchingRateCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.SwitchingRateCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFComCategoryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaUTFComCategoryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFFoListingRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUTFFoListing As spUTFFoListingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUTFFoListing = CType(Me.Table,spUTFFoListingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ExpSettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tablespUTFFoListing.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.SettleMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tablespUTFFoListing.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tablespUTFFoListing.ReconKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.OrderUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tablespUTFFoListing.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablespUTFFoListing.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tablespUTFFoListing.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tablespUTFFoListing.TranPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
