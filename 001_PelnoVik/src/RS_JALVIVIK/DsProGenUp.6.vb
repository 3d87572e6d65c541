' Partial definition of a typed table inside the DsProGenUp DataSet that holds unit-pricing rows,
' one per valuation date and fund code. The column properties return DataColumn references that
' InitVars caches in fields by looking each column up by name in the base Columns collection.
' Every accessor and add or find method therefore depends on InitVars having run against this
' table's columns. Rows enter either as ready-made typed rows or as a long list of values copied
' into a new row by position. Clone builds the copy through CreateInstance and then calls InitVars
' again, so the copy's column properties point at the copy's own columns.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexUnitPricingTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexUnitPricingTrnRow)
        
        ''' <summary>
        ''' Each column property below returns the field InitVars filled, not a fresh lookup by
        ''' name. If InitVars has not run on this instance, or the named column was absent when it
        ''' ran, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRefundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRefund
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsDistributedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsDistributed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TWRRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTWRR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncomeFundReturnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeFundReturn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitHolderAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitHolderAsset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReserveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AuditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CustodianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitsRedeemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitsRedeem
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count on every call, so rows removed with Remove are no longer counted. Rows
        ''' that are only marked deleted but not yet accepted stay in the collection and are still
        ''' counted. Browsable(false) keeps this property out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) reaches a row by its position in Rows, not by key.
        ''' Positions move when rows are removed. Use FindByValDateqFundCode for lookups that must
        ''' stay stable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexUnitPricingTrnRow
            Get
                ' DataRowCollection throws IndexOutOfRangeException for a negative index or one at
                ' or past Count. The cast assumes the row was created by this table as a
                ' LorvoVexUnitPricingTrnRow.
                Return CType(Me.Rows(index),LorvoVexUnitPricingTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Takes a row the caller has already filled, typically one from this table's NewRow.
        ''' Nullable columns can be left unset this way, which the value-list overload cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexUnitPricingTrnRow(ByVal row As LorvoVexUnitPricingTrnRow)
            ' Rows.Add rejects a row that already belongs to a table or was made by another table.
            ' It also enforces the table's constraints, so a second row with the same key throws
            ' instead of replacing the first.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call and returns it so the caller can keep a
        ''' reference. Every parameter is a non-nullable value or a String, so this path cannot
        ''' store DBNull in the date or numeric columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow produces a detached row that carries the column defaults but is not in Rows
            ' yet. The CType relies on the table creating its own row type.
            Dim rowLorvoVexUnitPricingTrnRow As LorvoVexUnitPricingTrnRow = CType(Me.NewRow,LorvoVexUnitPricingTrnRow)
            ' The 70 values are packed in the same order as the 70 columns InitVars looks up, from
            ' UnitPricingFlag through UnitsRedeem. Adding or reordering a column means editing the
            ' parameter list, this array and InitVars together.
            Dim columnValuesArray() As Object = New Object() {UnitPricingFlag, qUPTID, ValDate, qFundCode, BuyPrice, SellPrice, ValPrice, LastValPrice, TWRRPrice, SecReturn, TranPnL, UnrealisedGains, TotalUnits, UnitsCreated, UnitsReInvest, UnitsBonus, NetCapital, NetDistriEqual, GAV, NAV, EquityLoc, EquityFor, Bond, Repo, Cash, InvestDebtor, InvestCreditor, MngtDebtor, MngtCreditor, DivAccrual, DivTaxRec, OthDebtor, OthCreditor, ProTax, ProDistri, MngFeeBF, TrusteeFeeBF, AuditorFeeBF, TaxAgentFeeBF, CustodianFeeBF, BrokerageFeeBF, MngRebateBF, MngFee, MngRebate, TrusteeFee, UnitsBonusRate, DistributionRate, IncomeDistributed, DivEqualisation, AISFee, AIMFee, OtherCost, TaxableIncome, TaxAllowExpenses, TaxPaid, TaxRefund, UnitsDistributed, TWRR, MER, IncomeFundReturn, UnitHolderAsset, Reserve, CIS, ForBank, Auditor, Custodian, Brokerage, KeyInDate, KeyInBy, UnitsRedeem}
            ' ItemArray assigns purely by position: element 0 goes to Columns(0), element 1 to
            ' Columns(1), and so on. A value the target column cannot hold makes the assignment
            ' throw, and a longer array than the column count throws ArgumentException.
            rowLorvoVexUnitPricingTrnRow.ItemArray = columnValuesArray
            ' The row joins the table only here, after every value is set. A constraint failure
            ' leaves the table unchanged, and the filled but detached row is dropped.
            Me.Rows.Add(rowLorvoVexUnitPricingTrnRow)
            ' The returned row is the live instance now stored in Rows, so later edits through it
            ' change the table's data.
            Return rowLorvoVexUnitPricingTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the composite key of valuation date plus fund code and returns Nothing
        ''' when no row matches. For example, a ValDate and a fund code string yield the key array
        ''' {ValDate, qFundCode}, which Find compares against the primary key columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByValDateqFundCode(ByVal ValDate As Date, ByVal qFundCode As String) As LorvoVexUnitPricingTrnRow
            ' Rows.Find needs a primary key on the table and throws MissingPrimaryKeyException
            ' without one. The array order must match the key's column order, here date first and
            ' fund code second. Casting a Nothing result with CType still gives Nothing, so
            ' callers must test for it.
            Return CType(Me.Rows.Find(New Object() {ValDate, qFundCode}),LorvoVexUnitPricingTrnRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema only, not the rows, and returns it typed as DataTable. Callers cast it
        ''' back to LorvoVexUnitPricingTrnDataTable to use the column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone obtains the new object through CreateInstance below, which is why the
            ' cast to the typed table succeeds.
            Dim cln As LorvoVexUnitPricingTrnDataTable = CType(MyBase.Clone,LorvoVexUnitPricingTrnDataTable)
            ' Rebinds the cached column fields to the clone's own Columns collection. Without this
            ' step, the clone's column properties would not return the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a blank table of the same kind, as in Clone and
        ''' Copy. Returning the typed class keeps copies typed instead of plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' A table without this override would make base Clone produce a plain DataTable, and
            ' the cast in Clone would then fail.
            Return New LorvoVexUnitPricingTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Fills every cached column field from the base Columns collection by name, matching the
        ''' names exactly as the schema spells them, including the lower-case q prefixes. It runs on
        ''' both the original table and every clone, so the properties above always reflect the
        ''' table they belong to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an unknown name rather than throwing. A renamed
            ' column therefore surfaces later as a Nothing column property, not as an error here.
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
            ' This is the last of the 70 lookups and matches the final position in the value array
            ' of the second AddLorvoVexUnitPricingTrnRow overload. Keep the two lists aligned when
            ' columns change.
            Me.columnUnitsRedeem = MyBase.Columns("UnitsRedeem")
        End Sub
        
    End Class
    
End Class
End Namespace
