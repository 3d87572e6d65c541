Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOFundCalsavo As aaDORDAVIOFundCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.AddressColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCity() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCityColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qState() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qStateColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCountryColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EmailColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FaxColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IC() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ICColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KWSPCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.KWSPCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.KWSPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmarkPlus() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qIndexBenchmarkPlusColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qIndexBenchmarkPlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDutyFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.StampDutyFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.StampDutyFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.IslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationMethod() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ValuationMethodColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ValuationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FWDValuMethod() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FWDValuMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FWDValuMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qModalCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qModalCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qModalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondProcess() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BondProcessColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.BondProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondTrnMethod() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.BondTrnMethodColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.BondTrnMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTProcess() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EQTProcessColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.EQTProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtBnkAcc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ExtBnkAccColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ExtBnkAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayMgtFeeFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PayMgtFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.PayMgtFeeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayOthFeeFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PayOthFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.PayOthFeeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.HiddenName1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.HiddenName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.HiddenName2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.HiddenName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd1() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd1Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd2() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd2Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd3() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd3Column),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.HiddenAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPCapSettLeg() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.UPCapSettLegColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.UPCapSettLegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ExpFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ExpFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTExpFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.GSTExpFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.GSTExpFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonitorFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.MonitorFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RollEOYFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.RollEOYFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.RollEOYFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SkipLimitCheck() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.SkipLimitCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.SkipLimitCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.FundCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.FundCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxPriceRise() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MaxPriceRiseColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.MaxPriceRiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxPriceFall() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MaxPriceFallColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.MaxPriceFallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndInitOffPeriod() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EndInitOffPeriodColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.EndInitOffPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InitOffPrice() As Decimal
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.InitOffPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.InitOffPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStrategyCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qStrategyCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qStrategyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SkipAmortAccre() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.SkipAmortAccreColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.SkipAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncPurificationFlag() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.IncPurificationFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.IncPurificationFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPMultiClassType() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.UPMultiClassTypeColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.UPMultiClassTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskFactor() As Double
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.RiskFactorColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.RiskFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShadowFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ShadowFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ShadowFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MirrorMstFund() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MirrorMstFundColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.MirrorMstFundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeGnLFlag() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.ExchangeGnLFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.ExchangeGnLFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qCshInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qCshInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qBndInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qBndInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtInvType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.qEqtInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.qEqtInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EOYRolloverGraceMth() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.EOYRolloverGraceMthColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.EOYRolloverGraceMthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.CshAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.CshAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PricingCurrency() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PricingCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.PricingCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortMethod() As Short
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.AmortMethodColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.AmortMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.AgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.AgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMailDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.LastMailDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.LastMailDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MailFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.MailFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.MailFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WithdrawalFlag() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.WithdrawalFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.WithdrawalFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PerfFeeFreq() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFundCalsavo.PerfFeeFreqColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFundCalsavo.PerfFeeFreqColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
