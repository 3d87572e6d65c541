' Defines, inside the DsProGenUp DataSet, the column layout and row handling of the
' LorvoVexUnitPricingTrn table and the opening members of the sp_UnitPriceCheck table. For
' LorvoVexUnitPricingTrn, InitClass creates every column in a fixed order, keys the table on
' ValDate plus qFundCode and marks nearly every column as required. Row creation, the four
' row-change notifications and row removal then all work on the typed LorvoVexUnitPricingTrnRow.
' GetTypedTableSchema supplies the XML schema type for the table and adds the DataSet's own schema
' to the caller's schema set unless its comparison finds a matching copy already there. The
' sp_UnitPriceCheck table keeps its columns in private fields, exposes them through read-only
' properties, and can be built fresh, from an existing table, or from serialized data.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenUp
        Inherits Global.System.Data.DataSet
        
        Partial Public Class LorvoVexUnitPricingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexUnitPricingTrnRow)
            
            ''' <summary>
            ''' Builds the table's whole schema. Each column is created and added in turn, so its
            ''' position in Columns (UnitPricingFlag at 0, qUPTID at 1, ValDate at 2, and so on)
            ''' follows the order of these calls, and anything that reads ItemArray or columns by
            ''' index depends on that order. The key constraint and the null and length rules come
            ''' only after all columns exist, because the constraint refers to column objects that
            ''' must already belong to this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' UnitPricingFlag is a Short, so any assigned value must convert into the range
                ' -32768 to 32767; a value such as 40000 fails on assignment.
                Me.columnUnitPricingFlag = New Global.System.Data.DataColumn("UnitPricingFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitPricingFlag)
                Me.columnqUPTID = New Global.System.Data.DataColumn("qUPTID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUPTID)
                ' ValDate is a Date and, together with qFundCode, forms the table's key, which is
                ' set up further down.
                Me.columnValDate = New Global.System.Data.DataColumn("ValDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                ' Price, return and rate columns are typed Double while amount and unit columns
                ' are Decimal. A value like 0.1 stored in BuyPrice is held as the nearest binary
                ' fraction, whereas the same value in TranPnL keeps its exact decimal digits, so
                ' arithmetic that mixes the two can show small rounding differences.
                Me.columnBuyPrice = New Global.System.Data.DataColumn("BuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnSellPrice = New Global.System.Data.DataColumn("SellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellPrice)
                Me.columnValPrice = New Global.System.Data.DataColumn("ValPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValPrice)
                Me.columnLastValPrice = New Global.System.Data.DataColumn("LastValPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValPrice)
                Me.columnTWRRPrice = New Global.System.Data.DataColumn("TWRRPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRRPrice)
                Me.columnSecReturn = New Global.System.Data.DataColumn("SecReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecReturn)
                Me.columnTranPnL = New Global.System.Data.DataColumn("TranPnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPnL)
                Me.columnUnrealisedGains = New Global.System.Data.DataColumn("UnrealisedGains", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGains)
                Me.columnTotalUnits = New Global.System.Data.DataColumn("TotalUnits", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalUnits)
                Me.columnUnitsCreated = New Global.System.Data.DataColumn("UnitsCreated", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCreated)
                Me.columnUnitsReInvest = New Global.System.Data.DataColumn("UnitsReInvest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsReInvest)
                Me.columnUnitsBonus = New Global.System.Data.DataColumn("UnitsBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonus)
                Me.columnNetCapital = New Global.System.Data.DataColumn("NetCapital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetCapital)
                Me.columnNetDistriEqual = New Global.System.Data.DataColumn("NetDistriEqual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetDistriEqual)
                Me.columnGAV = New Global.System.Data.DataColumn("GAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGAV)
                Me.columnNAV = New Global.System.Data.DataColumn("NAV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnEquityLoc = New Global.System.Data.DataColumn("EquityLoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityLoc)
                Me.columnEquityFor = New Global.System.Data.DataColumn("EquityFor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEquityFor)
                Me.columnBond = New Global.System.Data.DataColumn("Bond", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBond)
                Me.columnRepo = New Global.System.Data.DataColumn("Repo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRepo)
                Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCash)
                Me.columnInvestDebtor = New Global.System.Data.DataColumn("InvestDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestDebtor)
                Me.columnInvestCreditor = New Global.System.Data.DataColumn("InvestCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvestCreditor)
                Me.columnMngtDebtor = New Global.System.Data.DataColumn("MngtDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngtDebtor)
                Me.columnMngtCreditor = New Global.System.Data.DataColumn("MngtCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngtCreditor)
                Me.columnDivAccrual = New Global.System.Data.DataColumn("DivAccrual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivAccrual)
                Me.columnDivTaxRec = New Global.System.Data.DataColumn("DivTaxRec", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivTaxRec)
                Me.columnOthDebtor = New Global.System.Data.DataColumn("OthDebtor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthDebtor)
                Me.columnOthCreditor = New Global.System.Data.DataColumn("OthCreditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOthCreditor)
                Me.columnProTax = New Global.System.Data.DataColumn("ProTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProTax)
                Me.columnProDistri = New Global.System.Data.DataColumn("ProDistri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProDistri)
                Me.columnMngFeeBF = New Global.System.Data.DataColumn("MngFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFeeBF)
                Me.columnTrusteeFeeBF = New Global.System.Data.DataColumn("TrusteeFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeBF)
                Me.columnAuditorFeeBF = New Global.System.Data.DataColumn("AuditorFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditorFeeBF)
                Me.columnTaxAgentFeeBF = New Global.System.Data.DataColumn("TaxAgentFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAgentFeeBF)
                Me.columnCustodianFeeBF = New Global.System.Data.DataColumn("CustodianFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodianFeeBF)
                Me.columnBrokerageFeeBF = New Global.System.Data.DataColumn("BrokerageFeeBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerageFeeBF)
                Me.columnMngRebateBF = New Global.System.Data.DataColumn("MngRebateBF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebateBF)
                Me.columnMngFee = New Global.System.Data.DataColumn("MngFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngFee)
                Me.columnMngRebate = New Global.System.Data.DataColumn("MngRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMngRebate)
                Me.columnTrusteeFee = New Global.System.Data.DataColumn("TrusteeFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                ' UnitsBonusRate and DistributionRate go back to Double, like the price columns,
                ' even though they sit among Decimal amounts.
                Me.columnUnitsBonusRate = New Global.System.Data.DataColumn("UnitsBonusRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBonusRate)
                Me.columnDistributionRate = New Global.System.Data.DataColumn("DistributionRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDistributionRate)
                Me.columnIncomeDistributed = New Global.System.Data.DataColumn("IncomeDistributed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncomeDistributed)
                Me.columnDivEqualisation = New Global.System.Data.DataColumn("DivEqualisation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDivEqualisation)
                Me.columnAISFee = New Global.System.Data.DataColumn("AISFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAISFee)
                Me.columnAIMFee = New Global.System.Data.DataColumn("AIMFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAIMFee)
                Me.columnOtherCost = New Global.System.Data.DataColumn("OtherCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherCost)
                Me.columnTaxableIncome = New Global.System.Data.DataColumn("TaxableIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxableIncome)
                Me.columnTaxAllowExpenses = New Global.System.Data.DataColumn("TaxAllowExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxAllowExpenses)
                Me.columnTaxPaid = New Global.System.Data.DataColumn("TaxPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxPaid)
                Me.columnTaxRefund = New Global.System.Data.DataColumn("TaxRefund", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRefund)
                Me.columnUnitsDistributed = New Global.System.Data.DataColumn("UnitsDistributed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsDistributed)
                ' TWRR, MER and IncomeFundReturn are also Double rather than Decimal.
                Me.columnTWRR = New Global.System.Data.DataColumn("TWRR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTWRR)
                Me.columnMER = New Global.System.Data.DataColumn("MER", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMER)
                Me.columnIncomeFundReturn = New Global.System.Data.DataColumn("IncomeFundReturn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIncomeFundReturn)
                Me.columnUnitHolderAsset = New Global.System.Data.DataColumn("UnitHolderAsset", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitHolderAsset)
                Me.columnReserve = New Global.System.Data.DataColumn("Reserve", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReserve)
                Me.columnCIS = New Global.System.Data.DataColumn("CIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCIS)
                Me.columnForBank = New Global.System.Data.DataColumn("ForBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForBank)
                Me.columnAuditor = New Global.System.Data.DataColumn("Auditor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAuditor)
                Me.columnCustodian = New Global.System.Data.DataColumn("Custodian", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustodian)
                Me.columnBrokerage = New Global.System.Data.DataColumn("Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerage)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' UnitsRedeem is added after KeyInDate and KeyInBy, so it takes the last ordinal,
                ' and any code that fills rows by position must supply it last.
                Me.columnUnitsRedeem = New Global.System.Data.DataColumn("UnitsRedeem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsRedeem)
                ' The final True makes this unique constraint the table's primary key, so
                ' PrimaryKey becomes {ValDate, qFundCode} in that order, and Rows.Find must be
                ' given a date and a fund code in the same order. With constraints enforced,
                ' adding a second row with the same ValDate and qFundCode as an existing one, for
                ' example two rows for one fund on one date, throws a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValDate, Me.columnqFundCode}, true))
                ' No DefaultValue is set on any column here, so a new row starts with DBNull in
                ' every column. Each column marked AllowDBNull = false must therefore be assigned
                ' before the row is added, or Rows.Add throws a NoNullAllowedException.
                Me.columnUnitPricingFlag.AllowDBNull = false
                ' qUPTID is limited to 19 characters and is one of only two columns here left
                ' nullable, the other being GAV; assigning a 20-character string to it throws an
                ' ArgumentException.
                Me.columnqUPTID.MaxLength = 19
                ' As key columns, ValDate and qFundCode were already made non-nullable when the
                ' primary key was set; these lines state the same rule explicitly.
                Me.columnValDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode is capped at 15 characters, so a longer code is rejected on assignment
                ' and never reaches the key.
                Me.columnqFundCode.MaxLength = 15
                Me.columnBuyPrice.AllowDBNull = false
                Me.columnSellPrice.AllowDBNull = false
                Me.columnValPrice.AllowDBNull = false
                Me.columnLastValPrice.AllowDBNull = false
                Me.columnTWRRPrice.AllowDBNull = false
                Me.columnSecReturn.AllowDBNull = false
                Me.columnTranPnL.AllowDBNull = false
                Me.columnUnrealisedGains.AllowDBNull = false
                Me.columnTotalUnits.AllowDBNull = false
                Me.columnUnitsCreated.AllowDBNull = false
                Me.columnUnitsReInvest.AllowDBNull = false
                Me.columnUnitsBonus.AllowDBNull = false
                Me.columnNetCapital.AllowDBNull = false
                Me.columnNetDistriEqual.AllowDBNull = false
                ' GAV is skipped in this run of required columns, so, unlike NAV, it may hold
                ' DBNull, and any code that reads it must allow for that.
                Me.columnNAV.AllowDBNull = false
                Me.columnEquityLoc.AllowDBNull = false
                Me.columnEquityFor.AllowDBNull = false
                Me.columnBond.AllowDBNull = false
                Me.columnRepo.AllowDBNull = false
                Me.columnCash.AllowDBNull = false
                Me.columnInvestDebtor.AllowDBNull = false
                Me.columnInvestCreditor.AllowDBNull = false
                Me.columnMngtDebtor.AllowDBNull = false
                Me.columnMngtCreditor.AllowDBNull = false
                Me.columnDivAccrual.AllowDBNull = false
                Me.columnDivTaxRec.AllowDBNull = false
                Me.columnOthDebtor.AllowDBNull = false
                Me.columnOthCreditor.AllowDBNull = false
                Me.columnProTax.AllowDBNull = false
                Me.columnProDistri.AllowDBNull = false
                Me.columnMngFeeBF.AllowDBNull = false
                Me.columnTrusteeFeeBF.AllowDBNull = false
                Me.columnAuditorFeeBF.AllowDBNull = false
                Me.columnTaxAgentFeeBF.AllowDBNull = false
                Me.columnCustodianFeeBF.AllowDBNull = false
                Me.columnBrokerageFeeBF.AllowDBNull = false
                Me.columnMngRebateBF.AllowDBNull = false
                Me.columnMngFee.AllowDBNull = false
                Me.columnMngRebate.AllowDBNull = false
                Me.columnTrusteeFee.AllowDBNull = false
                Me.columnUnitsBonusRate.AllowDBNull = false
                Me.columnDistributionRate.AllowDBNull = false
                Me.columnIncomeDistributed.AllowDBNull = false
                Me.columnDivEqualisation.AllowDBNull = false
                Me.columnAISFee.AllowDBNull = false
                Me.columnAIMFee.AllowDBNull = false
                Me.columnOtherCost.AllowDBNull = false
                Me.columnTaxableIncome.AllowDBNull = false
                Me.columnTaxAllowExpenses.AllowDBNull = false
                Me.columnTaxPaid.AllowDBNull = false
                Me.columnTaxRefund.AllowDBNull = false
                Me.columnUnitsDistributed.AllowDBNull = false
                Me.columnTWRR.AllowDBNull = false
                Me.columnMER.AllowDBNull = false
                Me.columnIncomeFundReturn.AllowDBNull = false
                Me.columnUnitHolderAsset.AllowDBNull = false
                Me.columnReserve.AllowDBNull = false
                Me.columnCIS.AllowDBNull = false
                Me.columnForBank.AllowDBNull = false
                Me.columnAuditor.AllowDBNull = false
                Me.columnCustodian.AllowDBNull = false
                Me.columnBrokerage.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is both required and capped, so it needs a non-null string of at most 20
                ' characters before a row can be added.
                Me.columnKeyInBy.MaxLength = 20
                Me.columnUnitsRedeem.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row laid out with this table's columns. It is not part of Rows
            ''' until it is passed to an add call, and until then the key and null checks above are
            ''' not applied to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexUnitPricingTrnRow() As LorvoVexUnitPricingTrnRow
                Return CType(Me.NewRow,LorvoVexUnitPricingTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Building the typed row here lets the CType casts in the event overrides and in
                ' NewLorvoVexUnitPricingTrnRow hold for every row in this table.
                Return New LorvoVexUnitPricingTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it whenever it needs the
            ''' row type, for example to create arrays of rows of the right class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexUnitPricingTrnRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so DataTable's own RowChanged subscribers see the
            ''' change before the typed LorvoVexUnitPricingTrnRowChanged subscribers do; e.Action,
            ''' such as Add, Change or Commit, is passed through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Checking for handlers first means the typed event arguments, and the cast of
                ' e.Row, are only created when someone is listening.
                If (Not (Me.LorvoVexUnitPricingTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexUnitPricingTrnRowChanged(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied to the row; an exception thrown by a handler of
            ''' either the base event or the typed event propagates from here before the change
            ''' takes effect.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.LorvoVexUnitPricingTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexUnitPricingTrnRowChanging(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row has been marked deleted; the typed row passed on is still
            ''' reachable, but its current values can no longer be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.LorvoVexUnitPricingTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LorvoVexUnitPricingTrnRowDeleted(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the delete takes effect, while the row's current values can still be
            ''' read, so listeners that need the row's data should use this event rather than the
            ''' Deleted one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.LorvoVexUnitPricingTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LorvoVexUnitPricingTrnRowDeleting(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Uses Rows.Remove, which takes the row out of the collection at once instead of
            ''' marking it deleted. The row ends up detached and leaves no deleted-state row for
            ''' later change tracking or an update to pick up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLorvoVexUnitPricingTrnRow(ByVal row As LorvoVexUnitPricingTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Gives XML serialization the schema type for this table: a sequence that allows any
            ''' number of XML Schema elements followed by a diffgram element, plus fixed attributes
            ''' that name the DataSet namespace and this table class. It also adds the DataSet's own
            ''' schema to xs unless the comparison below finds a matching copy already present, and
            ''' it returns the same type in both cases.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenUp is created only to read its Namespace and its serializable
                ' schema; nothing else is done with it.
                Dim ds As DsProGenUp = New DsProGenUp()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' In the XML schema object model, a MaxOccurs of Decimal.MaxValue stands for
                ' unbounded, so this first wildcard may repeat any number of times, or be absent
                ' because MinOccurs is 0.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram wildcard has MinOccurs 1 and keeps the default MaxOccurs of 1, so
                ' exactly one diffgram element is expected after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes use FixedValue, so a document may carry only these exact values
                ' for namespace and tableTypeName.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LorvoVexUnitPricingTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The TargetNamespace of this schema decides which entries of xs it is compared
                ' with.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already holds schemas for the same target
                ' namespace; otherwise the schema is added straight away below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet's schema is written once into s1, and each candidate schema
                        ' is then written into s2, so that their serialized forms can be compared
                        ' byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 for reuse, so a longer earlier candidate
                            ' leaves no trailing bytes behind when a shorter one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match at once, so the byte loop runs only
                            ' for candidates with exactly the same serialized size: 2048 bytes
                            ' against 2048, for example, but not 2048 against 2050.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are rewound and read in step; the loop stops at the
                                ' first pair of bytes that differ or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match, and the type is
                                ' returned without adding dsSchema again, so the set does not
                                ' receive a second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' These closes run on the early Return, on the normal exit, and on any
                        ' exception raised while writing or reading a schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the target namespace or no candidate was
                ' judged a match; the DataSet schema is then added and the same type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class sp_UnitPriceCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UnitPriceCheckRow)
            
            ''' <summary>
            ''' Each private field holds one column object, and the matching read-only property
            ''' below returns it; a field is Nothing until something assigns it.
            ''' </summary>
            Private columnFund_Code As Global.System.Data.DataColumn
            
            Private columnFund_Name As Global.System.Data.DataColumn
            
            Private columnPrice_Value_Date As Global.System.Data.DataColumn
            
            Private columnLast_Price As Global.System.Data.DataColumn
            
            Private columnCurrent_Price As Global.System.Data.DataColumn
            
            Private columnPrice_Change As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Names like _columnPrice_Change___ and _Price_Change___Column are used as they stand.
            ''' They are separate from columnPrice_Change and Price_ChangeColumn, so the two pairs
            ''' must not be swapped when reading values.
            ''' </summary>
            Private _columnPrice_Change___ As Global.System.Data.DataColumn
            
            Private _columnMax_Price_Rise___ As Global.System.Data.DataColumn
            
            Private _columnMax_Price_Fall___ As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Builds a new, empty table named sp_UnitPriceCheck. InitClass runs between BeginInit
            ''' and EndInit, so the table stays in its initializing state while its structure is set
            ''' up, and EndInit completes that initialization.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_UnitPriceCheck"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, which must belong to a DataSet
            ''' because table.DataSet is read three times; a table with no DataSet makes this
            ''' constructor fail with a NullReferenceException. Columns and rows are not copied
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. When the values match, this table keeps
                ' inheriting the setting from the DataSet it joins instead of fixing its own.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, so a table set to en-GB inside a DataSet
                ' set to en-US copies its locale, while two equal culture names copy nothing.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, with no comparison against the
                ' DataSet.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when the table is deserialized: the base constructor restores the table from
            ''' info and context, and then InitVars is called; InitClass is not run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the column object itself rather than a value, so
            ''' callers can use it as an index into a row without repeating the column name as a
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fund_CodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFund_Code
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fund_NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFund_Name
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Price_Value_DateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice_Value_Date
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Last_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLast_Price
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Current_PriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCurrent_Price
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Price_ChangeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrice_Change
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Price_Change___Column() As Global.System.Data.DataColumn
                Get
                    Return Me._columnPrice_Change___
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Max_Price_Rise___Column() As Global.System.Data.DataColumn
                Get
                    Return Me._columnMax_Price_Rise___
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property _Max_Price_Fall___Column() As Global.System.Data.DataColumn
                Get
                    Return Me._columnMax_Price_Fall___
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids; it is only a shortcut
            ''' to Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, including rows marked deleted that AcceptChanges
                    ' has not yet removed, so it can be higher than the number of rows a view over
                    ' current rows would show.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
