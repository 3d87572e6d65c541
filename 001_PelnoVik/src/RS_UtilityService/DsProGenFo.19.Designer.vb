Option Strict Off
Option Explicit On

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExecuted_TimeStampNull()
            Me(Me.tableFoDORDAVIOInstructionTrn.Executed_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExecuted_UserNull() As Boolean
            Return Me.IsNull(Me.tableFoDORDAVIOInstructionTrn.Executed_UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExecuted_UserNull()
            Me(Me.tableFoDORDAVIOInstructionTrn.Executed_UserColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoCTMMapStockPdfRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoCTMMapStockPdf As FoCTMMapStockPdfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoCTMMapStockPdf = CType(Me.Table,FoCTMMapStockPdfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExtCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapStockPdf.qExtCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapStockPdf.qExtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLocalCode() As String
            Get
                Return CType(Me(Me.tableFoCTMMapStockPdf.qLocalCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapStockPdf.qLocalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableFoCTMMapStockPdf.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapStockPdf.SourceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoCTMMapStockPdf.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCTMMapStockPdf.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoCTMMapStockPdf.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoCTMMapStockPdf.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexPositionMstHst_OverviewRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexPositionMstHst_Overview As LorvoVexPositionMstHst_OverviewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexPositionMstHst_Overview = CType(Me.Table,LorvoVexPositionMstHst_OverviewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'LorvoVexPositionMstHst_Overview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStockPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStockPerc' in table 'LorvoVexPositionMstHst_Over"& _ 
                            "view' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValuePerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValuePerc' in table 'LorvoVexPositionMstHst_Overview' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgCost' in table 'LorvoVexPositionMstHst_Overview' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableLorvoVexPositionMstHst_Overview.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsStockPercNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsStockPercNull()
            Me(Me.tableLorvoVexPositionMstHst_Overview.UnrealisedGainsStockPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValuePercNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValuePercNull()
            Me(Me.tableLorvoVexPositionMstHst_Overview.MarketValuePercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgCostNull() As Boolean
            Return Me.IsNull(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgCostNull()
            Me(Me.tableLorvoVexPositionMstHst_Overview.AvgCostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexNavTwrrHstProductMarketValueChartDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexNavTwrrHstProductMarketValueChartData As pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData = CType(Me.Table,pLorvoVexNavTwrrHstProductMarketValueChartDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProductMarketValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProductMarketValue' in table 'pLorvoVexNavTwrrHstProductMarketValu"& _ 
                            "eChartData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProductMarketValueNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProductMarketValueNull()
            Me(Me.tablepLorvoVexNavTwrrHstProductMarketValueChartData.ProductMarketValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOUploadFieldCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOUploadFieldCalsavo As FoDORDAVIOUploadFieldCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOUploadFieldCalsavo = CType(Me.Table,FoDORDAVIOUploadFieldCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFieldName() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.qFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadFieldCalsavo.qFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadFieldCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadFieldCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOUploadSourceIDCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOUploadSourceIDCalsavo As FoDORDAVIOUploadSourceIDCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOUploadSourceIDCalsavo = CType(Me.Table,FoDORDAVIOUploadSourceIDCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSourceID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.qSourceIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.qSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceName() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.SourceNameColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.SourceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadSourceIDCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoDORDAVIOUploadMapCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoDORDAVIOUploadMapCalsavo As FoDORDAVIOUploadMapCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoDORDAVIOUploadMapCalsavo = CType(Me.Table,FoDORDAVIOUploadMapCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSourceID() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.qSourceIDColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.qSourceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFieldName() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.qFieldNameColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.qFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExcelColName() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExcelColNameColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExcelColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MapTable() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.MapTableColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.MapTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtKey() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExtKeyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.ExtKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalKey() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.LocalKeyColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.LocalKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableFoDORDAVIOUploadMapCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoIntBloombergAIMTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoIntBloombergAIMTrn As FoIntBloombergAIMTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoIntBloombergAIMTrn = CType(Me.Table,FoIntBloombergAIMTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBatchID() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.qBatchIDColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.qBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeFeed_ID() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TradeFeed_IDColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TradeFeed_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionNumber() As String
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.TransactionNumberColumn),String)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.TransactionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecurityProductKey() As Integer
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.SecurityProductKeyColumn),Integer)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.SecurityProductKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AsOfTradeDate() As Date
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.AsOfTradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.AsOfTradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordType() As Integer
            Get
                Return CType(Me(Me.tableFoIntBloombergAIMTrn.RecordTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableFoIntBloombergAIMTrn.RecordTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
