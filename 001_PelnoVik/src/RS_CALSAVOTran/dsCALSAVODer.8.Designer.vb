Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDerAttributeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerAttributeCalsavo As aaDerAttributeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDerAttributeCalsavo = CType(Me.Table,aaDerAttributeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AttributeCode() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCalsavo.AttributeCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCalsavo.AttributeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Attribute() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCalsavo.AttributeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCalsavo.AttributeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDerAttributeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDerAttributeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDerAttributeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerAttributeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerUnderlyingCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerUnderlyingCalsavo As aaDerUnderlyingCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDerUnderlyingCalsavo = CType(Me.Table,aaDerUnderlyingCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUnderlyingCode() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.qUnderlyingCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.qUnderlyingCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingName() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingOthCode() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingOthCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingOthCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnderlyingCurrency() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.UnderlyingCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpotPrice() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.SpotPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.SpotPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractMultiple() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractMultipleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.iContractMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractRndOption() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractRndOptionColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.iContractRndOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iContractRndDecimal() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.iContractRndDecimalColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.iContractRndDecimalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GearingRatio() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.GearingRatioColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.GearingRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CallableFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.CallableFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.CallableFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KOSettLag() As Integer
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KOSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KORebatePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KORebatePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KORebatePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KOObservation() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOObservationColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KOObservationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KIObservation() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KIObservationColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KIObservationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedStrikePrice() As Boolean
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedStrikePriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FixedStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedCallStrikePrice() As Boolean
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedCallStrikePriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FixedCallStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedKOPrice() As Boolean
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedKOPriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FixedKOPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FixedKIPrice() As Boolean
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FixedKIPriceColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FixedKIPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FStrikePricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FStrikePricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FStrikePricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FStrikePrice() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCallStrikePricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCallStrikePrice() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FCallStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FKOPricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKOPricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FKOPricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FKOPrice() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKOPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FKOPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FKIPricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKIPricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FKIPricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FKIPrice() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.FKIPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.FKIPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KOStepDownPerc() As Double
            Get
                Return CType(Me(Me.tableaaDerUnderlyingCalsavo.KOStepDownPercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerUnderlyingCalsavo.KOStepDownPercColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDerCouponEventMngtCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerCouponEventMngtCalsavo As aaDerCouponEventMngtCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDerCouponEventMngtCalsavo = CType(Me.Table,aaDerCouponEventMngtCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeriodNo() As Integer
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.PeriodNoColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.PeriodNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementDate() As Date
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.SettlementDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.SettlementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponRate() As Double
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.CouponRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.CouponRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerCouponEventMngtCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class aaDerEventMngtCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDerEventMngtCalsavo As aaDerEventMngtCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDerEventMngtCalsavo = CType(Me.Table,aaDerEventMngtCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUnderlyingCode() As String
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.qUnderlyingCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.qUnderlyingCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventID() As String
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.qEventIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.qEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PeriodNo() As Integer
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.PeriodNoColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.PeriodNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartDate() As Date
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.StartDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndDate() As Date
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.EndDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettlementDate() As Date
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.SettlementDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.SettlementDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradingDays() As Integer
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.TradingDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.TradingDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlStrikePricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlStrikePricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlStrikePricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlStrikePrice() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlCallStrikePricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlCallStrikePrice() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlCallStrikePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlKOPricePerc() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKOPricePercColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlKOPricePercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlKOPrice() As Double
            Get
                Return CType(Me(Me.tableaaDerEventMngtCalsavo.FlKOPriceColumn),Double)
            End Get
            Set
                Me(Me.tableaaDerEventMngtCalsavo.FlKOPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
