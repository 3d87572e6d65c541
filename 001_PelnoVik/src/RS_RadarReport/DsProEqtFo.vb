Namespace RS_RadarReport
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class DsProEqtFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BloombergOrderExportDataTable
            Inherits Global.System.Data.TypedTableBase(Of BloombergOrderExportRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "BloombergOrderExport"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As BloombergOrderExportRow
                Get
                    Return CType(Me.Rows(index),BloombergOrderExportRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BloombergOrderExportRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BloombergOrderExportRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BloombergOrderExportRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoBndPositionTrn_InstructionDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoBndPositionTrn_InstructionRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoBndPositionTrn_Instruction"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoBndPositionTrn_InstructionRow
                Get
                    Return CType(Me.Rows(index),FoBndPositionTrn_InstructionRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoBndPositionTrn_InstructionRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoBndPositionTrn_InstructionRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoBndPositionTrn_InstructionRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtBatchTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtBatchTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtBatchTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtBatchTrnRow
                Get
                    Return CType(Me.Rows(index),FoEqtBatchTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtBatchTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtBatchTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtBatchTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionMst_BrokerDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionMst_BrokerRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionMst_Broker"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionMst_BrokerRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionMst_BrokerRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionMst_BrokerRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionMst_BrokerRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionMst_BrokerRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionTrn"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrnRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionTrnRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("qStkTrnID", GetType(String))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("qTrnCode", GetType(String))
                Me.Columns.Add("qCPCode", GetType(String))
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("OrderQty", GetType(Double))
                Me.Columns.Add("OrderPrice", GetType(Double))
                Me.Columns.Add("NetProceed", GetType(Double))
                Me.Columns.Add("DealerKeyInBy", GetType(String))
            End Sub
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property qStkTrnID() As String
                Get
                    Return CType(Me("qStkTrnID"),String)
                End Get
                Set
                    Me("qStkTrnID") = value
                End Set
            End Property
            
            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"),String)
                End Get
                Set
                    Me("qFundCode") = value
                End Set
            End Property
            
            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"),String)
                End Get
                Set
                    Me("qStockCode") = value
                End Set
            End Property
            
            Public Property qTrnCode() As String
                Get
                    Return CType(Me("qTrnCode"),String)
                End Get
                Set
                    Me("qTrnCode") = value
                End Set
            End Property
            
            Public Property qCPCode() As String
                Get
                    Return CType(Me("qCPCode"),String)
                End Get
                Set
                    Me("qCPCode") = value
                End Set
            End Property
            
            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"),Date)
                End Get
                Set
                    Me("TradeDate") = value
                End Set
            End Property
            
            Public Property OrderQty() As Double
                Get
                    Return CType(Me("OrderQty"),Double)
                End Get
                Set
                    Me("OrderQty") = value
                End Set
            End Property
            
            Public Property OrderPrice() As Double
                Get
                    Return CType(Me("OrderPrice"),Double)
                End Get
                Set
                    Me("OrderPrice") = value
                End Set
            End Property
            
            Public Property NetProceed() As Double
                Get
                    Return CType(Me("NetProceed"),Double)
                End Get
                Set
                    Me("NetProceed") = value
                End Set
            End Property
            
            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me("DealerKeyInBy"),String)
                End Get
                Set
                    Me("DealerKeyInBy") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionTrnHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrnHstRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionTrnHst"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrnHstRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionTrnHstRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionTrnHstRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionTrnHstRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_CTMDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrn_CTMRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionTrn_CTM"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrn_CTMRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionTrn_CTMRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionTrn_CTMRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionTrn_CTMRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_CTMRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_FundViewByFundGrpDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrn_FundViewByFundGrpRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionTrn_FundViewByFundGrp"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrn_FundViewByFundGrpRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionTrn_FundViewByFundGrpRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("StockName", GetType(String))
                Me.Columns.Add("qAssetClass", GetType(String))
                Me.Columns.Add("qTrnCode", GetType(String))
                Me.Columns.Add("OrderQty", GetType(Double))
                Me.Columns.Add("OrderPrice", GetType(Double))
                Me.Columns.Add("OrderMV", GetType(Double))
                Me.Columns.Add("AlloQty", GetType(Double))
                Me.Columns.Add("AlloPrice", GetType(Double))
                Me.Columns.Add("ExchgRateSF", GetType(Double))
                Me.Columns.Add("qKLSESector", GetType(String))
                Me.Columns.Add("qIntSector", GetType(String))
                Me.Columns.Add("SectorName", GetType(String))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("Weight", GetType(Double))
            End Sub
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionTrn_FundViewByFundGrpRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionTrn_FundViewByFundGrpRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_FundViewByFundGrpRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"),String)
                End Get
                Set
                    Me("qStockCode") = value
                End Set
            End Property
            
            Public Property StockName() As String
                Get
                    Return CType(Me("StockName"),String)
                End Get
                Set
                    Me("StockName") = value
                End Set
            End Property
            
            Public Property qAssetClass() As String
                Get
                    Return CType(Me("qAssetClass"),String)
                End Get
                Set
                    Me("qAssetClass") = value
                End Set
            End Property
            
            Public Property qTrnCode() As String
                Get
                    Return CType(Me("qTrnCode"),String)
                End Get
                Set
                    Me("qTrnCode") = value
                End Set
            End Property
            
            Public Property OrderQty() As Double
                Get
                    Return CType(Me("OrderQty"),Double)
                End Get
                Set
                    Me("OrderQty") = value
                End Set
            End Property
            
            Public Property OrderPrice() As Double
                Get
                    Return CType(Me("OrderPrice"),Double)
                End Get
                Set
                    Me("OrderPrice") = value
                End Set
            End Property
            
            Public Property OrderMV() As Double
                Get
                    Return CType(Me("OrderMV"),Double)
                End Get
                Set
                    Me("OrderMV") = value
                End Set
            End Property
            
            Public Property AlloQty() As Double
                Get
                    Return CType(Me("AlloQty"),Double)
                End Get
                Set
                    Me("AlloQty") = value
                End Set
            End Property
            
            Public Property AlloPrice() As Double
                Get
                    Return CType(Me("AlloPrice"),Double)
                End Get
                Set
                    Me("AlloPrice") = value
                End Set
            End Property
            
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me("ExchgRateSF"),Double)
                End Get
                Set
                    Me("ExchgRateSF") = value
                End Set
            End Property
            
            Public Property qKLSESector() As String
                Get
                    Return CType(Me("qKLSESector"),String)
                End Get
                Set
                    Me("qKLSESector") = value
                End Set
            End Property
            
            Public Property qIntSector() As String
                Get
                    Return CType(Me("qIntSector"),String)
                End Get
                Set
                    Me("qIntSector") = value
                End Set
            End Property
            
            Public Property SectorName() As String
                Get
                    Return CType(Me("SectorName"),String)
                End Get
                Set
                    Me("SectorName") = value
                End Set
            End Property
            
            Public Property StockCurrency() As String
                Get
                    Return CType(Me("StockCurrency"),String)
                End Get
                Set
                    Me("StockCurrency") = value
                End Set
            End Property
            
            Public Property Weight() As Double
                Get
                    Return CType(Me("Weight"),Double)
                End Get
                Set
                    Me("Weight") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_InstructionDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPositionTrn_InstructionRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPositionTrn_Instruction"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPositionTrn_InstructionRow
                Get
                    Return CType(Me.Rows(index),FoEqtPositionTrn_InstructionRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPositionTrn_InstructionRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPositionTrn_InstructionRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPositionTrn_InstructionRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtPriceAlertCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtPriceAlertCalsavoRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtPriceAlertCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtPriceAlertCalsavoRow
                Get
                    Return CType(Me.Rows(index),FoEqtPriceAlertCalsavoRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtPriceAlertCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtPriceAlertCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtPriceAlertCalsavoRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class GenFundListWithCashAvailableDataTable
            Inherits Global.System.Data.TypedTableBase(Of GenFundListWithCashAvailableRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "GenFundListWithCashAvailable"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As GenFundListWithCashAvailableRow
                Get
                    Return CType(Me.Rows(index),GenFundListWithCashAvailableRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New GenFundListWithCashAvailableRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(GenFundListWithCashAvailableRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class GenFundListWithCashAvailableRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class GetRTCHoldingSummaryDataTable
            Inherits Global.System.Data.TypedTableBase(Of GetRTCHoldingSummaryRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "GetRTCHoldingSummary"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As GetRTCHoldingSummaryRow
                Get
                    Return CType(Me.Rows(index),GetRTCHoldingSummaryRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New GetRTCHoldingSummaryRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(GetRTCHoldingSummaryRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class GetRTCHoldingSummaryRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstSelectByStockViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHstSelectByStockViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHstSelectByStockView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHstSelectByStockViewRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionMstHstSelectByStockViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionMstHstSelectByStockViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionMstHstSelectByStockViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstSelectByStockViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class PoolFundAllocationSummaryDataTable
            Inherits Global.System.Data.TypedTableBase(Of PoolFundAllocationSummaryRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "PoolFundAllocationSummary"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As PoolFundAllocationSummaryRow
                Get
                    Return CType(Me.Rows(index),PoolFundAllocationSummaryRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PoolFundAllocationSummaryRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PoolFundAllocationSummaryRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PoolFundAllocationSummaryRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class PoolFundCashAvailable_ListingDataTable
            Inherits Global.System.Data.TypedTableBase(Of PoolFundCashAvailable_ListingRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "PoolFundCashAvailable_Listing"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As PoolFundCashAvailable_ListingRow
                Get
                    Return CType(Me.Rows(index),PoolFundCashAvailable_ListingRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PoolFundCashAvailable_ListingRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PoolFundCashAvailable_ListingRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PoolFundCashAvailable_ListingRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class PoolFundCashAvailable_Listing_SellDataTable
            Inherits Global.System.Data.TypedTableBase(Of PoolFundCashAvailable_Listing_SellRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "PoolFundCashAvailable_Listing_Sell"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As PoolFundCashAvailable_Listing_SellRow
                Get
                    Return CType(Me.Rows(index),PoolFundCashAvailable_Listing_SellRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PoolFundCashAvailable_Listing_SellRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PoolFundCashAvailable_Listing_SellRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PoolFundCashAvailable_Listing_SellRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class PoolOrderSummaryDataTable
            Inherits Global.System.Data.TypedTableBase(Of PoolOrderSummaryRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "PoolOrderSummary"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As PoolOrderSummaryRow
                Get
                    Return CType(Me.Rows(index),PoolOrderSummaryRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PoolOrderSummaryRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PoolOrderSummaryRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PoolOrderSummaryRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class PoolRTCFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of PoolRTCFundViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "PoolRTCFundView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As PoolRTCFundViewRow
                Get
                    Return CType(Me.Rows(index),PoolRTCFundViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New PoolRTCFundViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(PoolRTCFundViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PoolRTCFundViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class RTCOrderListDataTable
            Inherits Global.System.Data.TypedTableBase(Of RTCOrderListRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "RTCOrderList"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As RTCOrderListRow
                Get
                    Return CType(Me.Rows(index),RTCOrderListRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New RTCOrderListRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RTCOrderListRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class RTCOrderListRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class RebalancingMasterViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of RebalancingMasterViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "RebalancingMasterView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As RebalancingMasterViewRow
                Get
                    Return CType(Me.Rows(index),RebalancingMasterViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New RebalancingMasterViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RebalancingMasterViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class RebalancingMasterViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectByFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectByFundViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pLorvoVexPositionMstHstSelectByFundView"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectByFundViewRow
                Get
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectByFundViewRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("StockName", GetType(String))
                Me.Columns.Add("qAssetClass", GetType(String))
                Me.Columns.Add("UnitFaceValue", GetType(Double))
                Me.Columns.Add("Price", GetType(Double))
                Me.Columns.Add("MarketValueFC", GetType(Double))
                Me.Columns.Add("CostFC", GetType(Double))
                Me.Columns.Add("CostSC", GetType(Double))
                Me.Columns.Add("AvgCost", GetType(Double))
                Me.Columns.Add("AvgCostSC", GetType(Double))
                Me.Columns.Add("AccruedInterest", GetType(Double))
                Me.Columns.Add("UnGnL", GetType(Double))
                Me.Columns.Add("qKLSESector", GetType(String))
                Me.Columns.Add("qIntSector", GetType(String))
                Me.Columns.Add("SectorName", GetType(String))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("Weight", GetType(Double))
                Me.Columns.Add("TTrade", GetType(Integer))
                Me.Columns.Add("FreezeUnit", GetType(Double))
            End Sub
            
            Public Function NewpLorvoVexPositionMstHstSelectByFundViewRow() As pLorvoVexPositionMstHstSelectByFundViewRow
                Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectByFundViewRow)
            End Function
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pLorvoVexPositionMstHstSelectByFundViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pLorvoVexPositionMstHstSelectByFundViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionMstHstSelectByFundViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"),String)
                End Get
                Set
                    Me("qStockCode") = value
                End Set
            End Property
            
            Public Property StockName() As String
                Get
                    Return CType(Me("StockName"),String)
                End Get
                Set
                    Me("StockName") = value
                End Set
            End Property
            
            Public Property qAssetClass() As String
                Get
                    Return CType(Me("qAssetClass"),String)
                End Get
                Set
                    Me("qAssetClass") = value
                End Set
            End Property
            
            Public Property UnitFaceValue() As Double
                Get
                    Return CType(Me("UnitFaceValue"),Double)
                End Get
                Set
                    Me("UnitFaceValue") = value
                End Set
            End Property
            
            Public Property Price() As Double
                Get
                    Return CType(Me("Price"),Double)
                End Get
                Set
                    Me("Price") = value
                End Set
            End Property
            
            Public Property MarketValueFC() As Double
                Get
                    Return CType(Me("MarketValueFC"),Double)
                End Get
                Set
                    Me("MarketValueFC") = value
                End Set
            End Property
            
            Public Property CostFC() As Double
                Get
                    Return CType(Me("CostFC"),Double)
                End Get
                Set
                    Me("CostFC") = value
                End Set
            End Property
            
            Public Property CostSC() As Double
                Get
                    Return CType(Me("CostSC"),Double)
                End Get
                Set
                    Me("CostSC") = value
                End Set
            End Property
            
            Public Property AvgCost() As Double
                Get
                    Return CType(Me("AvgCost"),Double)
                End Get
                Set
                    Me("AvgCost") = value
                End Set
            End Property
            
            Public Property AvgCostSC() As Double
                Get
                    Return CType(Me("AvgCostSC"),Double)
                End Get
                Set
                    Me("AvgCostSC") = value
                End Set
            End Property
            
            Public Property AccruedInterest() As Double
                Get
                    Return CType(Me("AccruedInterest"),Double)
                End Get
                Set
                    Me("AccruedInterest") = value
                End Set
            End Property
            
            Public Property UnGnL() As Double
                Get
                    Return CType(Me("UnGnL"),Double)
                End Get
                Set
                    Me("UnGnL") = value
                End Set
            End Property
            
            Public Property qKLSESector() As String
                Get
                    Return CType(Me("qKLSESector"),String)
                End Get
                Set
                    Me("qKLSESector") = value
                End Set
            End Property
            
            Public Property qIntSector() As String
                Get
                    Return CType(Me("qIntSector"),String)
                End Get
                Set
                    Me("qIntSector") = value
                End Set
            End Property
            
            Public Property SectorName() As String
                Get
                    Return CType(Me("SectorName"),String)
                End Get
                Set
                    Me("SectorName") = value
                End Set
            End Property
            
            Public Property StockCurrency() As String
                Get
                    Return CType(Me("StockCurrency"),String)
                End Get
                Set
                    Me("StockCurrency") = value
                End Set
            End Property
            
            Public Property Weight() As Double
                Get
                    Return CType(Me("Weight"),Double)
                End Get
                Set
                    Me("Weight") = value
                End Set
            End Property
            
            Public Property TTrade() As Integer
                Get
                    Return CType(Me("TTrade"),Integer)
                End Get
                Set
                    Me("TTrade") = value
                End Set
            End Property
            
            Public Property FreezeUnit() As Double
                Get
                    Return CType(Me("FreezeUnit"),Double)
                End Get
                Set
                    Me("FreezeUnit") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_FoEqtPositionTrnSecurityCalsavoSelectByBroker"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow
                Get
                    Return CType(Me.Rows(index),pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSecurityCalsavoSelectByBrokerRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSecurityCalsavoSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_FoEqtPositionTrnSecurityCalsavoSelectRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_FoEqtPositionTrnSecurityCalsavoSelect"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_FoEqtPositionTrnSecurityCalsavoSelectRow
                Get
                    Return CType(Me.Rows(index),pv_FoEqtPositionTrnSecurityCalsavoSelectRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pv_FoEqtPositionTrnSecurityCalsavoSelectRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pv_FoEqtPositionTrnSecurityCalsavoSelectRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSecurityCalsavoSelectRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSelectForPrintConfirmationDataTable
            Inherits Global.System.Data.TypedTableBase(Of pv_FoEqtPositionTrnSelectForPrintConfirmationRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pv_FoEqtPositionTrnSelectForPrintConfirmation"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pv_FoEqtPositionTrnSelectForPrintConfirmationRow
                Get
                    Return CType(Me.Rows(index),pv_FoEqtPositionTrnSelectForPrintConfirmationRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pv_FoEqtPositionTrnSelectForPrintConfirmationRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pv_FoEqtPositionTrnSelectForPrintConfirmationRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_FoEqtPositionTrnSelectForPrintConfirmationRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_FoEqtHoldingMst_BrokerViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_FoEqtHoldingMst_BrokerViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_FoEqtHoldingMst_BrokerView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_FoEqtHoldingMst_BrokerViewRow
                Get
                    Return CType(Me.Rows(index),sp_FoEqtHoldingMst_BrokerViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_FoEqtHoldingMst_BrokerViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_FoEqtHoldingMst_BrokerViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_FoEqtHoldingMst_BrokerViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_GetPriceAlertViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetPriceAlertViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetPriceAlertView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetPriceAlertViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetPriceAlertViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetPriceAlertViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetPriceAlertViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetPriceAlertViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_PoolSubPoolAllocationDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_PoolSubPoolAllocationRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_PoolSubPoolAllocation"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_PoolSubPoolAllocationRow
                Get
                    Return CType(Me.Rows(index),sp_PoolSubPoolAllocationRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_PoolSubPoolAllocationRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_PoolSubPoolAllocationRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_PoolSubPoolAllocationRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_PoolWithdrawalListDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_PoolWithdrawalListRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_PoolWithdrawalList"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_PoolWithdrawalListRow
                Get
                    Return CType(Me.Rows(index),sp_PoolWithdrawalListRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("FundName", GetType(String))
                Me.Columns.Add("Type", GetType(String))
                Me.Columns.Add("GrossProceed", GetType(Double))
                Me.Columns.Add("Generated", GetType(String))
            End Sub
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_PoolWithdrawalListRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_PoolWithdrawalListRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_PoolWithdrawalListRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"),String)
                End Get
                Set
                    Me("qFundCode") = value
                End Set
            End Property
            
            Public Property FundName() As String
                Get
                    Return CType(Me("FundName"),String)
                End Get
                Set
                    Me("FundName") = value
                End Set
            End Property
            
            Public Property Type() As String
                Get
                    Return CType(Me("Type"),String)
                End Get
                Set
                    Me("Type") = value
                End Set
            End Property
            
            Public Property GrossProceed() As Double
                Get
                    Return CType(Me("GrossProceed"),Double)
                End Get
                Set
                    Me("GrossProceed") = value
                End Set
            End Property
            
            Public Property Generated() As String
                Get
                    Return CType(Me("Generated"),String)
                End Get
                Set
                    Me("Generated") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class v_FoTrdLossBndDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_FoTrdLossBndRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "v_FoTrdLossBnd"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_FoTrdLossBndRow
                Get
                    Return CType(Me.Rows(index),v_FoTrdLossBndRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_FoTrdLossBndRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_FoTrdLossBndRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class v_FoTrdLossBndRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
