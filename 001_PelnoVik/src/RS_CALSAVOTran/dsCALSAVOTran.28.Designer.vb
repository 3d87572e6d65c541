Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_aaDORDAVIOFundCALSAVOAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaceFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PlaceFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PlaceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshCPGroup() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCshCPGroupColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCshCPGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxTenor() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxTenorColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxTenorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMFIslamic() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SMFIslamicColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SMFIslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LimitGrp() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LimitGrpColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.LimitGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintPageFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PrintPageFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PrintPageFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _7DLimit() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll._7DLimitColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll._7DLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _31DLimit() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll._31DLimitColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll._31DLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditLimit() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.CreditLimitColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.CreditLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundType() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qFundTypeColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qFundTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndInLimit() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BndInLimitColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BndInLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundSortIndex() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundSortIndexColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundSortIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SpecialValuation() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SpecialValuationColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SpecialValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagementFee() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ManagementFeeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ManagementFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrusteeFee() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.TrusteeFeeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.TrusteeFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ForeignFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ForeignFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UTFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UTFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UTFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FG1() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FG1Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FG2() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FG2Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FG2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.AddressColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCity() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCityColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PostCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PostCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qState() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qStateColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountry() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCountryColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qCountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EmailColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Website() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.WebsiteColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.WebsiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.TelColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FaxColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IC() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ICColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KWSPCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KWSPCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KWSPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qIndexBenchmarkColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmarkPlus() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qIndexBenchmarkPlusColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qIndexBenchmarkPlusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StampDutyFlag() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.StampDutyFlagColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.StampDutyFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Islamic() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IslamicColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.IslamicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValuationMethod() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationMethodColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ValuationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCycle() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCycleColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qModalCode() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qModalCodeColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.qModalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BondProcess() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BondProcessColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.BondProcessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtBnkAcc() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ExtBnkAccColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ExtBnkAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayMgtFeeFlag() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PayMgtFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PayMgtFeeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayOthFeeFlag() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PayOthFeeFlagColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.PayOthFeeFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName1() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenName1Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenName2() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenName2Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd1() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd1Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd2() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd2Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HiddenAdd3() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd3Column),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.HiddenAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UPCapSettLeg() As Integer
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UPCapSettLegColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.UPCapSettLegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpFlag() As Boolean
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ExpFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.ExpFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MonitorFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MonitorFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MonitorFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RollEOYFlag() As Short
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.RollEOYFlagColumn),Short)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.RollEOYFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SkipLimitCheck() As Boolean
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SkipLimitCheckColumn),Boolean)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.SkipLimitCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCountryID() As String
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCountryIDColumn),String)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.FundCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxPriceRise() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxPriceRiseColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxPriceRiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxPriceFall() As Double
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxPriceFallColumn),Double)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.MaxPriceFallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndInitOffPeriod() As Date
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EndInitOffPeriodColumn),Date)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.EndInitOffPeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InitOffPrice() As Decimal
            Get
                Return CType(Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InitOffPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tabletbl_aaDORDAVIOFundCALSAVOAll.InitOffPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
