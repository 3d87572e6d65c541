Namespace RenvaNor
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDescNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEPFFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEPFFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusDescNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupingFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupingFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pFoUTFPositionTrnCheckUTFTrnIDStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tablepFoUTFPositionTrnCheckUTFTrnIDStatus As pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus = CType(Me.Table,pFoUTFPositionTrnCheckUTFTrnIDStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RtnMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus.RtnMsgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RtnMsg' in table 'pFoUTFPositionTrnCheckUTFTrnIDStatus' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus.RtnMsgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRtnMsgNull() As Boolean
            Return Me.IsNull(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus.RtnMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRtnMsgNull()
            Me(Me.tablepFoUTFPositionTrnCheckUTFTrnIDStatus.RtnMsgColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fn_GetUTFFloatPriceRow
        Inherits Global.System.Data.DataRow
        
        Private tablefn_GetUTFFloatPrice As fn_GetUTFFloatPriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefn_GetUTFFloatPrice = CType(Me.Table,fn_GetUTFFloatPriceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFFloatPrice() As Double
            Get
                Try 
                    Return CType(Me(Me.tablefn_GetUTFFloatPrice.UTFFloatPriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTFFloatPrice' in table 'fn_GetUTFFloatPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_GetUTFFloatPrice.UTFFloatPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUTFFloatPriceNull() As Boolean
            Return Me.IsNull(Me.tablefn_GetUTFFloatPrice.UTFFloatPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUTFFloatPriceNull()
            Me(Me.tablefn_GetUTFFloatPrice.UTFFloatPriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoUTFDistTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoUTFDistTrn As BoUTFDistTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoUTFDistTrn = CType(Me.Table,BoUTFDistTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.qEvtDeclareIDColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistDE() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistDEColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistDEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistForeignTax() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistForeignTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistForeignTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistLocalTax() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistLocalTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistLocalTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistNonAllowExp() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistNonAllowExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistNonAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistNonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistNonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistNonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsBF() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.UnitsBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.UnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistUnits() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistUnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistWTHTax() As Decimal
            Get
                Return CType(Me(Me.tableBoUTFDistTrn.DistWTHTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoUTFDistTrn.DistWTHTaxColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fn_UTFSetProcessAccDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablefn_UTFSetProcessAccDate As fn_UTFSetProcessAccDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefn_UTFSetProcessAccDate = CType(Me.Table,fn_UTFSetProcessAccDateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablefn_UTFSetProcessAccDate.qDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDate' in table 'fn_UTFSetProcessAccDate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefn_UTFSetProcessAccDate.qDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDateNull() As Boolean
            Return Me.IsNull(Me.tablefn_UTFSetProcessAccDate.qDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDateNull()
            Me(Me.tablefn_UTFSetProcessAccDate.qDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tmpUTFDailyIncomeDistTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tabletmpUTFDailyIncomeDistTrn As tmpUTFDailyIncomeDistTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmpUTFDailyIncomeDistTrn = CType(Me.Table,tmpUTFDailyIncomeDistTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDistTrnID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qDistTrnIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qDistTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFIDEventID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qFIDEventIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qFIDEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDistribution() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.TotalDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.TotalDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendEqualization() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.DividendEqualizationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.DividendEqualizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTaxation() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.LocalTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.LocalTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignTaxation() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.ForeignTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.ForeignTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonAllowableExp() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.NonAllowableExpColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.NonAllowableExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.NonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.NonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxAmt() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.WTHTaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.WTHTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistAmount() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.NetDistAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.NetDistAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistMethod() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.DistMethodColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.DistMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnEventTrxID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qTrnEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qTrnEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFEventID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.qUTFEventIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.qUTFEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.StatusColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeDistTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeDistTrn.KeyInDateColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGenDailyIncomeDistTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGenDailyIncomeDistTrn As spGenDailyIncomeDistTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGenDailyIncomeDistTrn = CType(Me.Table,spGenDailyIncomeDistTrnDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFMatchingProcessRetailRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUTFMatchingProcessRetail As spUTFMatchingProcessRetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUTFMatchingProcessRetail = CType(Me.Table,spUTFMatchingProcessRetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFMatchingProcessRetail.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFMatchingProcessRetail.qUTFTrnIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
