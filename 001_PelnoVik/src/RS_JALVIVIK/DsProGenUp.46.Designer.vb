Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetMultiClassFWDMstHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetMultiClassFWDMstHst.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pGetMultiClassFWDMstHst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepGetMultiClassFWDMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepGetMultiClassFWDMstHst.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pGetMultiClassFWDMstHst' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMultiClassFWDMstHst.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablepGetMultiClassFWDMstHst.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablepGetMultiClassFWDMstHst.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepGetMultiClassFWDMstHst.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablepGetMultiClassFWDMstHst.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaAAAUPricingFeeFormulaCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAUPricingFeeFormulaCalsavo As aaAAAUPricingFeeFormulaCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaAAAUPricingFeeFormulaCalsavo = CType(Me.Table,aaAAAUPricingFeeFormulaCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field() As String
            Get
                Return CType(Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.FieldColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.FieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Formula() As String
            Get
                Return CType(Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.FormulaColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.FormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAUPricingFeeFormulaCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pBoAAAUPricingTrnGetMCRSumRow
        Inherits Global.System.Data.DataRow
        
        Private tablepBoAAAUPricingTrnGetMCRSum As pBoAAAUPricingTrnGetMCRSumDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepBoAAAUPricingTrnGetMCRSum = CType(Me.Table,pBoAAAUPricingTrnGetMCRSumDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCR() As Double
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.MCRColumn),Double)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.MCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBF' in table 'pBoAAAUPricingTrnGetMCRSum' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gains() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.GainsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gains' in table 'pBoAAAUPricingTrnGetMCRSum' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.GainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassCapFXAdj() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassCapFXAdjColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassCapFXAdj' in table 'pBoAAAUPricingTrnGetMCRSum' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassCapFXAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.FeeTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeeToday' in table 'pBoAAAUPricingTrnGetMCRSum' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.FeeTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CapitalToday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.CapitalTodayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CapitalToday' in table 'pBoAAAUPricingTrnGetMCRSum' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.CapitalTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassGains() As Decimal
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassDistribution() As Decimal
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBFFXGains() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFFXGainsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAVBFFXGains' in table 'pBoAAAUPricingTrnGetMCRSum' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFFXGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundingAdj() As Decimal
            Get
                Return CType(Me(Me.tablepBoAAAUPricingTrnGetMCRSum.RoundingAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tablepBoAAAUPricingTrnGetMCRSum.RoundingAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVBFNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGainsNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.GainsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGainsNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.GainsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClassCapFXAdjNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassCapFXAdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClassCapFXAdjNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.ClassCapFXAdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeeTodayNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.FeeTodayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeeTodayNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.FeeTodayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCapitalTodayNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.CapitalTodayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCapitalTodayNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.CapitalTodayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNAVBFFXGainsNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFFXGainsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNAVBFFXGainsNull()
            Me(Me.tablepBoAAAUPricingTrnGetMCRSum.NAVBFFXGainsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode As pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode = CType(Me.Table,pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCMM() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCMMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCMM' in table 'pLorvoVexPositionTrnSelectUnsettleTrnByFund"& _ 
                            "Code' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SCMMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExRate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExRateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExRate' in table 'pLorvoVexPositionTrnSelectUnsettleTrnByFun"& _ 
                            "dCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.ExRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnSelectUnsettleTrnByFundCode.SettleGroupColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
