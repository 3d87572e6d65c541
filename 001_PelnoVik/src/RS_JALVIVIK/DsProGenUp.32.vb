' A typed ADO.NET DataTable nested in the DsProGenUp DataSet, whose rows carry a fund's pricing,
' valuation, fee, tax and charge figures. Callers reach columns through typed accessors and rows
' through a count and a default indexer over Rows. New rows can be added either as an existing
' typed row or from one positional argument per column. Copying goes through Clone, which uses
' CreateInstance to get a table of this derived type and then runs InitVars on the copy. Every row
' in Rows is expected to be the typed row class, because the indexer casts to it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits System.Data.DataSet
        
        Partial Public Class pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Inherits System.Data.TypedTableBase(Of pBoAAAUPricingTrnSelectFundUPListByDateRow)
            
            ''' <summary>
            ''' Returns the column object held in a field rather than looking it up by name in
            ''' Columns, so it is only right while that field matches this table's own columns. That
            ''' is why Clone runs InitVars on the copy before handing it out.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAUMCharges1Column() As System.Data.DataColumn
                Get
                    Return Me.columnGSTAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Same field-backed pattern as the accessor above. The add overload fills this column
            ''' from a Decimal argument, alongside the other AUM charge values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAUMCharges2Column() As System.Data.DataColumn
                Get
                    Return Me.columnGSTAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' The add overload supplies a Boolean for this column, unlike the Decimal charge
            ''' amounts around it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges3Column() As System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges3
                End Get
            End Property
            
            ''' <summary>
            ''' Boolean-valued like the other GSTFlag columns, judging by the parameter type the add
            ''' overload passes into it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAUMCharges1Column() As System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Third of the Boolean GSTFlag columns. It sits just before the three brought-forward
            ''' charge columns, which are the last entries in the add overload's value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAUMCharges2Column() As System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' Brought-forward counterpart of OthCharges3, filled from a Decimal argument near the
            ''' end of the add overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges3BFColumn() As System.Data.DataColumn
                Get
                    Return Me.columnOthCharges3BF
                End Get
            End Property
            
            ''' <summary>
            ''' Brought-forward counterpart of AUMCharges1. It is the second-to-last value the add
            ''' overload writes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges1BFColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges1BF
                End Get
            End Property
            
            ''' <summary>
            ''' Brought-forward counterpart of AUMCharges2. It occupies the final position in the
            ''' add overload's value array, so it must stay the last column for that overload to
            ''' line up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges2BFColumn() As System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges2BF
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from property grids by Browsable(false). It simply delegates to Rows.Count,
            ''' so an empty table gives zero and rows in any state that are still in Rows are
            ''' counted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) works directly. An index outside 0 to Count - 1 throws
            ''' from the Rows indexer, and a row that is not the typed row class fails the CType
            ''' with InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoAAAUPricingTrnSelectFundUPListByDateRow
                Get
                    Return CType(Me.Rows(index),pBoAAAUPricingTrnSelectFundUPListByDateRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row the caller has already built, usually from NewRow on this table. Rows.Add
            ''' throws if the row already belongs to this or another table, or if it breaks a
            ''' constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpBoAAAUPricingTrnSelectFundUPListByDateRow(ByVal row As pBoAAAUPricingTrnSelectFundUPListByDateRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row from one argument per column. The arguments are placed
            ''' purely by position, so their order must match the table's column order. For example,
            ''' ForeignFlag lands in column 0, qFundCode in column 1 and AUMCharges2BF in the last
            ''' column. Adding, removing or reordering a column means changing both this parameter
            ''' list and the array below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpBoAAAUPricingTrnSelectFundUPListByDateRow(ByVal ForeignFlag As Short, ByVal qFundCode As String, ByVal FundName As String, ByVal UTFlag As Short, ByVal FundCycle As Integer, ByVal qValDate As Date, ByVal Frequency As Integer, ByVal LastValDate As Date, ByVal BuyPrice As Decimal, ByVal SellPrice As Decimal, ByVal ValPrice As Decimal, ByVal ValPriceBF As Decimal, ByVal ValPriceB4Dist As Decimal, ByVal SecReturn As Decimal, ByVal BenchReturn As Decimal, ByVal PriceChange As Decimal, ByVal PriceChangeChk As Decimal, ByVal CshFXNGainBF As Decimal, ByVal CshFXNGain As Decimal, ByVal TranPnL As Decimal, ByVal UnrealisedGains As Decimal, ByVal NAVBF As Decimal, ByVal ManJournal As Decimal, ByVal CheckZero As Decimal, ByVal FaceValueBF As Decimal, ByVal FaceValue As Decimal, ByVal FaceValueTran As Decimal, ByVal SecCostBF As Decimal, ByVal SecCost As Decimal, ByVal SecCostTran As Decimal, ByVal CheckZeroAll As Decimal, ByVal CheckTB As Decimal, ByVal CheckBS As Decimal, ByVal CheckBFTB As Decimal, ByVal CheckVal As Integer, ByVal TotalUnits As Decimal, ByVal TotalUnitsBF As Decimal, ByVal UnitsCreated As Decimal, ByVal UnitsReInvest As Decimal, ByVal UnitsRedeem As Decimal, ByVal UnitsBonus As Decimal, ByVal DollarCreated As Decimal, ByVal DollarReinvest As Decimal, ByVal DollarRedeem As Decimal, ByVal DollarBonus As Decimal, ByVal GAV As Decimal, ByVal NAV As Decimal, ByVal EquityLoc As Decimal, ByVal EquityFXN As Decimal, ByVal BondLoc As Decimal, ByVal BondFXN As Decimal, ByVal Trusts As Decimal, ByVal Repo As Decimal, ByVal Cash As Decimal, ByVal DevMV As Decimal, ByVal OthersMV As Decimal, ByVal CashFX As Decimal, ByVal TradeCreditor As Decimal, ByVal MngtDebtor As Decimal, ByVal TradeDebtor As Decimal, ByVal MngtCreditor As Decimal, ByVal DivAccrual As Decimal, ByVal DivTaxRec As Decimal, ByVal OthDebtor As Decimal, ByVal OthCreditor As Decimal, ByVal ProTax As Decimal, ByVal ProDefTax As Decimal, ByVal ProDistri As Decimal, ByVal Others As Decimal, ByVal SumCF As Decimal, ByVal MngFeeBF As Decimal, ByVal MngRebateBF As Decimal, ByVal TrusteeFeeBF As Decimal, ByVal AuditorFeeBF As Decimal, ByVal CustodianFeeBF As Decimal, ByVal BrokerageFeeBF As Decimal, ByVal MngFee As Decimal, ByVal MngRebate As Decimal, ByVal TrusteeFee As Decimal, ByVal AuditorFee As Decimal, ByVal CustodianFee As Decimal, ByVal BrokerageFee As Decimal, ByVal TaxAllowExp As Decimal, ByVal TaxGrossIncomeChrg As Decimal, ByVal TaxAggregrateGrossInc As Decimal, ByVal TaxInc As Decimal, ByVal TaxIncToday As Decimal, ByVal TaxDefToday As Decimal, ByVal FXDivDebtors As Decimal, ByVal FXDebtors As Decimal, ByVal FXCreditors As Decimal, ByVal TaxRate As Decimal, ByVal MngFeeRate As String, ByVal TrusteeFeeRate As String, ByVal AuditorFeeAmt As Decimal, ByVal CustodianFeeRate As String, ByVal BrokerageFeeRate As String, ByVal OtherFeeAmt As Decimal, ByVal MinTrusteeFeeAmt As Decimal, ByVal BenchmarkIndex As String, ByVal BuySellDiff As Decimal, ByVal FeeCalcMethod As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal UnitCreationMethod As String, ByVal UnitCreationSettLag As Integer, ByVal UnitCancellationSettLag As Integer, ByVal CloseFlag As String, ByVal PubPriceRnding As Integer, ByVal OvrMngFee As Decimal, ByVal OvrMngRebate As Decimal, ByVal TrusteeFee1 As Decimal, ByVal CustodianFee1 As Decimal, ByVal OvrTaxIncToday As Decimal, ByVal TaxDefToday1 As Decimal, ByVal DistriStatus As String, ByVal Remarks As String, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal OthCharges1 As Decimal, ByVal OthCharges2 As Decimal, ByVal LicensesFees As Decimal, ByVal GSTRevCharge As Decimal, ByVal OthCharges1Rate As String, ByVal OthCharges2Rate As Decimal, ByVal LicenseFeeRate As String, ByVal GSTFeeRate As Decimal, ByVal OvrAuditorFee As Decimal, ByVal OvrOthCharges1 As Decimal, ByVal OvrOthCharges2 As Decimal, ByVal OvrLicenseFee As Decimal, ByVal OvrGSTRevCharge As Decimal, ByVal OthCharges1BF As Decimal, ByVal OthCharges2BF As Decimal, ByVal LicensesFeesBF As Decimal, ByVal GSTRevChargeBF As Decimal, ByVal OvrBrokerageFee As Decimal, ByVal UPMultiClassType As Short, ByVal OthCharges3 As Decimal, ByVal AUMCharges1 As Decimal, ByVal AUMCharges2 As Decimal, ByVal OvrOthCharges3 As Decimal, ByVal OvrAUMCharges1 As Decimal, ByVal OvrAUMCharges2 As Decimal, ByVal GSTOthCharges3 As Decimal, ByVal GSTAUMCharges1 As Decimal, ByVal GSTAUMCharges2 As Decimal, ByVal GSTFlagOthCharges3 As Boolean, ByVal GSTFlagAUMCharges1 As Boolean, ByVal GSTFlagAUMCharges2 As Boolean, ByVal OthCharges3BF As Decimal, ByVal AUMCharges1BF As Decimal, ByVal AUMCharges2BF As Decimal) As pBoAAAUPricingTrnSelectFundUPListByDateRow
                ' NewRow gives a detached row with this table's schema. The cast assumes that row
                ' is the typed row class.
                Dim row0 As pBoAAAUPricingTrnSelectFundUPListByDateRow = CType(Me.NewRow,pBoAAAUPricingTrnSelectFundUPListByDateRow)
                ' The array order is the real contract with the schema. Mismatched positions go
                ' unnoticed at compile time and silently store values under the wrong columns
                ' whenever the types still convert.
                Dim columnValuesArray() As Object = New Object() {ForeignFlag, qFundCode, FundName, UTFlag, FundCycle, qValDate, Frequency, LastValDate, BuyPrice, SellPrice, ValPrice, ValPriceBF, ValPriceB4Dist, SecReturn, BenchReturn, PriceChange, PriceChangeChk, CshFXNGainBF, CshFXNGain, TranPnL, UnrealisedGains, NAVBF, ManJournal, CheckZero, FaceValueBF, FaceValue, FaceValueTran, SecCostBF, SecCost, SecCostTran, CheckZeroAll, CheckTB, CheckBS, CheckBFTB, CheckVal, TotalUnits, TotalUnitsBF, UnitsCreated, UnitsReInvest, UnitsRedeem, UnitsBonus, DollarCreated, DollarReinvest, DollarRedeem, DollarBonus, GAV, NAV, EquityLoc, EquityFXN, BondLoc, BondFXN, Trusts, Repo, Cash, DevMV, OthersMV, CashFX, TradeCreditor, MngtDebtor, TradeDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDefTax, ProDistri, Others, SumCF, MngFeeBF, MngRebateBF, TrusteeFeeBF, AuditorFeeBF, CustodianFeeBF, BrokerageFeeBF, MngFee, MngRebate, TrusteeFee, AuditorFee, CustodianFee, BrokerageFee, TaxAllowExp, TaxGrossIncomeChrg, TaxAggregrateGrossInc, TaxInc, TaxIncToday, TaxDefToday, FXDivDebtors, FXDebtors, FXCreditors, TaxRate, MngFeeRate, TrusteeFeeRate, AuditorFeeAmt, CustodianFeeRate, BrokerageFeeRate, OtherFeeAmt, MinTrusteeFeeAmt, BenchmarkIndex, BuySellDiff, FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod, UnitCreationSettLag, UnitCancellationSettLag, CloseFlag, PubPriceRnding, OvrMngFee, OvrMngRebate, TrusteeFee1, CustodianFee1, OvrTaxIncToday, TaxDefToday1, DistriStatus, Remarks, KeyInDate, KeyInBy, OthCharges1, OthCharges2, LicensesFees, GSTRevCharge, OthCharges1Rate, OthCharges2Rate, LicenseFeeRate, GSTFeeRate, OvrAuditorFee, OvrOthCharges1, OvrOthCharges2, OvrLicenseFee, OvrGSTRevCharge, OthCharges1BF, OthCharges2BF, LicensesFeesBF, GSTRevChargeBF, OvrBrokerageFee, UPMultiClassType, OthCharges3, AUMCharges1, AUMCharges2, OvrOthCharges3, OvrAUMCharges1, OvrAUMCharges2, GSTOthCharges3, GSTAUMCharges1, GSTAUMCharges2, GSTFlagOthCharges3, GSTFlagAUMCharges1, GSTFlagAUMCharges2, OthCharges3BF, AUMCharges1BF, AUMCharges2BF}
                ' Setting ItemArray writes each element into the column at the same index. A value
                ' that cannot be stored in its column throws here, while the row is still
                ' detached, so the table is left unchanged.
                row0.ItemArray = columnValuesArray
                ' Only now does the row join the table, take the Added state and face the table's
                ' constraints.
                Me.Rows.Add(row0)
                ' Returns the attached row so the caller can keep working with it without
                ' searching the table.
                Return row0
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema but no rows, and it gets its new instance from
                ' CreateInstance below. That is why the cast to this derived type succeeds.
                Dim cln As pBoAAAUPricingTrnSelectFundUPListByDateDataTable = CType(MyBase.Clone,pBoAAAUPricingTrnSelectFundUPListByDateDataTable)
                ' Runs InitVars on the copy so that its column-related fields are set up against
                ' the copy's own Columns. Without this step, the field-backed accessors above
                ' would not reflect the cloned table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' DataTable calls this whenever it needs a fresh, empty instance, as in Clone.
                ' Returning a plain DataTable here would make the cast in Clone fail.
                Return New pBoAAAUPricingTrnSelectFundUPListByDateDataTable()
            End Function
            
        End Class
        
    End Class
    
End Namespace
