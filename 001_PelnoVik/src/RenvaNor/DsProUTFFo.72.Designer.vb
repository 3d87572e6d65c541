Option Strict Off
Option Explicit On

Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoUTFPositionTrnHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoUTFPositionTrnHst As FoUTFPositionTrnHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.FullRedemptionColumn),Boolean)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.ErrDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBreachID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.qBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.qBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qApprovalID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.qApprovalIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.qApprovalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovedDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.ApprovedDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.ApprovedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFGroupID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.qUTFGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.qUTFGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qOrderBreachID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.qOrderBreachIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.qOrderBreachIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.ExcludeCostColumn),Boolean)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.ExcludeCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRSContributeType() As Short
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.PRSContributeTypeColumn),Short)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.PRSContributeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchType() As Short
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.SwitchTypeColumn),Short)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.SwitchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwithcInPerc() As Double
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.SwithcInPercColumn),Double)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.SwithcInPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptSendStatus() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.RptSendStatusColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.RptSendStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.DealerKeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.CancelDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelBy() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.CancelByColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.CancelByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGroupEmailID() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.qGroupEmailIDColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.qGroupEmailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupDate() As Date
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.GroupDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.GroupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupBy() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.GroupByColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.GroupByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mode() As String
            Get
                Return CType(Me(Me.tableFoUTFPositionTrnHst.ModeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFPositionTrnHst.ModeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetIncDistributionUnitRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetIncDistributionUnit As spGetIncDistributionUnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetIncDistributionUnit = CType(Me.Table,spGetIncDistributionUnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablespGetIncDistributionUnit.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetIncDistributionUnit.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTLUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetIncDistributionUnit.TTLUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLUnits' in table 'spGetIncDistributionUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetIncDistributionUnit.TTLUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTLCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetIncDistributionUnit.TTLCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLCost' in table 'spGetIncDistributionUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetIncDistributionUnit.TTLCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTLWTHUnits() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetIncDistributionUnit.TTLWTHUnitsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTLWTHUnits' in table 'spGetIncDistributionUnit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetIncDistributionUnit.TTLWTHUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTLUnitsNull() As Boolean
            Return Me.IsNull(Me.tablespGetIncDistributionUnit.TTLUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTLUnitsNull()
            Me(Me.tablespGetIncDistributionUnit.TTLUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTLCostNull() As Boolean
            Return Me.IsNull(Me.tablespGetIncDistributionUnit.TTLCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTLCostNull()
            Me(Me.tablespGetIncDistributionUnit.TTLCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTLWTHUnitsNull() As Boolean
            Return Me.IsNull(Me.tablespGetIncDistributionUnit.TTLWTHUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTLWTHUnitsNull()
            Me(Me.tablespGetIncDistributionUnit.TTLWTHUnitsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UTFGetInterSwitchEditingRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_UTFGetInterSwitchEditing As sp_UTFGetInterSwitchEditingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UTFGetInterSwitchEditing = CType(Me.Table,sp_UTFGetInterSwitchEditingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'sp_UTFGetInterSwitchEditing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Switch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.SwitchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Switch' in table 'sp_UTFGetInterSwitchEditing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.SwitchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchEditing.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchEditing.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_UTFGetInterSwitchEditing.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablesp_UTFGetInterSwitchEditing.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSwitchNull() As Boolean
            Return Me.IsNull(Me.tablesp_UTFGetInterSwitchEditing.SwitchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSwitchNull()
            Me(Me.tablesp_UTFGetInterSwitchEditing.SwitchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_UTFGetInterSwitchViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UTFGetInterSwitchView = CType(Me.Table,sp_UTFGetInterSwitchViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tablesp_UTFGetInterSwitchView.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UTFGetInterSwitchView.qCPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
