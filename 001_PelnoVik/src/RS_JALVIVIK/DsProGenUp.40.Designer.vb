Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RptUPricingTrnSelectByDateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTMngFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTTrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTTrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicensesFees() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTLicensesFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTLicensesFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CustodianFeeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1Rate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1RateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges1RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2Rate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2RateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OthCharges2RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicenseFeeRate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.LicenseFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.LicenseFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeRate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.PerfFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFeeRate() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFeeRateColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitCancellationSettLag() As Integer
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCancellationSettLagColumn),Integer)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitCancellationSettLagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrDistribution() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrLicenseFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrLicenseFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrGSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrGSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrGSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrPerfFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OvrBuyPrice() As Decimal
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrBuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.OvrBuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagMngFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagMngFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagTrusteeFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagTrusteeFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagCustodianFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagCustodianFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagAuditorFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagAuditorFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges1() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagOthCharges1Column),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagOthCharges2() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagOthCharges2Column),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagLicenseFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagLicenseFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagLicenseFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagBrokerageFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagBrokerageFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTFlagPerfFee() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagPerfFeeColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.GSTFlagPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtFlag() As Short
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ExtFlagColumn),Short)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ExtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CalcFlag() As Boolean
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.CalcFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.CalcFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefFundCode() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.RefFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.RefFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitRatio() As Double
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitRatioColumn),Double)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UnitRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPMethod() As Short
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.UPMethodColumn),Short)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.UPMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastCalculation() As Date
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.LastCalculationColumn),Date)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.LastCalculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PublishPriceRoundOption() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.PublishPriceRoundOptionColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.PublishPriceRoundOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablesp_RptUPricingTrnSelectByDate.BCCColumn),String)
            End Get
            Set
                Me(Me.tablesp_RptUPricingTrnSelectByDate.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundPrefixMapNull() As Boolean
            Return Me.IsNull(Me.tablesp_RptUPricingTrnSelectByDate.FundPrefixMapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundPrefixMapNull()
            Me(Me.tablesp_RptUPricingTrnSelectByDate.FundPrefixMapColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexUnitPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexUnitPricingTrn As LorvoVexUnitPricingTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexUnitPricingTrn = CType(Me.Table,LorvoVexUnitPricingTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitPricingFlag() As Short
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.UnitPricingFlagColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.UnitPricingFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUPTID() As String
            Get
                Try 
                    Return CType(Me(Me.tableLorvoVexUnitPricingTrn.qUPTIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUPTID' in table 'LorvoVexUnitPricingTrn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.qUPTIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ValDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.BuyPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.SellPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.SellPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.ValPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.ValPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexUnitPricingTrn.LastValPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexUnitPricingTrn.LastValPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
