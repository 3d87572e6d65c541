Namespace RS_UnitPricing
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexUnitPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexUnitPricingTrnRow)
        
        Private columnUnitPricingFlag As Global.System.Data.DataColumn
        
        Private columnqUPTID As Global.System.Data.DataColumn
        
        Private columnValDate As Global.System.Data.DataColumn
        
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnBuyPrice As Global.System.Data.DataColumn
        
        Private columnSellPrice As Global.System.Data.DataColumn
        
        Private columnValPrice As Global.System.Data.DataColumn
        
        Private columnLastValPrice As Global.System.Data.DataColumn
        
        Private columnTWRRPrice As Global.System.Data.DataColumn
        
        Private columnSecReturn As Global.System.Data.DataColumn
        
        Private columnTranPnL As Global.System.Data.DataColumn
        
        Private columnUnrealisedGains As Global.System.Data.DataColumn
        
        Private columnTotalUnits As Global.System.Data.DataColumn
        
        Private columnUnitsCreated As Global.System.Data.DataColumn
        
        Private columnUnitsReInvest As Global.System.Data.DataColumn
        
        Private columnUnitsBonus As Global.System.Data.DataColumn
        
        Private columnNetCapital As Global.System.Data.DataColumn
        
        Private columnNetDistriEqual As Global.System.Data.DataColumn
        
        Private columnGAV As Global.System.Data.DataColumn
        
        Private columnNAV As Global.System.Data.DataColumn
        
        Private columnEquityLoc As Global.System.Data.DataColumn
        
        Private columnEquityFor As Global.System.Data.DataColumn
        
        Private columnBond As Global.System.Data.DataColumn
        
        Private columnRepo As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnInvestDebtor As Global.System.Data.DataColumn
        
        Private columnInvestCreditor As Global.System.Data.DataColumn
        
        Private columnMngtDebtor As Global.System.Data.DataColumn
        
        Private columnMngtCreditor As Global.System.Data.DataColumn
        
        Private columnDivAccrual As Global.System.Data.DataColumn
        
        Private columnDivTaxRec As Global.System.Data.DataColumn
        
        Private columnOthDebtor As Global.System.Data.DataColumn
        
        Private columnOthCreditor As Global.System.Data.DataColumn
        
        Private columnProTax As Global.System.Data.DataColumn
        
        Private columnProDistri As Global.System.Data.DataColumn
        
        Private columnMngFeeBF As Global.System.Data.DataColumn
        
        Private columnTrusteeFeeBF As Global.System.Data.DataColumn
        
        Private columnAuditorFeeBF As Global.System.Data.DataColumn
        
        Private columnTaxAgentFeeBF As Global.System.Data.DataColumn
        
        Private columnCustodianFeeBF As Global.System.Data.DataColumn
        
        Private columnBrokerageFeeBF As Global.System.Data.DataColumn
        
        Private columnMngRebateBF As Global.System.Data.DataColumn
        
        Private columnMngFee As Global.System.Data.DataColumn
        
        Private columnMngRebate As Global.System.Data.DataColumn
        
        Private columnTrusteeFee As Global.System.Data.DataColumn
        
        Private columnUnitsBonusRate As Global.System.Data.DataColumn
        
        Private columnDistributionRate As Global.System.Data.DataColumn
        
        Private columnIncomeDistributed As Global.System.Data.DataColumn
        
        Private columnDivEqualisation As Global.System.Data.DataColumn
        
        Private columnAISFee As Global.System.Data.DataColumn
        
        Private columnAIMFee As Global.System.Data.DataColumn
        
        Private columnOtherCost As Global.System.Data.DataColumn
        
        Private columnTaxableIncome As Global.System.Data.DataColumn
        
        Private columnTaxAllowExpenses As Global.System.Data.DataColumn
        
        Private columnTaxPaid As Global.System.Data.DataColumn
        
        Private columnTaxRefund As Global.System.Data.DataColumn
        
        Private columnUnitsDistributed As Global.System.Data.DataColumn
        
        Private columnTWRR As Global.System.Data.DataColumn
        
        Private columnMER As Global.System.Data.DataColumn
        
        Private columnIncomeFundReturn As Global.System.Data.DataColumn
        
        Private columnUnitHolderAsset As Global.System.Data.DataColumn
        
        Private columnReserve As Global.System.Data.DataColumn
        
        Private columnCIS As Global.System.Data.DataColumn
        
        Private columnForBank As Global.System.Data.DataColumn
        
        Private columnAuditor As Global.System.Data.DataColumn
        
        Private columnCustodian As Global.System.Data.DataColumn
        
        Private columnBrokerage As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnUnitsRedeem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TaxRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitsDistributedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsDistributed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TWRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IncomeFundReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeFundReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitHolderAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitHolderAsset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ReserveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ForBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AuditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CustodianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexUnitPricingTrnRow
            Get
                Return CType(Me.Rows(index),LorvoVexUnitPricingTrnRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LorvoVexUnitPricingTrnRowChanging As LorvoVexUnitPricingTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LorvoVexUnitPricingTrnRowChanged As LorvoVexUnitPricingTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LorvoVexUnitPricingTrnRowDeleting As LorvoVexUnitPricingTrnRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event LorvoVexUnitPricingTrnRowDeleted As LorvoVexUnitPricingTrnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddLorvoVexUnitPricingTrnRow(ByVal row As LorvoVexUnitPricingTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddLorvoVexUnitPricingTrnRow( _
                    ByVal UnitPricingFlag As Short,  _
                    ByVal qUPTID As String,  _
                    ByVal ValDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal BuyPrice As Double,  _
                    ByVal SellPrice As Double,  _
                    ByVal ValPrice As Double,  _
                    ByVal LastValPrice As Double,  _
                    ByVal TWRRPrice As Double,  _
                    ByVal SecReturn As Double,  _
                    ByVal TranPnL As Decimal,  _
                    ByVal UnrealisedGains As Decimal,  _
                    ByVal TotalUnits As Decimal,  _
                    ByVal UnitsCreated As Decimal,  _
                    ByVal UnitsReInvest As Decimal,  _
                    ByVal UnitsBonus As Decimal,  _
                    ByVal NetCapital As Decimal,  _
                    ByVal NetDistriEqual As Decimal,  _
                    ByVal GAV As Decimal,  _
                    ByVal NAV As Decimal,  _
                    ByVal EquityLoc As Decimal,  _
                    ByVal EquityFor As Decimal,  _
                    ByVal Bond As Decimal,  _
                    ByVal Repo As Decimal,  _
                    ByVal Cash As Decimal,  _
                    ByVal InvestDebtor As Decimal,  _
                    ByVal InvestCreditor As Decimal,  _
                    ByVal MngtDebtor As Decimal,  _
                    ByVal MngtCreditor As Decimal,  _
                    ByVal DivAccrual As Decimal,  _
                    ByVal DivTaxRec As Decimal,  _
                    ByVal OthDebtor As Decimal,  _
                    ByVal OthCreditor As Decimal,  _
                    ByVal ProTax As Decimal,  _
                    ByVal ProDistri As Decimal,  _
                    ByVal MngFeeBF As Decimal,  _
                    ByVal TrusteeFeeBF As Decimal,  _
                    ByVal AuditorFeeBF As Decimal,  _
                    ByVal TaxAgentFeeBF As Decimal,  _
                    ByVal CustodianFeeBF As Decimal,  _
                    ByVal BrokerageFeeBF As Decimal,  _
                    ByVal MngRebateBF As Decimal,  _
                    ByVal MngFee As Decimal,  _
                    ByVal MngRebate As Decimal,  _
                    ByVal TrusteeFee As Decimal,  _
                    ByVal UnitsBonusRate As Double,  _
                    ByVal DistributionRate As Double,  _
                    ByVal IncomeDistributed As Decimal,  _
                    ByVal DivEqualisation As Decimal,  _
                    ByVal AISFee As Decimal,  _
                    ByVal AIMFee As Decimal,  _
                    ByVal OtherCost As Decimal,  _
                    ByVal TaxableIncome As Decimal,  _
                    ByVal TaxAllowExpenses As Decimal,  _
                    ByVal TaxPaid As Decimal,  _
                    ByVal TaxRefund As Decimal,  _
                    ByVal UnitsDistributed As Decimal,  _
                    ByVal TWRR As Double,  _
                    ByVal MER As Double,  _
                    ByVal IncomeFundReturn As Double,  _
                    ByVal UnitHolderAsset As Decimal,  _
                    ByVal Reserve As Decimal,  _
                    ByVal CIS As Decimal,  _
                    ByVal ForBank As Decimal,  _
                    ByVal Auditor As Decimal,  _
                    ByVal Custodian As Decimal,  _
                    ByVal Brokerage As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal UnitsRedeem As Decimal) As LorvoVexUnitPricingTrnRow
            Dim rowLorvoVexUnitPricingTrnRow As LorvoVexUnitPricingTrnRow = CType(Me.NewRow,LorvoVexUnitPricingTrnRow)
            Dim columnValuesArray() As Object = New Object() {UnitPricingFlag, qUPTID, ValDate, qFundCode, BuyPrice, SellPrice, ValPrice, LastValPrice, TWRRPrice, SecReturn, TranPnL, UnrealisedGains, TotalUnits, UnitsCreated, UnitsReInvest, UnitsBonus, NetCapital, NetDistriEqual, GAV, NAV, EquityLoc, EquityFor, Bond, Repo, Cash, InvestDebtor, InvestCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDistri, MngFeeBF, TrusteeFeeBF, AuditorFeeBF, TaxAgentFeeBF, CustodianFeeBF, BrokerageFeeBF, MngRebateBF, MngFee, MngRebate, TrusteeFee, UnitsBonusRate, DistributionRate, IncomeDistributed, DivEqualisation, AISFee, AIMFee, OtherCost, TaxableIncome, TaxAllowExpenses, TaxPaid, TaxRefund, UnitsDistributed, TWRR, MER, IncomeFundReturn, UnitHolderAsset, Reserve, CIS, ForBank, Auditor, Custodian, Brokerage, KeyInDate, KeyInBy, UnitsRedeem}
            rowLorvoVexUnitPricingTrnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLorvoVexUnitPricingTrnRow)
            Return rowLorvoVexUnitPricingTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByValDateqFundCode(ByVal ValDate As Date, ByVal qFundCode As String) As LorvoVexUnitPricingTrnRow
            Return CType(Me.Rows.Find(New Object() {ValDate, qFundCode}),LorvoVexUnitPricingTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LorvoVexUnitPricingTrnDataTable = CType(MyBase.Clone,LorvoVexUnitPricingTrnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LorvoVexUnitPricingTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUnitPricingFlag = MyBase.Columns("UnitPricingFlag")
            Me.columnqUPTID = MyBase.Columns("qUPTID")
            Me.columnValDate = MyBase.Columns("ValDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnBuyPrice = MyBase.Columns("BuyPrice")
            Me.columnSellPrice = MyBase.Columns("SellPrice")
            Me.columnValPrice = MyBase.Columns("ValPrice")
            Me.columnLastValPrice = MyBase.Columns("LastValPrice")
            Me.columnTWRRPrice = MyBase.Columns("TWRRPrice")
            Me.columnSecReturn = MyBase.Columns("SecReturn")
            Me.columnTranPnL = MyBase.Columns("TranPnL")
            Me.columnUnrealisedGains = MyBase.Columns("UnrealisedGains")
            Me.columnTotalUnits = MyBase.Columns("TotalUnits")
            Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
            Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
            Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
            Me.columnNetCapital = MyBase.Columns("NetCapital")
            Me.columnNetDistriEqual = MyBase.Columns("NetDistriEqual")
            Me.columnGAV = MyBase.Columns("GAV")
            Me.columnNAV = MyBase.Columns("NAV")
            Me.columnEquityLoc = MyBase.Columns("EquityLoc")
            Me.columnEquityFor = MyBase.Columns("EquityFor")
            Me.columnBond = MyBase.Columns("Bond")
            Me.columnRepo = MyBase.Columns("Repo")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnInvestDebtor = MyBase.Columns("InvestDebtor")
            Me.columnInvestCreditor = MyBase.Columns("InvestCreditor")
            Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
            Me.columnMngtCreditor = MyBase.Columns("MngtCreditor")
            Me.columnDivAccrual = MyBase.Columns("DivAccrual")
            Me.columnDivTaxRec = MyBase.Columns("DivTaxRec")
            Me.columnOthDebtor = MyBase.Columns("OthDebtor")
            Me.columnOthCreditor = MyBase.Columns("OthCreditor")
            Me.columnProTax = MyBase.Columns("ProTax")
            Me.columnProDistri = MyBase.Columns("ProDistri")
            Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
            Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
            Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
            Me.columnTaxAgentFeeBF = MyBase.Columns("TaxAgentFeeBF")
            Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
            Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
            Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
            Me.columnMngFee = MyBase.Columns("MngFee")
            Me.columnMngRebate = MyBase.Columns("MngRebate")
            Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
            Me.columnUnitsBonusRate = MyBase.Columns("UnitsBonusRate")
            Me.columnDistributionRate = MyBase.Columns("DistributionRate")
            Me.columnIncomeDistributed = MyBase.Columns("IncomeDistributed")
            Me.columnDivEqualisation = MyBase.Columns("DivEqualisation")
            Me.columnAISFee = MyBase.Columns("AISFee")
            Me.columnAIMFee = MyBase.Columns("AIMFee")
            Me.columnOtherCost = MyBase.Columns("OtherCost")
            Me.columnTaxableIncome = MyBase.Columns("TaxableIncome")
            Me.columnTaxAllowExpenses = MyBase.Columns("TaxAllowExpenses")
            Me.columnTaxPaid = MyBase.Columns("TaxPaid")
            Me.columnTaxRefund = MyBase.Columns("TaxRefund")
            Me.columnUnitsDistributed = MyBase.Columns("UnitsDistributed")
            Me.columnTWRR = MyBase.Columns("TWRR")
            Me.columnMER = MyBase.Columns("MER")
            Me.columnIncomeFundReturn = MyBase.Columns("IncomeFundReturn")
            Me.columnUnitHolderAsset = MyBase.Columns("UnitHolderAsset")
            Me.columnReserve = MyBase.Columns("Reserve")
            Me.columnCIS = MyBase.Columns("CIS")
            Me.columnForBank = MyBase.Columns("ForBank")
            Me.columnAuditor = MyBase.Columns("Auditor")
            Me.columnCustodian = MyBase.Columns("Custodian")
            Me.columnBrokerage = MyBase.Columns("Brokerage")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
        End Sub
        
    End Class
    
End Class
End Namespace
