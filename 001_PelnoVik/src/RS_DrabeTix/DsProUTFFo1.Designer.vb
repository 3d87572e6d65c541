Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SumCF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SumCFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SumCFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebateBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngRebateBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngRebateBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges2BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3BF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3BFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3BFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicensesFeesBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicensesFeesBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicensesFeesBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevChargeBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTRevChargeBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTRevChargeBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayMngRebate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayMngRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayMngRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Distribution() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.DistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.DistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OneDayBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OneDayBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OneDayBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.OthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.OthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LicensesFees() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LicensesFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LicensesFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PerfFeeCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AUMCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRevCharge() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTRevChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTRevChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTMngFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTMngFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTMngFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTTrusteeFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTTrusteeFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTTrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAuditorFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAuditorFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAuditorFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTCustodianFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTCustodianFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTCustodianFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTBrokerageFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTBrokerageFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTBrokerageFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTOthCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTOthCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTOthCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTOthCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTOthCharges3() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTOthCharges3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTLicensesFees() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTLicensesFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFee() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTPerfFeeC() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTPerfFeeCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges1() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAUMCharges2() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GSTAUMCharges2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAllowExp() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxAllowExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGrossIncomeChrg() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxGrossIncomeChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAggregrateGrossInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxAggregrateGrossIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxInc() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxIncToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxIncTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxDefToday() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxDefTodayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDivDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDivDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXDebtors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXDebtorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXCreditors() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FXCreditorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TaxRateColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MngFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.MngFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFeeRate() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TrusteeFeeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AuditorFeeAmt() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.AuditorFeeAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
