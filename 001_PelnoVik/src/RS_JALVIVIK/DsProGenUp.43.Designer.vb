Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spChangeSettlementDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.SettCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablespChangeSettlementDate.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablespChangeSettlementDate.SettleIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_UPProfitMovementCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_UPProfitMovementCheck As sp_UPProfitMovementCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_UPProfitMovementCheck = CType(Me.Table,sp_UPProfitMovementCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablesp_UPProfitMovementCheck.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_UPProfitMovementCheck.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_UPProfitMovementCheck.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_UPProfitMovementCheck.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotValgains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_UPProfitMovementCheck.TotValgainsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotValgains' in table 'sp_UPProfitMovementCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UPProfitMovementCheck.TotValgainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUnitsBF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_UPProfitMovementCheck.TotalUnitsBFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalUnitsBF' in table 'sp_UPProfitMovementCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UPProfitMovementCheck.TotalUnitsBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProfitMovPerUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_UPProfitMovementCheck.ProfitMovPerUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProfitMovPerUnit' in table 'sp_UPProfitMovementCheck' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_UPProfitMovementCheck.ProfitMovPerUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotValgainsNull() As Boolean
            Return Me.IsNull(Me.tablesp_UPProfitMovementCheck.TotValgainsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotValgainsNull()
            Me(Me.tablesp_UPProfitMovementCheck.TotValgainsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUnitsBFNull() As Boolean
            Return Me.IsNull(Me.tablesp_UPProfitMovementCheck.TotalUnitsBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUnitsBFNull()
            Me(Me.tablesp_UPProfitMovementCheck.TotalUnitsBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProfitMovPerUnitNull() As Boolean
            Return Me.IsNull(Me.tablesp_UPProfitMovementCheck.ProfitMovPerUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProfitMovPerUnitNull()
            Me(Me.tablesp_UPProfitMovementCheck.ProfitMovPerUnitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAUPricingTrnExtRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingTrnExt As BoAAAUPricingTrnExtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingTrnExt = CType(Me.Table,BoAAAUPricingTrnExtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.BaseFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.BaseFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitMultiple() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.UnitMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.UnitMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseUnitHold() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.BaseUnitHoldColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.BaseUnitHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPrice() As Double
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.UnitPriceColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.UnitPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseUnitBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.BaseUnitBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.BaseUnitBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewBaseUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.NewBaseUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.NewBaseUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewCapital() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.NewCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.NewCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseMV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.BaseMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.BaseMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherAssetValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrnExt.OtherAssetValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrnExt.OtherAssetValueColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spGetBaseFundInputRow
        Inherits Global.System.Data.DataRow
        
        Private tablespGetBaseFundInput As spGetBaseFundInputDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespGetBaseFundInput = CType(Me.Table,spGetBaseFundInputDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseFundCode() As String
            Get
                Return CType(Me(Me.tablespGetBaseFundInput.BaseFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablespGetBaseFundInput.BaseFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DollarCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetBaseFundInput.DollarCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DollarCreated' in table 'spGetBaseFundInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetBaseFundInput.DollarCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fees() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetBaseFundInput.FeesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fees' in table 'spGetBaseFundInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetBaseFundInput.FeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitsCreated() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetBaseFundInput.UnitsCreatedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitsCreated' in table 'spGetBaseFundInput' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetBaseFundInput.UnitsCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDollarCreatedNull() As Boolean
            Return Me.IsNull(Me.tablespGetBaseFundInput.DollarCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDollarCreatedNull()
            Me(Me.tablespGetBaseFundInput.DollarCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFeesNull() As Boolean
            Return Me.IsNull(Me.tablespGetBaseFundInput.FeesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFeesNull()
            Me(Me.tablespGetBaseFundInput.FeesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitsCreatedNull() As Boolean
            Return Me.IsNull(Me.tablespGetBaseFundInput.UnitsCreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitsCreatedNull()
            Me(Me.tablespGetBaseFundInput.UnitsCreatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingJournalCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingJournalCalsavo As BoAAAUPricingJournalCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingJournalCalsavo = CType(Me.Table,BoAAAUPricingJournalCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPricingColName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.UPricingColNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.UPricingColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.DebitGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.DebitGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.CreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.CreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalGrp() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.JournalGrpColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.JournalGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlag() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.GSTFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.GSTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTDebitGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.GSTDebitGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.GSTDebitGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCreditGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.GSTCreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.GSTCreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagField() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.GSTFlagFieldColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.GSTFlagFieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SvcNGSTDebitGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.SvcNGSTDebitGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.SvcNGSTDebitGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SvcNGSTCreditGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.SvcNGSTCreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.SvcNGSTCreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPricingGSTColName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.UPricingGSTColNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.UPricingGSTColNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCJournalFlag() As Boolean
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.MCJournalFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.MCJournalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MCRExtColName() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingJournalCalsavo.MCRExtColNameColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingJournalCalsavo.MCRExtColNameColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
