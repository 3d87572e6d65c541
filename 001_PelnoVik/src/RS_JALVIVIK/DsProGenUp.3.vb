' Defines, inside the DsProGenUp dataset, a strongly typed DataTable whose rows are
' sp_RptUPricingTrnSelectByDateRow objects that are looked up by a date and a fund code. Rows
' enter through either Add overload: one attaches a row the caller already built, the other
' creates a detached row from this table, fills every column positionally from its long argument
' list and then attaches it. FindByqValDateqFundCode reads rows back through the table's primary
' key. CreateInstance makes copies of the table keep this derived type, and InitVars rebinds the
' per-column fields by name; Clone runs it after the base copy builds the new column set.
Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits DataSet
        
        Partial Public Class sp_RptUPricingTrnSelectByDateDataTable
            Inherits TypedTableBase(Of sp_RptUPricingTrnSelectByDateRow)
            
            ''' <summary>
            ''' Deleting and Deleted below share one handler delegate type, so a single method with
            ''' that signature can be attached to either event, or to both, with AddHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptUPricingTrnSelectByDateRowDeleting As sp_RptUPricingTrnSelectByDateRowChangeEventHandler
            
            ''' <summary>
            ''' When a handler for this event runs after DataRow.Delete has taken effect, reading
            ''' the row's current values throws DeletedRowInaccessibleException; only the original
            ''' version, read through DataRowVersion.Original, stays readable until AcceptChanges
            ''' removes the row.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RptUPricingTrnSelectByDateRowDeleted As sp_RptUPricingTrnSelectByDateRowChangeEventHandler
            
            ''' <summary>
            ''' Use this overload when the row was created by this table's NewRow and filled through
            ''' its typed properties. It is the only way to leave some columns at their defaults or
            ''' DBNull, because the other overload takes non-nullable value types for most columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RptUPricingTrnSelectByDateRow(ByVal row As sp_RptUPricingTrnSelectByDateRow)
                ' DataRowCollection.Add throws ArgumentNullException for Nothing,
                ' ArgumentException if the row already belongs to this or another table, and
                ' ConstraintException if its key values duplicate an existing row. On success the
                ' row's RowState becomes Added until AcceptChanges.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and attaches a complete row in one call and returns it, so the caller can
            ''' keep working with the typed row. Each argument lands in the column at the same
            ''' position in the table's Columns collection, not the column with the matching name.
            ''' Adding, removing or reordering a column therefore needs the parameter list, the
            ''' array below and the schema changed together. Otherwise values shift silently into
            ''' neighbouring columns, or the conversion to a column's type fails at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RptUPricingTrnSelectByDateRow( _
                        ByVal qValDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal LastValDate As Date,  _
                        ByVal Frequency As Integer,  _
                        ByVal BuyPrice As Decimal,  _
                        ByVal SellPrice As Decimal,  _
                        ByVal ValPrice As Decimal,  _
                        ByVal ValPriceBF As Decimal,  _
                        ByVal ValPriceB4Dist As Decimal,  _
                        ByVal SecReturn As Decimal,  _
                        ByVal BenchReturn As Decimal,  _
                        ByVal PriceChange As Decimal,  _
                        ByVal PriceChangeChk As Decimal,  _
                        ByVal CshFXNGainBF As Decimal,  _
                        ByVal CshFXNGain As Decimal,  _
                        ByVal TranPnL As Decimal,  _
                        ByVal UnrealisedGains As Decimal,  _
                        ByVal NAVBF As Decimal,  _
                        ByVal ManJournal As Decimal,  _
                        ByVal CheckZero As Decimal,  _
                        ByVal FaceValueBF As Decimal,  _
                        ByVal FaceValue As Decimal,  _
                        ByVal FaceValueTran As Decimal,  _
                        ByVal SecCostBF As Decimal,  _
                        ByVal SecCost As Decimal,  _
                        ByVal SecCostTran As Decimal,  _
                        ByVal CheckZeroAll As Decimal,  _
                        ByVal CheckTB As Decimal,  _
                        ByVal CheckBS As Decimal,  _
                        ByVal CheckBFTB As Decimal,  _
                        ByVal TotalUnits As Decimal,  _
                        ByVal TotalUnitsBF As Decimal,  _
                        ByVal UnitsCreated As Decimal,  _
                        ByVal UnitsReInvest As Decimal,  _
                        ByVal UnitsRedeem As Decimal,  _
                        ByVal UnitsBonus As Decimal,  _
                        ByVal DollarCreated As Decimal,  _
                        ByVal DollarReinvest As Decimal,  _
                        ByVal DollarRedeem As Decimal,  _
                        ByVal DollarBonus As Decimal,  _
                        ByVal GAV As Decimal,  _
                        ByVal NAV As Decimal,  _
                        ByVal EquityLoc As Decimal,  _
                        ByVal EquityFXN As Decimal,  _
                        ByVal BondLoc As Decimal,  _
                        ByVal BondFXN As Decimal,  _
                        ByVal Trusts As Decimal,  _
                        ByVal Repo As Decimal,  _
                        ByVal DevMV As Decimal,  _
                        ByVal OthersMV As Decimal,  _
                        ByVal Cash As Decimal,  _
                        ByVal CashFX As Decimal,  _
                        ByVal TradeDebtor As Decimal,  _
                        ByVal TradeCreditor As Decimal,  _
                        ByVal MngtDebtor As Decimal,  _
                        ByVal MngtCreditor As Decimal,  _
                        ByVal DivAccrual As Decimal,  _
                        ByVal DivTaxRec As Decimal,  _
                        ByVal OthDebtor As Decimal,  _
                        ByVal OthCreditor As Decimal,  _
                        ByVal ProTax As Decimal,  _
                        ByVal ProDefTax As Decimal,  _
                        ByVal ProDistri As Decimal,  _
                        ByVal Others As Decimal,  _
                        ByVal SumCF As Decimal,  _
                        ByVal MngFeeBF As Decimal,  _
                        ByVal MngRebateBF As Decimal,  _
                        ByVal TrusteeFeeBF As Decimal,  _
                        ByVal AuditorFeeBF As Decimal,  _
                        ByVal CustodianFeeBF As Decimal,  _
                        ByVal BrokerageFeeBF As Decimal,  _
                        ByVal MngFee As Decimal,  _
                        ByVal MngRebate As Decimal,  _
                        ByVal TrusteeFee As Decimal,  _
                        ByVal AuditorFee As Decimal,  _
                        ByVal CustodianFee As Decimal,  _
                        ByVal BrokerageFee As Decimal,  _
                        ByVal TaxAllowExp As Decimal,  _
                        ByVal TaxGrossIncomeChrg As Decimal,  _
                        ByVal TaxAggregrateGrossInc As Decimal,  _
                        ByVal TaxInc As Decimal,  _
                        ByVal TaxIncToday As Decimal,  _
                        ByVal TaxDefToday As Decimal,  _
                        ByVal FXDivDebtors As Decimal,  _
                        ByVal FXDebtors As Decimal,  _
                        ByVal FXCreditors As Decimal,  _
                        ByVal TaxRate As Decimal,  _
                        ByVal MngFeeRate As Decimal,  _
                        ByVal TrusteeFeeRate As Decimal,  _
                        ByVal AuditorFeeAmt As Decimal,  _
                        ByVal CustodianFeeRate As Decimal,  _
                        ByVal BrokerageFeeRate As Decimal,  _
                        ByVal OtherFeeAmt As Decimal,  _
                        ByVal MinTrusteeFeeAmt As Decimal,  _
                        ByVal BenchmarkIndex As String,  _
                        ByVal BuySellDiff As Decimal,  _
                        ByVal FeeCalcMethod As String,  _
                        ByVal TaxCalcMethod As String,  _
                        ByVal RebateMethod As String,  _
                        ByVal UnitCreationMethod As String,  _
                        ByVal UnitCreationSettLag As Integer,  _
                        ByVal CloseFlag As String,  _
                        ByVal PubPriceRnding As Integer,  _
                        ByVal OvrMngFee As Decimal,  _
                        ByVal OvrMngRebate As Decimal,  _
                        ByVal OvrTrusteeFee As Decimal,  _
                        ByVal OvrCustodianFee As Decimal,  _
                        ByVal OvrTaxIncToday As Decimal,  _
                        ByVal OvrTaxDefToday As Decimal,  _
                        ByVal DistriStatus As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal FundPrefixMap As String,  _
                        ByVal ForeignFlag As Short,  _
                        ByVal GrossPerfFeePrice As Decimal,  _
                        ByVal HWM As Decimal,  _
                        ByVal CheckVal As Integer,  _
                        ByVal GAVx As Decimal,  _
                        ByVal NAVx As Decimal,  _
                        ByVal NAVAdj As Decimal,  _
                        ByVal OthCharges1BF As Decimal,  _
                        ByVal OthCharges2BF As Decimal,  _
                        ByVal LicensesFeesBF As Decimal,  _
                        ByVal PerfFeeBF As Decimal,  _
                        ByVal GSTRevChargeBF As Decimal,  _
                        ByVal OneDayMngRebate As Decimal,  _
                        ByVal Distribution As Decimal,  _
                        ByVal OneDayCustodianFee As Decimal,  _
                        ByVal OneDayBrokerageFee As Decimal,  _
                        ByVal OthCharges1 As Decimal,  _
                        ByVal OthCharges2 As Decimal,  _
                        ByVal LicensesFees As Decimal,  _
                        ByVal PerfFee As Decimal,  _
                        ByVal GSTRevCharge As Decimal,  _
                        ByVal GSTMngFee As Decimal,  _
                        ByVal GSTTrusteeFee As Decimal,  _
                        ByVal GSTAuditorFee As Decimal,  _
                        ByVal GSTCustodianFee As Decimal,  _
                        ByVal GSTBrokerageFee As Decimal,  _
                        ByVal GSTOthCharges1 As Decimal,  _
                        ByVal GSTOthCharges2 As Decimal,  _
                        ByVal GSTLicensesFees As Decimal,  _
                        ByVal GSTPerfFee As Decimal,  _
                        ByVal CustodianFeeAmt As Decimal,  _
                        ByVal OthCharges1Rate As Decimal,  _
                        ByVal OthCharges2Rate As Decimal,  _
                        ByVal LicenseFeeRate As Decimal,  _
                        ByVal PerfFeeRate As Decimal,  _
                        ByVal GSTFeeRate As Decimal,  _
                        ByVal UnitCancellationSettLag As Integer,  _
                        ByVal OvrDistribution As Decimal,  _
                        ByVal OvrAuditorFee As Decimal,  _
                        ByVal OvrOthCharges1 As Decimal,  _
                        ByVal OvrOthCharges2 As Decimal,  _
                        ByVal OvrLicenseFee As Decimal,  _
                        ByVal OvrGSTRevCharge As Decimal,  _
                        ByVal OvrBrokerageFee As Decimal,  _
                        ByVal OvrPerfFee As Decimal,  _
                        ByVal OvrBuyPrice As Decimal,  _
                        ByVal GSTFlagMngFee As Boolean,  _
                        ByVal GSTFlagTrusteeFee As Boolean,  _
                        ByVal GSTFlagCustodianFee As Boolean,  _
                        ByVal GSTFlagAuditorFee As Boolean,  _
                        ByVal GSTFlagOthCharges1 As Boolean,  _
                        ByVal GSTFlagOthCharges2 As Boolean,  _
                        ByVal GSTFlagLicenseFee As Boolean,  _
                        ByVal GSTFlagBrokerageFee As Boolean,  _
                        ByVal GSTFlagPerfFee As Boolean,  _
                        ByVal ExtFlag As Short,  _
                        ByVal CalcFlag As Boolean,  _
                        ByVal RefFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal UnitRatio As Double,  _
                        ByVal ExchgRate As Double,  _
                        ByVal UPMethod As Short,  _
                        ByVal LastCalculation As Date,  _
                        ByVal Remarks As String,  _
                        ByVal PublishPriceRoundOption As String,  _
                        ByVal BCC As String) As sp_RptUPricingTrnSelectByDateRow
                ' NewRow returns a row that has this table's schema and default values but is
                ' still detached, so nothing is visible in Rows yet. The CType cast relies on this
                ' table producing its own row type; a plain DataRow here would throw
                ' InvalidCastException.
                Dim rowsp_RptUPricingTrnSelectByDateRow As sp_RptUPricingTrnSelectByDateRow = CType(Me.NewRow,sp_RptUPricingTrnSelectByDateRow)
                ' The array is ordered exactly as the parameters are declared. For example,
                ' qValDate goes to column index 0 and qFundCode to index 1, so those two columns
                ' must stay first in the Columns collection. UnitRatio and ExchgRate are boxed as
                ' Double while most other figures are Decimal, so each column's DataType must
                ' accept the boxed type.
                Dim columnValuesArray() As Object = New Object() {qValDate, qFundCode, LastValDate, Frequency, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, NAV, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, DevMV, OthersMV, Cash, CashFX, TradeDebtor, TradeCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, TrusteeFee, AuditorFee, CustodianFee, BrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, OvrTrusteeFee, OvrCustodianFee, OvrTaxIncToday, OvrTaxDefToday, DistriStatus, KeyInDate, KeyInBy, FundPrefixMap, ForeignFlag, GrossPerfFeePrice, HWM, CheckVal, GAVx, NAVx, NAVAdj, OthCharges1BF, OthCharges2BF, LicensesFeesBF, PerfFeeBF, GSTRevChargeBF, OneDayMngRebate, Distribution, OneDayCustodianFee, OneDayBrokerageFee, OthCharges1, OthCharges2, LicensesFees, PerfFee, GSTRevCharge, GSTMngFee, GSTTrusteeFee, GSTAuditorFee, GSTCustodianFee, GSTBrokerageFee, GSTOthCharges1, GSTOthCharges2, GSTLicensesFees, GSTPerfFee, CustodianFeeAmt, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, PerfFeeRate, GSTFeeRate, UnitCancellationSettLag, OvrDistribution, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OvrBrokerageFee, OvrPerfFee, OvrBuyPrice, GSTFlagMngFee, GSTFlagTrusteeFee, GSTFlagCustodianFee, GSTFlagAuditorFee, GSTFlagOthCharges1, GSTFlagOthCharges2, GSTFlagLicenseFee, GSTFlagBrokerageFee, GSTFlagPerfFee, ExtFlag, CalcFlag, RefFundCode, qCurrencyCode, UnitRatio, ExchgRate, UPMethod, LastCalculation, Remarks, PublishPriceRoundOption, BCC}
                ' Setting ItemArray writes the values column by column, converting each to the
                ' column's DataType. An array longer than the column count throws
                ' ArgumentException; a shorter one leaves the trailing columns at their defaults.
                ' A value that cannot be converted throws an exception, and the row is never
                ' added.
                rowsp_RptUPricingTrnSelectByDateRow.ItemArray = columnValuesArray
                ' Adding only after the whole ItemArray is set means constraint checks and
                ' RowChanged listeners see the finished row, never a half-filled one.
                Me.Rows.Add(rowsp_RptUPricingTrnSelectByDateRow)
                ' The returned row is the same object now held in Rows, so later edits through it
                ' change the table's data and are tracked as changes of an Added row.
                Return rowsp_RptUPricingTrnSelectByDateRow
            End Function
            
            ''' <summary>
            ''' Looks up a single row by the two key values. A row is found only when the table's
            ''' primary key is the qValDate and qFundCode columns, in that order, because the values
            ''' are passed to Rows.Find positionally.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqValDateqFundCode(ByVal qValDate As Date, ByVal qFundCode As String) As sp_RptUPricingTrnSelectByDateRow
                ' DataRowCollection.Find returns Nothing when no row matches, so callers must
                ' check the result before using it. It throws MissingPrimaryKeyException if no
                ' primary key is set, and ArgumentException if the key has a different number of
                ' columns than the two values given. For example, a lookup for fund code "F1" on a
                ' date that has no row returns Nothing rather than throwing.
                Return CType(Me.Rows.Find(New Object() {qValDate, qFundCode}),sp_RptUPricingTrnSelectByDateRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure (columns, constraints and key) without its rows and
            ''' returns a new table of this same typed class. Callers can therefore cast the
            ''' DataTable result back to sp_RptUPricingTrnSelectByDateDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone gets its new instance from CreateInstance below. This cast holds
                ' only because that override returns this derived type; with the base behaviour it
                ' would throw InvalidCastException.
                Dim cln As sp_RptUPricingTrnSelectByDateDataTable = CType(MyBase.Clone,sp_RptUPricingTrnSelectByDateDataTable)
                ' The base copy builds fresh DataColumn objects for the clone. InitVars points the
                ' clone's column fields at those columns, so the typed row properties on the clone
                ' read and write the clone's own columns.
                cln.InitVars
                ' The clone is returned empty, so rows must be copied into it separately, for
                ' example with ImportRow, if its data is also needed.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable.Clone and Copy call this to get the new table, so overriding it keeps
            ''' every copy at this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Only the instance is created here; the columns are filled in afterwards by the
                ' base copy logic, which is why Clone still has to call InitVars.
                Return New sp_RptUPricingTrnSelectByDateDataTable()
            End Function
            
            ''' <summary>
            ''' Caches a reference to each DataColumn in its matching field, so typed accessors do
            ''' not look columns up by name on every read. It must run after the Columns collection
            ''' has its final content, and again whenever that collection is rebuilt, as in Clone.
            ''' The field order here matches the Add argument order, but that match is not required,
            ''' because each lookup is by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The columns indexer returns Nothing for a name that is not present instead of
                ' throwing. A renamed or missing column therefore leaves its field as Nothing, and
                ' the failure appears only later, when a typed accessor uses that field. The name
                ' lookup prefers an exact-case match and falls back to a case-insensitive one.
                Me.columnqValDate = MyBase.Columns("qValDate")
                ' qValDate and qFundCode are the two columns FindByqValDateqFundCode searches on,
                ' so these fields must bind to the key columns for key-based code to work.
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnLastValDate = MyBase.Columns("LastValDate")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnSellPrice = MyBase.Columns("SellPrice")
                Me.columnValPrice = MyBase.Columns("ValPrice")
                Me.columnValPriceBF = MyBase.Columns("ValPriceBF")
                Me.columnValPriceB4Dist = MyBase.Columns("ValPriceB4Dist")
                Me.columnSecReturn = MyBase.Columns("SecReturn")
                Me.columnBenchReturn = MyBase.Columns("BenchReturn")
                Me.columnPriceChange = MyBase.Columns("PriceChange")
                Me.columnPriceChangeChk = MyBase.Columns("PriceChangeChk")
                Me.columnCshFXNGainBF = MyBase.Columns("CshFXNGainBF")
                Me.columnCshFXNGain = MyBase.Columns("CshFXNGain")
                Me.columnTranPnL = MyBase.Columns("TranPnL")
                Me.columnUnrealisedGains = MyBase.Columns("UnrealisedGains")
                Me.columnNAVBF = MyBase.Columns("NAVBF")
                Me.columnManJournal = MyBase.Columns("ManJournal")
                Me.columnCheckZero = MyBase.Columns("CheckZero")
                Me.columnFaceValueBF = MyBase.Columns("FaceValueBF")
                Me.columnFaceValue = MyBase.Columns("FaceValue")
                Me.columnFaceValueTran = MyBase.Columns("FaceValueTran")
                Me.columnSecCostBF = MyBase.Columns("SecCostBF")
                Me.columnSecCost = MyBase.Columns("SecCost")
                Me.columnSecCostTran = MyBase.Columns("SecCostTran")
                Me.columnCheckZeroAll = MyBase.Columns("CheckZeroAll")
                Me.columnCheckTB = MyBase.Columns("CheckTB")
                Me.columnCheckBS = MyBase.Columns("CheckBS")
                Me.columnCheckBFTB = MyBase.Columns("CheckBFTB")
                Me.columnTotalUnits = MyBase.Columns("TotalUnits")
                Me.columnTotalUnitsBF = MyBase.Columns("TotalUnitsBF")
                Me.columnUnitsCreated = MyBase.Columns("UnitsCreated")
                Me.columnUnitsReInvest = MyBase.Columns("UnitsReInvest")
                Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
                Me.columnUnitsBonus = MyBase.Columns("UnitsBonus")
                Me.columnDollarCreated = MyBase.Columns("DollarCreated")
                Me.columnDollarReinvest = MyBase.Columns("DollarReinvest")
                Me.columnDollarRedeem = MyBase.Columns("DollarRedeem")
                Me.columnDollarBonus = MyBase.Columns("DollarBonus")
                ' GAV and NAV have companion columns GAVx, NAVx and NAVAdj further down. Each is
                ' bound by its own exact name, so similar names cannot be mixed up here, though a
                ' typo in a string would go unnoticed, as described above.
                Me.columnGAV = MyBase.Columns("GAV")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnEquityLoc = MyBase.Columns("EquityLoc")
                Me.columnEquityFXN = MyBase.Columns("EquityFXN")
                Me.columnBondLoc = MyBase.Columns("BondLoc")
                Me.columnBondFXN = MyBase.Columns("BondFXN")
                Me.columnTrusts = MyBase.Columns("Trusts")
                Me.columnRepo = MyBase.Columns("Repo")
                Me.columnDevMV = MyBase.Columns("DevMV")
                Me.columnOthersMV = MyBase.Columns("OthersMV")
                Me.columnCash = MyBase.Columns("Cash")
                Me.columnCashFX = MyBase.Columns("CashFX")
                Me.columnTradeDebtor = MyBase.Columns("TradeDebtor")
                Me.columnTradeCreditor = MyBase.Columns("TradeCreditor")
                Me.columnMngtDebtor = MyBase.Columns("MngtDebtor")
                Me.columnMngtCreditor = MyBase.Columns("MngtCreditor")
                Me.columnDivAccrual = MyBase.Columns("DivAccrual")
                Me.columnDivTaxRec = MyBase.Columns("DivTaxRec")
                Me.columnOthDebtor = MyBase.Columns("OthDebtor")
                Me.columnOthCreditor = MyBase.Columns("OthCreditor")
                Me.columnProTax = MyBase.Columns("ProTax")
                Me.columnProDefTax = MyBase.Columns("ProDefTax")
                Me.columnProDistri = MyBase.Columns("ProDistri")
                Me.columnOthers = MyBase.Columns("Others")
                Me.columnSumCF = MyBase.Columns("SumCF")
                Me.columnMngFeeBF = MyBase.Columns("MngFeeBF")
                Me.columnMngRebateBF = MyBase.Columns("MngRebateBF")
                Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
                Me.columnAuditorFeeBF = MyBase.Columns("AuditorFeeBF")
                Me.columnCustodianFeeBF = MyBase.Columns("CustodianFeeBF")
                Me.columnBrokerageFeeBF = MyBase.Columns("BrokerageFeeBF")
                Me.columnMngFee = MyBase.Columns("MngFee")
                Me.columnMngRebate = MyBase.Columns("MngRebate")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnAuditorFee = MyBase.Columns("AuditorFee")
                Me.columnCustodianFee = MyBase.Columns("CustodianFee")
                Me.columnBrokerageFee = MyBase.Columns("BrokerageFee")
                Me.columnTaxAllowExp = MyBase.Columns("TaxAllowExp")
                Me.columnTaxGrossIncomeChrg = MyBase.Columns("TaxGrossIncomeChrg")
                Me.columnTaxAggregrateGrossInc = MyBase.Columns("TaxAggregrateGrossInc")
                Me.columnTaxInc = MyBase.Columns("TaxInc")
                Me.columnTaxIncToday = MyBase.Columns("TaxIncToday")
                Me.columnTaxDefToday = MyBase.Columns("TaxDefToday")
                Me.columnFXDivDebtors = MyBase.Columns("FXDivDebtors")
                Me.columnFXDebtors = MyBase.Columns("FXDebtors")
                Me.columnFXCreditors = MyBase.Columns("FXCreditors")
                ' The rate and amount columns from here on are all Decimal in the Add overload, so
                ' callers pass Decimal values and the column types must accept them without loss.
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnMngFeeRate = MyBase.Columns("MngFeeRate")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnAuditorFeeAmt = MyBase.Columns("AuditorFeeAmt")
                Me.columnCustodianFeeRate = MyBase.Columns("CustodianFeeRate")
                Me.columnBrokerageFeeRate = MyBase.Columns("BrokerageFeeRate")
                Me.columnOtherFeeAmt = MyBase.Columns("OtherFeeAmt")
                Me.columnMinTrusteeFeeAmt = MyBase.Columns("MinTrusteeFeeAmt")
                Me.columnBenchmarkIndex = MyBase.Columns("BenchmarkIndex")
                Me.columnBuySellDiff = MyBase.Columns("BuySellDiff")
                Me.columnFeeCalcMethod = MyBase.Columns("FeeCalcMethod")
                Me.columnTaxCalcMethod = MyBase.Columns("TaxCalcMethod")
                Me.columnRebateMethod = MyBase.Columns("RebateMethod")
                Me.columnUnitCreationMethod = MyBase.Columns("UnitCreationMethod")
                Me.columnUnitCreationSettLag = MyBase.Columns("UnitCreationSettLag")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
                Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
                ' Each Ovr column gets its own field, so reading one column never falls back to
                ' another; any combining of these values happens in code that reads the fields,
                ' not here.
                Me.columnOvrMngFee = MyBase.Columns("OvrMngFee")
                Me.columnOvrMngRebate = MyBase.Columns("OvrMngRebate")
                Me.columnOvrTrusteeFee = MyBase.Columns("OvrTrusteeFee")
                Me.columnOvrCustodianFee = MyBase.Columns("OvrCustodianFee")
                Me.columnOvrTaxIncToday = MyBase.Columns("OvrTaxIncToday")
                Me.columnOvrTaxDefToday = MyBase.Columns("OvrTaxDefToday")
                Me.columnDistriStatus = MyBase.Columns("DistriStatus")
                ' KeyInDate and KeyInBy are a Date and a String; a Nothing string passed to the
                ' Add overload is converted by the column, while a Date argument can never be
                ' Nothing there.
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
                Me.columnForeignFlag = MyBase.Columns("ForeignFlag")
                Me.columnGrossPerfFeePrice = MyBase.Columns("GrossPerfFeePrice")
                Me.columnHWM = MyBase.Columns("HWM")
                Me.columnCheckVal = MyBase.Columns("CheckVal")
                Me.columnGAVx = MyBase.Columns("GAVx")
                Me.columnNAVx = MyBase.Columns("NAVx")
                Me.columnNAVAdj = MyBase.Columns("NAVAdj")
                Me.columnOthCharges1BF = MyBase.Columns("OthCharges1BF")
                Me.columnOthCharges2BF = MyBase.Columns("OthCharges2BF")
                Me.columnLicensesFeesBF = MyBase.Columns("LicensesFeesBF")
                Me.columnPerfFeeBF = MyBase.Columns("PerfFeeBF")
                Me.columnGSTRevChargeBF = MyBase.Columns("GSTRevChargeBF")
                Me.columnOneDayMngRebate = MyBase.Columns("OneDayMngRebate")
                Me.columnDistribution = MyBase.Columns("Distribution")
                Me.columnOneDayCustodianFee = MyBase.Columns("OneDayCustodianFee")
                Me.columnOneDayBrokerageFee = MyBase.Columns("OneDayBrokerageFee")
                Me.columnOthCharges1 = MyBase.Columns("OthCharges1")
                Me.columnOthCharges2 = MyBase.Columns("OthCharges2")
                Me.columnLicensesFees = MyBase.Columns("LicensesFees")
                Me.columnPerfFee = MyBase.Columns("PerfFee")
                Me.columnGSTRevCharge = MyBase.Columns("GSTRevCharge")
                Me.columnGSTMngFee = MyBase.Columns("GSTMngFee")
                Me.columnGSTTrusteeFee = MyBase.Columns("GSTTrusteeFee")
                Me.columnGSTAuditorFee = MyBase.Columns("GSTAuditorFee")
                Me.columnGSTCustodianFee = MyBase.Columns("GSTCustodianFee")
                Me.columnGSTBrokerageFee = MyBase.Columns("GSTBrokerageFee")
                Me.columnGSTOthCharges1 = MyBase.Columns("GSTOthCharges1")
                Me.columnGSTOthCharges2 = MyBase.Columns("GSTOthCharges2")
                Me.columnGSTLicensesFees = MyBase.Columns("GSTLicensesFees")
                Me.columnGSTPerfFee = MyBase.Columns("GSTPerfFee")
                Me.columnCustodianFeeAmt = MyBase.Columns("CustodianFeeAmt")
                Me.columnOthCharges1Rate = MyBase.Columns("OthCharges1Rate")
                Me.columnOthCharges2Rate = MyBase.Columns("OthCharges2Rate")
                Me.columnLicenseFeeRate = MyBase.Columns("LicenseFeeRate")
                Me.columnPerfFeeRate = MyBase.Columns("PerfFeeRate")
                Me.columnGSTFeeRate = MyBase.Columns("GSTFeeRate")
                Me.columnUnitCancellationSettLag = MyBase.Columns("UnitCancellationSettLag")
                Me.columnOvrDistribution = MyBase.Columns("OvrDistribution")
                Me.columnOvrAuditorFee = MyBase.Columns("OvrAuditorFee")
                Me.columnOvrOthCharges1 = MyBase.Columns("OvrOthCharges1")
                Me.columnOvrOthCharges2 = MyBase.Columns("OvrOthCharges2")
                Me.columnOvrLicenseFee = MyBase.Columns("OvrLicenseFee")
                Me.columnOvrGSTRevCharge = MyBase.Columns("OvrGSTRevCharge")
                Me.columnOvrBrokerageFee = MyBase.Columns("OvrBrokerageFee")
                Me.columnOvrPerfFee = MyBase.Columns("OvrPerfFee")
                Me.columnOvrBuyPrice = MyBase.Columns("OvrBuyPrice")
                ' The GSTFlag columns hold Boolean values, so a schema change to another type
                ' would make the Add overload's conversion fail for these positions.
                Me.columnGSTFlagMngFee = MyBase.Columns("GSTFlagMngFee")
                Me.columnGSTFlagTrusteeFee = MyBase.Columns("GSTFlagTrusteeFee")
                Me.columnGSTFlagCustodianFee = MyBase.Columns("GSTFlagCustodianFee")
                Me.columnGSTFlagAuditorFee = MyBase.Columns("GSTFlagAuditorFee")
                Me.columnGSTFlagOthCharges1 = MyBase.Columns("GSTFlagOthCharges1")
                Me.columnGSTFlagOthCharges2 = MyBase.Columns("GSTFlagOthCharges2")
                Me.columnGSTFlagLicenseFee = MyBase.Columns("GSTFlagLicenseFee")
                Me.columnGSTFlagBrokerageFee = MyBase.Columns("GSTFlagBrokerageFee")
                Me.columnGSTFlagPerfFee = MyBase.Columns("GSTFlagPerfFee")
                Me.columnExtFlag = MyBase.Columns("ExtFlag")
                Me.columnCalcFlag = MyBase.Columns("CalcFlag")
                Me.columnRefFundCode = MyBase.Columns("RefFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                ' UnitRatio and ExchgRate are the Double-typed columns, unlike the Decimal money
                ' columns around them, so arithmetic that mixes them with Decimal values needs an
                ' explicit conversion.
                Me.columnUnitRatio = MyBase.Columns("UnitRatio")
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUPMethod = MyBase.Columns("UPMethod")
                Me.columnLastCalculation = MyBase.Columns("LastCalculation")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnPublishPriceRoundOption = MyBase.Columns("PublishPriceRoundOption")
                ' BCC is the last column, both here and in the Add argument list. A new column
                ' appended to the schema after it must also be added as the final Add parameter
                ' and array element and bound here, or its field stays Nothing.
                Me.columnBCC = MyBase.Columns("BCC")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
