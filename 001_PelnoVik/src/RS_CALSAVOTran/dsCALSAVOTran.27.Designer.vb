Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoLookUp.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoLookUp.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoLookUp.FundCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavoLookUp.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavoLookUp.UTFlagColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class v_LorvoVexFundPrefixCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tablev_LorvoVexFundPrefixCalsavo As v_LorvoVexFundPrefixCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablev_LorvoVexFundPrefixCalsavo = CType(Me.Table,v_LorvoVexFundPrefixCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundPrefixColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundPrefixMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundGrpCode() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.qFundGrpCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.qFundGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefix() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundGrpPrefixColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundGrpPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundGrpPrefixMap() As String
            Get
                Return CType(Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundGrpPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexFundPrefixCalsavo.FundGrpPrefixMapColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOFundCalsavoListRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOFundCalsavoList As paaDORDAVIOFundCalsavoListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundCalsavoList = CType(Me.Table,paaDORDAVIOFundCalsavoListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOFundCalsavoList.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFundCalsavoList.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tablepaaDORDAVIOFundCalsavoList.FundNameColumn),String)
            End Get
            Set
                Me(Me.tablepaaDORDAVIOFundCalsavoList.FundNameColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOFundCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOFundCalsavoLookUp As paaDORDAVIOFundCalsavoLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundCalsavoLookUp = CType(Me.Table,paaDORDAVIOFundCalsavoLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paaDORDAVIOFundGrpCalsavoLookUpRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaaDORDAVIOFundGrpCalsavoLookUp As paaDORDAVIOFundGrpCalsavoLookUpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaaDORDAVIOFundGrpCalsavoLookUp = CType(Me.Table,paaDORDAVIOFundGrpCalsavoLookUpDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOStrategyCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOStrategyCalsavo As aaDORDAVIOStrategyCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategyCalsavo = CType(Me.Table,aaDORDAVIOStrategyCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyCalsavo.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyCalsavo.qStrategyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrategyName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyCalsavo.StrategyNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyCalsavo.StrategyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOStrategyStockCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOStrategyStockCalsavo As aaDORDAVIOStrategyStockCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategyStockCalsavo = CType(Me.Table,aaDORDAVIOStrategyStockCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavo.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavo.qStrategyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StrategyPercentage() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavo.StrategyPercentageColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavo.StrategyPercentageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange As aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange = CType(Me.Table,aaDORDAVIOStrategyStockCalsavoSelectByStrategyExchangeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'aaDORDAVIOStrategyStockCalsavoSelectByStrategyExcha"& _ 
                            "nge' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tableaaDORDAVIOStrategyStockCalsavoSelectByStrategyExchange.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_aaDORDAVIOFundCALSAVOAll As tbl_aaDORDAVIOFundCALSAVOAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_aaDORDAVIOFundCALSAVOAll = CType(Me.Table,tbl_aaDORDAVIOFundCALSAVOAllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefix() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPrefixColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPrefixMap() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPrefixMapColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPrefixMapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundNameColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundDesc() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundDescColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BNDSourceColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BNDSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EQTSourceColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EQTSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FXSourceColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FXSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCurrencyColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntityLoc() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PaymentEntityLocColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PaymentEntityLocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntityFor() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PaymentEntityForColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PaymentEntityForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignLiquidityCurr() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ForeignLiquidityCurrColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ForeignLiquidityCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qManagerCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qManagerCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qManagerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADI() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ADIColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADINo() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ADINoColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ADINoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EqtMonitorFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EqtMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EqtMonitorFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndMonitorFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BndMonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BndMonitorFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundPaidUpCapital() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPaidUpCapitalColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundPaidUpCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MgsFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MgsFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MgsFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinanceYrStart() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FinanceYrStartColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FinanceYrStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FinanceYrEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomFinanceYrEnd() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.NomFinanceYrEndColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.NomFinanceYrEndColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
