Option Strict Off
Option Explicit On

Namespace RS_CALSAVOEquity
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    Partial Public Class _Limit_StockAttributeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attribute() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute.AttributeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute.AttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_StockAttribute.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_StockAttribute_StockNameRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_StockAttribute_StockName As _Limit_StockAttribute_StockNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_StockAttribute_StockName = CType(Me.Table,_Limit_StockAttribute_StockNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute_StockName.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute_StockName.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attribute() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute_StockName.AttributeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.AttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_StockAttribute_StockName.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_StockAttribute_StockName.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table '_Limit_StockAttribute_StockName' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.table_Limit_StockAttribute_StockName.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.table_Limit_StockAttribute_StockName.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_PriceLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_PriceLimitCalsavo As _Limit_PriceLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_PriceLimitCalsavo = CType(Me.Table,_Limit_PriceLimitCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAX_Price() As Double
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.MAX_PriceColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.MAX_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_Price() As Double
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.MIN_PriceColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.MIN_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_PriceLimitCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_PriceLimitCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_TenorLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_TenorLimitCalsavo As _Limit_TenorLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_TenorLimitCalsavo = CType(Me.Table,_Limit_TenorLimitCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.TenorColumn),Integer)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.TenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_TenorLimitCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TenorLimitCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_TransactionLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_TransactionLimitCalsavo As _Limit_TransactionLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_TransactionLimitCalsavo = CType(Me.Table,_Limit_TransactionLimitCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUserID() As String
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.qUserIDColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.qUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.TypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Threshold() As Double
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ThresholdColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.ThresholdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransactionLimit() As Double
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.TransactionLimitColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.TransactionLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdditionalLimit() As Double
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.AdditionalLimitColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.AdditionalLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckLevel() As Integer
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.CheckLevelColumn),Integer)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.CheckLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_TransactionLimitCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_TransactionLimitCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOThresholdTierCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOThresholdTierCalsavo As aaDORDAVIOThresholdTierCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOThresholdTierCalsavo = CType(Me.Table,aaDORDAVIOThresholdTierCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTierID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.qTierIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.qTierIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TriggerFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.TriggerFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.TriggerFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOThresholdTierCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class _Limit_ApprovalLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_ApprovalLimitCalsavo As _Limit_ApprovalLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_ApprovalLimitCalsavo = CType(Me.Table,_Limit_ApprovalLimitCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUserID() As String
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.qUserIDColumn),String)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.qUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ComplianceAssetClassColumn),String)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApprovalLimit() As Double
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ApprovalLimitColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.ApprovalLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActiveFlag() As Boolean
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.ActiveFlagColumn),Boolean)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.ActiveFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.table_Limit_ApprovalLimitCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _Limit_FundGrpLimitTypeRow
        Inherits Global.System.Data.DataRow
        
        Private table_Limit_FundGrpLimitType As _Limit_FundGrpLimitTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_Limit_FundGrpLimitType = CType(Me.Table,_Limit_FundGrpLimitTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundGrpCode() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.qFundGrpCodeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.qFundGrpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitType() As String
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.LimitTypeColumn),String)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.LimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Limit_MAX() As Double
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.Limit_MAXColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.Limit_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Limit_MIN() As Double
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.Limit_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThresHold() As Double
            Get
                Return CType(Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn),Double)
            End Get
            Set
                Me(Me.table_Limit_FundGrpLimitType.ThresHoldColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
