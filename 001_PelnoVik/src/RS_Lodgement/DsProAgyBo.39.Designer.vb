Option Strict Off
Option Explicit On

Namespace RS_Lodgement
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AgentTransbyCloseDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccMonth() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAgentTransbyCloseDate.AccMonthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccMonth' in table 'AgentTransbyCloseDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.AccMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.FundCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.FundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SalesCharge() As Decimal
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.SalesChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.SalesChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFee() As Decimal
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.OtherFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.OtherFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServiceFee() As Decimal
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.ServiceFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.ServiceFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalComm() As Decimal
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.TotalCommColumn),Decimal)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.TotalCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAgentTransbyCloseDate.NetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'AgentTransbyCloseDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReversalFlag() As Short
            Get
                Return CType(Me(Me.tableAgentTransbyCloseDate.ReversalFlagColumn),Short)
            End Get
            Set
                Me(Me.tableAgentTransbyCloseDate.ReversalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccMonthNull() As Boolean
            Return Me.IsNull(Me.tableAgentTransbyCloseDate.AccMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccMonthNull()
            Me(Me.tableAgentTransbyCloseDate.AccMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNetProceedNull() As Boolean
            Return Me.IsNull(Me.tableAgentTransbyCloseDate.NetProceedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNetProceedNull()
            Me(Me.tableAgentTransbyCloseDate.NetProceedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_CreateAgentPairRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_CreateAgentPair As sp_CreateAgentPairDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_CreateAgentPair = CType(Me.Table,sp_CreateAgentPairDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetAgentMasterHstViewRow
        Inherits Global.System.Data.DataRow
        
        Private tablepGetAgentMasterHstView As pGetAgentMasterHstViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepGetAgentMasterHstView = CType(Me.Table,pGetAgentMasterHstViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCommAssetClass() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.qCommAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.qCommAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCommCat() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.FundCommCatColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.FundCommCatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSubAgentCode() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.qSubAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.qSubAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLstLinkAgentCode() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.qLstLinkAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.qLstLinkAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubAgentRank() As Integer
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.SubAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.SubAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstLinkAgentRank() As Integer
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.LstLinkAgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.LstLinkAgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OverrideRate() As Decimal
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.OverrideRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.OverrideRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrCalcBasis() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.OvrCalcBasisColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.OvrCalcBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgencySharingRate() As Decimal
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.AgencySharingRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.AgencySharingRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentComCategory() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.qAgentComCategoryColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.qAgentComCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Return CType(Me(Me.tablepGetAgentMasterHstView.AgentNameColumn),String)
            End Get
            Set
                Me(Me.tablepGetAgentMasterHstView.AgentNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetAgentListing_TranDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetAgentListing_TranDetails As sp_GetAgentListing_TranDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetAgentListing_TranDetails = CType(Me.Table,sp_GetAgentListing_TranDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ColName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColName' in table 'sp_GetAgentListing_TranDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ColValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColValue' in table 'sp_GetAgentListing_TranDetails' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColNameNull()
            Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsColValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetColValueNull()
            Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetAgentListing_TranDetails_TrailerRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetAgentListing_TranDetails_Trailer As sp_GetAgentListing_TranDetails_TrailerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetAgentListing_TranDetails_Trailer = CType(Me.Table,sp_GetAgentListing_TranDetails_TrailerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.CloseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.CloseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentRank() As Integer
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentRankColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentRankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrailerComType() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qTrailerComTypeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qTrailerComTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerRate() As Double
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerFixAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerFixAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerFixAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Period() As Integer
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.PeriodColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.PeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentAUM() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentAUMColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentAUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrailerComm() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentTrailerComm() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentTrailerCommColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentTrailerCommColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
