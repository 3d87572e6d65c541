' Defines part of a typed DataSet, DsProGenUp, with two strongly typed tables: one holds
' unit-pricing transactions keyed by valuation date and fund code, and one holds price-check
' results per fund. For the first table, InitClass fixes the column layout, primary key, null
' rules and length rules. NewRowFromBuilder makes every row an instance of the typed row class.
' The row event overrides let base DataTable processing run first and then raise typed events.
' GetTypedTableSchema gives XmlSerializer a schema type that refers to the dataset schema, and
' adds that schema to the caller's set only when no byte-equal copy is already there. The
' price-check table's constructors create or copy its shape inside BeginInit and EndInit, or
' restore it from serialized data.
Namespace RS_UnitPricing
Partial Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class LorvoVexUnitPricingTrnDataTable
        Inherits TypedTableBase(Of LorvoVexUnitPricingTrnRow)
        
        ''' <summary>
        ''' Builds each column of the unit-pricing table first, then the key, null rules and length
        ''' rules. The column order here fixes each column's ordinal, so positional access such as
        ''' ItemArray or row(n) follows it, and inserting a column shifts every later index. Int16
        ''' holds the flag, String the identifiers and key-in user, DateTime the dates, Double the
        ''' prices, rates and returns, and Decimal the amounts and unit counts.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the third argument gives the column no expression, so its values
            ' are stored rather than computed. MappingType.Element writes each value as a child
            ' element in XML, and the column's default value stays DBNull.
            Me.columnUnitPricingFlag = New DataColumn("UnitPricingFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPricingFlag)
            Me.columnqUPTID = New DataColumn("qUPTID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUPTID)
            Me.columnValDate = New DataColumn("ValDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValDate)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            ' Double columns hold binary floating point, so a price such as 1.1 is not stored
            ' exactly, while the Decimal columns below keep exact decimal digits.
            Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyPrice)
            Me.columnSellPrice = New DataColumn("SellPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellPrice)
            Me.columnValPrice = New DataColumn("ValPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValPrice)
            Me.columnLastValPrice = New DataColumn("LastValPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastValPrice)
            Me.columnTWRRPrice = New DataColumn("TWRRPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRRPrice)
            Me.columnSecReturn = New DataColumn("SecReturn", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecReturn)
            Me.columnTranPnL = New DataColumn("TranPnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPnL)
            Me.columnUnrealisedGains = New DataColumn("UnrealisedGains", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnrealisedGains)
            Me.columnTotalUnits = New DataColumn("TotalUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalUnits)
            Me.columnUnitsCreated = New DataColumn("UnitsCreated", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsCreated)
            Me.columnUnitsReInvest = New DataColumn("UnitsReInvest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsReInvest)
            Me.columnUnitsBonus = New DataColumn("UnitsBonus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonus)
            Me.columnNetCapital = New DataColumn("NetCapital", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCapital)
            Me.columnNetDistriEqual = New DataColumn("NetDistriEqual", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetDistriEqual)
            Me.columnGAV = New DataColumn("GAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGAV)
            Me.columnNAV = New DataColumn("NAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAV)
            Me.columnEquityLoc = New DataColumn("EquityLoc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityLoc)
            Me.columnEquityFor = New DataColumn("EquityFor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquityFor)
            Me.columnBond = New DataColumn("Bond", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBond)
            Me.columnRepo = New DataColumn("Repo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepo)
            Me.columnCash = New DataColumn("Cash", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnInvestDebtor = New DataColumn("InvestDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestDebtor)
            Me.columnInvestCreditor = New DataColumn("InvestCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestCreditor)
            Me.columnMngtDebtor = New DataColumn("MngtDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtDebtor)
            Me.columnMngtCreditor = New DataColumn("MngtCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngtCreditor)
            Me.columnDivAccrual = New DataColumn("DivAccrual", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivAccrual)
            Me.columnDivTaxRec = New DataColumn("DivTaxRec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivTaxRec)
            Me.columnOthDebtor = New DataColumn("OthDebtor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthDebtor)
            Me.columnOthCreditor = New DataColumn("OthCreditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthCreditor)
            Me.columnProTax = New DataColumn("ProTax", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProTax)
            Me.columnProDistri = New DataColumn("ProDistri", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProDistri)
            Me.columnMngFeeBF = New DataColumn("MngFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFeeBF)
            Me.columnTrusteeFeeBF = New DataColumn("TrusteeFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFeeBF)
            Me.columnAuditorFeeBF = New DataColumn("AuditorFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditorFeeBF)
            Me.columnTaxAgentFeeBF = New DataColumn("TaxAgentFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAgentFeeBF)
            Me.columnCustodianFeeBF = New DataColumn("CustodianFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodianFeeBF)
            Me.columnBrokerageFeeBF = New DataColumn("BrokerageFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerageFeeBF)
            Me.columnMngRebateBF = New DataColumn("MngRebateBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebateBF)
            Me.columnMngFee = New DataColumn("MngFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngFee)
            Me.columnMngRebate = New DataColumn("MngRebate", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMngRebate)
            Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeFee)
            Me.columnUnitsBonusRate = New DataColumn("UnitsBonusRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsBonusRate)
            Me.columnDistributionRate = New DataColumn("DistributionRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistributionRate)
            Me.columnIncomeDistributed = New DataColumn("IncomeDistributed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeDistributed)
            Me.columnDivEqualisation = New DataColumn("DivEqualisation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivEqualisation)
            Me.columnAISFee = New DataColumn("AISFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAISFee)
            Me.columnAIMFee = New DataColumn("AIMFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAIMFee)
            Me.columnOtherCost = New DataColumn("OtherCost", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherCost)
            Me.columnTaxableIncome = New DataColumn("TaxableIncome", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxableIncome)
            Me.columnTaxAllowExpenses = New DataColumn("TaxAllowExpenses", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxAllowExpenses)
            Me.columnTaxPaid = New DataColumn("TaxPaid", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxPaid)
            Me.columnTaxRefund = New DataColumn("TaxRefund", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRefund)
            Me.columnUnitsDistributed = New DataColumn("UnitsDistributed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsDistributed)
            Me.columnTWRR = New DataColumn("TWRR", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTWRR)
            Me.columnMER = New DataColumn("MER", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMER)
            Me.columnIncomeFundReturn = New DataColumn("IncomeFundReturn", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncomeFundReturn)
            Me.columnUnitHolderAsset = New DataColumn("UnitHolderAsset", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitHolderAsset)
            Me.columnReserve = New DataColumn("Reserve", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve)
            Me.columnCIS = New DataColumn("CIS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIS)
            Me.columnForBank = New DataColumn("ForBank", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForBank)
            Me.columnAuditor = New DataColumn("Auditor", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuditor)
            Me.columnCustodian = New DataColumn("Custodian", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodian)
            Me.columnBrokerage = New DataColumn("Brokerage", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerage)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnUnitsRedeem = New DataColumn("UnitsRedeem", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitsRedeem)
            ' The final True makes this constraint the table's primary key, so no two rows may
            ' share the same ValDate and qFundCode. Adding a second row for the same fund on the
            ' same date throws ConstraintException, and Rows.Find expects the two key values in
            ' this order, date first.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValDate, Me.columnqFundCode}, true))
            ' A column created without a default holds DBNull in a new row. Every column marked
            ' here must therefore be assigned before the row is added, or Rows.Add throws
            ' NoNullAllowedException.
            Me.columnUnitPricingFlag.AllowDBNull = false
            ' MaxLength caps the string length, so assigning a 20-character qUPTID is rejected
            ' with an exception. qUPTID gets no AllowDBNull line, so it may stay DBNull.
            Me.columnqUPTID.MaxLength = 19
            ' A primary key already forces ValDate and qFundCode to be non-null, so these two
            ' lines state that same rule explicitly.
            Me.columnValDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            ' Fund codes may be up to 15 characters; a 16-character code is rejected when it is
            ' assigned.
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
            ' GAV is absent from this list, which leaves GAV and qUPTID as the two nullable
            ' columns. Code that reads either one from a row must allow for DBNull.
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
            ' KeyInBy is both required and limited to 20 characters, so a 21-character user name
            ' is rejected when assigned.
            Me.columnKeyInBy.MaxLength = 20
            Me.columnUnitsRedeem.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a new row shaped by this table but not yet part of Rows. Its required columns
        ''' hold DBNull until they are set, so adding it unfilled fails with NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewLorvoVexUnitPricingTrnRow() As LorvoVexUnitPricingTrnRow
            Return CType(Me.NewRow,LorvoVexUnitPricingTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row of this table is created through this override, including rows loaded,
            ' imported or deserialized. The cast in NewLorvoVexUnitPricingTrnRow and the casts in the
            ' event overrides depend on it.
            Return New LorvoVexUnitPricingTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which class its rows are. The base class uses this type when it
        ''' creates arrays of rows for this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(LorvoVexUnitPricingTrnRow)
        End Function
        
        ''' <summary>
        ''' Base handling runs first, so handlers of the untyped RowChanged event see the change
        ''' before typed subscribers do. The test reads the hidden delegate field VB creates for the
        ''' event, which is Nothing when nobody has subscribed, so the event-args object is built
        ''' only when there is a listener. e.Action passes through unchanged: for example Add when
        ''' the row joins the table, Change on an edit, or Commit on AcceptChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LorvoVexUnitPricingTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent LorvoVexUnitPricingTrnRowChanged(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change takes effect. An exception thrown by a typed handler propagates
        ''' to the code that started the change, before the new values are stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LorvoVexUnitPricingTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent LorvoVexUnitPricingTrnRowChanging(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After a delete the row is in the Deleted state, or Detached if it had only been Added. A
        ''' handler that reads e.Row's current values here gets DeletedRowInaccessibleException and
        ''' must read the Original version instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LorvoVexUnitPricingTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent LorvoVexUnitPricingTrnRowDeleted(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row's current values are still readable at this point, so this is the place to
        ''' inspect what the Deleted event can no longer read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LorvoVexUnitPricingTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent LorvoVexUnitPricingTrnRowDeleting(Me, New LorvoVexUnitPricingTrnRowChangeEvent(CType(e.Row,LorvoVexUnitPricingTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and then accepts that change, so the Deleting and Deleted
        ''' events above fire and the row ends up Detached. Unlike calling Delete on the row, this
        ''' leaves no Deleted row for a later database update to send. A row belonging to another
        ''' table, or to none, is rejected with an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveLorvoVexUnitPricingTrnRow(ByVal row As LorvoVexUnitPricingTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute, as used on the table class below, names a shared method like
        ''' this one for XmlSerializer to call when it needs the table's XML shape. The returned
        ''' type describes an optional inline XSD schema followed by one diffgram element, so the
        ''' table travels as schema plus data. As a side effect, the method makes sure the dataset's
        ''' whole schema is present in xs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenUp is built only to read its Namespace and its serializable schema;
            ' nothing else from it is kept.
            Dim ds As DsProGenUp = New DsProGenUp()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Allows any elements from the XSD namespace, zero to unbounded times, since
            ' Decimal.MaxValue is how XmlSchemaAny expresses unbounded, so an inline schema can
            ' precede the data. Lax means a validator checks those elements only if it knows their
            ' declarations.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Requires exactly one diffgram element, since MinOccurs is 1 and MaxOccurs stays at
            ' its default of 1; that element carries the rows together with their states and
            ' original values.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed attributes record the dataset namespace and this table's type name,
            ' so a consumer of the schema can map the element back to this table type.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LorvoVexUnitPricingTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' xs may already hold a schema for the same target namespace, for example when another
            ' table of the same dataset was described first. Each such schema is serialized and
            ' compared byte by byte with the dataset's own, and a match returns the type without
            ' adding a second copy.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, and every candidate is compared against
                    ' these same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so truncating it to zero length first
                        ' keeps bytes from an earlier, longer candidate from lingering.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length are skipped without reading any bytes. For
                        ' example, a 4,000-byte dataset schema is never compared byte by byte with
                        ' a 3,900-byte candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both ReadByte calls advance their streams together. The loop stops
                            ' at the first unequal pair or when s1 has been read through, and the
                            ' next test treats reaching the end of s1 as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on every exit, including the early Return inside the
                    ' loop, so both memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs held no schema for this namespace or no candidate matched, so the
            ' dataset schema is added for the type's references to resolve. With an empty set, the
            ' first call adds the schema; a later call with the same set finds that copy and
            ' leaves through the early Return.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_UnitPriceCheckDataTable
        Inherits TypedTableBase(Of sp_UnitPriceCheckRow)
        
        ''' <summary>
        ''' One field per column of a price-check result. Each field is Nothing until construction
        ''' or deserialization assigns it, and the properties below return it as is.
        ''' </summary>
        Private columnFund_Code As DataColumn
        
        Private columnFund_Name As DataColumn
        
        Private columnPrice_Value_Date As DataColumn
        
        Private columnLast_Price As DataColumn
        
        Private columnCurrent_Price As DataColumn
        
        Private columnPrice_Change As DataColumn
        
        Private _columnPrice_Change___ As DataColumn
        
        Private _columnMax_Price_Rise___ As DataColumn
        
        Private _columnMax_Price_Fall___ As DataColumn
        
        ''' <summary>
        ''' BeginInit defers constraint and expression checks until EndInit, so InitClass can add
        ''' columns and constraints in any order and they are validated together. The TableName set
        ''' here is the name under which the table is found in a DataSet's Tables collection and
        ''' written in XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_UnitPriceCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings, but no columns or rows, from an existing table, and InitClass is not
        ''' called here. CaseSensitive, Locale and Namespace are copied only where the source table
        ''' differs from its own DataSet, so settings it merely inherited are left to come from
        ''' whichever DataSet this table joins. The source table must belong to a DataSet; if
        ''' table.DataSet is Nothing, these comparisons throw NullReferenceException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, so en-US on the table against
            ' en-GB on its DataSet counts as an override and is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization path: the base constructor restores the table from info, then InitVars
        ''' is called. InitClass is not called, so columns are not added a second time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors hand out the stored column without any check, which lets code index a
        ''' row by column object rather than by name, as in row(table.Fund_CodeColumn).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fund_CodeColumn() As DataColumn
            Get
                Return Me.columnFund_Code
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Fund_NameColumn() As DataColumn
            Get
                Return Me.columnFund_Name
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Price_Value_DateColumn() As DataColumn
            Get
                Return Me.columnPrice_Value_Date
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Last_PriceColumn() As DataColumn
            Get
                Return Me.columnLast_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Current_PriceColumn() As DataColumn
            Get
                Return Me.columnCurrent_Price
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Price_ChangeColumn() As DataColumn
            Get
                Return Me.columnPrice_Change
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Price_Change___Column() As DataColumn
            Get
                Return Me._columnPrice_Change___
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Max_Price_Rise___Column() As DataColumn
            Get
                Return Me._columnMax_Price_Rise___
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _Max_Price_Fall___Column() As DataColumn
            Get
                Return Me._columnMax_Price_Fall___
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not yet been accepted.
        ''' Browsable(False) hides the property from designer property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share sp_UnitPriceCheckRowChangeEventHandler, so one handler method can
        ''' subscribe to any of them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowChanging As sp_UnitPriceCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowChanged As sp_UnitPriceCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowDeleting As sp_UnitPriceCheckRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_UnitPriceCheckRowDeleted As sp_UnitPriceCheckRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
