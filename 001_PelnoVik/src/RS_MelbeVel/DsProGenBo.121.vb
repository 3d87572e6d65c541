' Gives typed read and write access to the cells of one row of the SELDALIX_GenerateEODTransaction
' table, with each column exposed as a property of its .NET type. SellYTM, AmortYTM and
' UPFrCharRate are Double; the amounts are Decimal; codes and identifiers are String; several flag
' and status columns are Short or Integer; and five columns are Date. Every getter takes the cell
' through the DataColumn object held by the table reference tableSELDALIX_GenerateEODTransaction
' and converts it with CType, and every setter writes back through the same DataRow indexer. No
' accessor checks for DBNull. Writes go through the ordinary DataRow machinery, so column-change
' events, row state and edit buffering all apply.
Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODTransactionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' SellYTM is one of three Double columns; the other numeric amounts are Decimal.
            ''' Double arithmetic is binary, so 0.1 + 0.2 gives 0.30000000000000004 rather than 0.3,
            ''' and comparisons of these values need a tolerance rather than exact equality.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellYTM() As Double
                Get
                    ' Indexing with the DataColumn object rather than a column name avoids a name
                    ' lookup on every read. There is no DBNull test here, so a null cell cannot be
                    ' converted to Double and the read throws instead of returning zero.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn),Double)
                End Get
                Set
                    ' value is the implicit parameter of a VB Set block that names none. The
                    ' DataRow indexer raises the table's ColumnChanging event before the cell
                    ' changes and ColumnChanged after.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double division by zero does not throw: AmortYTM / 0 yields Infinity and 0.0 / 0
            ''' yields NaN. Both can be stored and read back, so code using this value must test
            ''' Double.IsNaN or Double.IsInfinity itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortYTM() As Double
                Get
                    ' Reads the row's default version: while BeginEdit is open that is the
                    ' proposed value, otherwise the current one.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn),Double)
                End Get
                Set
                    ' On a row attached to a table in the Unchanged state, this write moves
                    ' RowState to Modified; a row still in the Added state stays Added.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.AmortYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' First of the Decimal amount columns. Decimal keeps base-ten digits exactly, so 0.1D
            ''' + 0.2D is exactly 0.3D. It also keeps scale: storing 1.50D reads back as 1.50D and
            ''' prints with both decimals.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    ' On a row that has been deleted but not yet accepted, reading the current
                    ' version raises DeletedRowInaccessibleException. The earlier value is then
                    ' reachable only through the indexer with DataRowVersion.Original.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    ' Assigning Nothing to this Decimal property stores 0D, not DBNull, because VB
                    ' turns Nothing into the value type's default before the setter runs. Clearing
                    ' the cell needs the indexer with DBNull.Value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mixing this Decimal with a Double property widens the Decimal: CummFV * SellYTM is a
            ''' Double. Under Option Strict On, the result must pass through CDec before it can be
            ''' written to a Decimal property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn),Decimal)
                End Get
                Set
                    ' A value set inside BeginEdit stays the proposed version until EndEdit.
                    ' CancelEdit discards it, and the cell keeps its earlier value.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal holds about 28 to 29 significant digits, so products of large unit counts
            ''' and large amounts can exceed it. The multiplication then throws OverflowException
            ''' rather than wrapping.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseMasterUnits() As Decimal
                Get
                    ' A ColumnChanging handler on the table may replace the proposed value, so
                    ' what this getter returns need not equal the last value passed to the setter.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn),Decimal)
                End Get
                Set
                    ' Rounding before storing matters for later sums. Math.Round on a Decimal
                    ' defaults to banker's rounding, so Math.Round(2.345D, 2) gives 2.34 and
                    ' Math.Round(2.355D, 2) gives 2.36.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BaseMasterUnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate Decimal cells. Nothing in these accessors ties one to
            ''' the other, so any relation between them is kept only by the code that assigns them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn),Decimal)
                End Get
                Set
                    ' After AcceptChanges, the value written here becomes the original version.
                    ' Before that, RejectChanges restores the value that was current when the row
                    ' was last accepted.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over this accessor under Just
            ''' My Code. An exception from the CType conversion therefore shows up at the caller's
            ''' line rather than inside the getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    ' The getter does no currency or unit conversion; it returns the Decimal held
                    ' in the cell as it is.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor does no accumulation of its own. The cell holds only what was loaded or
            ''' last assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn),Decimal)
                End Get
                Set
                    ' If the column is marked ReadOnly, assigning through this setter on a row
                    ' that belongs to a table throws ReadOnlyException.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding Decimal cells is exact: 0.25D added to 1000.10D gives exactly 1000.35D, with
            ''' no drift over many additions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    ' If the table's DataSet enforces constraints and this column is part of a
                    ' unique or foreign-key constraint, the write is checked when it is made, and
                    ' a violation throws.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter applies no sign or range check, so a negative amount such as -500.00D is
            ''' stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCTranNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCTranNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing Decimal values with = ignores scale, so 5.0D = 5.00D is True even though
            ''' the two print differently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetInvAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetInvAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The DataRow indexer takes Object, so each write boxes the Decimal, and each read
            ''' converts it back with CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranSCControl() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranSCControlColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DataView sorted on this column orders the Decimal values numerically, so 9.5 sorts
            ''' before 10.25, unlike a string column holding the same text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Setting the cell twice keeps only the last value as current. The original version is
            ''' still the one from the last AcceptChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal.Round or Decimal.Truncate applied to the value read here return new values.
            ''' A rounded figure stays in the row only once it is assigned back through this setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranBuyCapital() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranBuyCapitalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal division by zero throws DivideByZeroException, unlike the Double columns, so
            ''' a ratio built with this value as divisor needs a zero check first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranIncome() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Totals across rows come from the table, not from this row. DataTable.Compute with
            ''' SUM over zero matching rows returns DBNull, which CType to Decimal would reject.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranGains() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A write here is seen at once by DataView filters and sorts on the table, so the row
            ''' can move within a view, or drop out of it, after the assignment.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranAmortAccre() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The value read back has the scale it was stored with: a cell loaded as 10.000D reads
            ''' as 10.000D, and ToString shows all three decimals unless a format string is given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' After a write to an Unchanged row, GetChanges on the table or DataSet includes this
            ''' row, because the write changes its state to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranExpenses() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranExpensesColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Sums of this column over many rows stay exact in Decimal. The same sum in Double
            ''' could differ in its last digits depending on the order of addition.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranFXGnL() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TranFXGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' First String column. The text is returned as stored, with no trimming, so a value
            ''' padded with trailing spaces does not equal the unpadded text under VB's = operator.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarriedDeal() As String
                Get
                    ' A DBNull cell makes CType to String throw InvalidCastException; VB does not
                    ' turn DBNull into a string.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn),String)
                End Get
                Set
                    ' If the column has a MaxLength set, a longer string is rejected with an
                    ' ArgumentException rather than being cut down.
                    Me(Me.tableSELDALIX_GenerateEODTransaction.MarriedDealColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The columns from BrokerageFee through CustodianFeeFC are all Decimal and independent
            ''' of each other. Nothing in the row totals them, so a caller needing a combined figure
            ''' adds them itself; for example, 12.50D + 1.25D + 0.40D gives 14.15D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.BrokerageFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Multiplying by a Decimal rate keeps exact digits: 0.05D * 1234.56D is 61.7280D,
            ''' which Math.Round with two places brings to 61.73.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClearingFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ClearingFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An equality test against zero is exact for Decimal, so StampDuty = 0D is reliable in
            ''' a way that the same test on the Double columns is not.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StampDuty() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.StampDutyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal.MaxValue is about 7.9 × 10^28. A Double larger than that makes CDec throw
            ''' OverflowException before the setter is reached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OtherFee() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.OtherFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRowExtensions.Field(Of Decimal?) on the same column gives a nullable read that
            ''' returns Nothing for DBNull; this property gives no such option.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VAT() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each setter writes only its own column, so updating VAT leaves VATF untouched;
            ''' keeping the two consistent is up to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property VATF() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.VATFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Loading with DataTable.Load or a data adapter's Fill fills the cells without calling
            ''' this property, so checks a caller wraps around the setter do not run for loaded
            ''' data.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesTax() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SalesTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A row made by NewRow and not yet added to the table is Detached and still accepts
            ''' writes here. The value is kept when the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TransactionLevy() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TransactionLevyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter returns a Decimal value, not a link to the cell. After x = GSTRevCharge
            ''' and x += 1D, the cell is unchanged until x is assigned back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GSTRevCharge() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.GSTRevChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CustodianFeeCC and CustodianFeeFC are separate cells with no conversion between them
            ''' here. Neither accessor reads CustCurrency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeCC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeCCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' An Integer or Long widens to Decimal implicitly, so assigning 3 stores 3D. A Single
            ''' or Double needs CDec under Option Strict On.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianFeeFC() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianFeeFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VB's = on this text follows Option Compare, which is Binary by default, so codes
            ''' that differ only in letter case are unequal. DataTable.Select filters instead follow
            ''' the table's CaseSensitive setting, which defaults to False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustodianCode() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustodianCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String is immutable, so nothing a caller does to the returned text changes the cell;
            ''' only an assignment through the setter does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CustCurrency() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CustCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettFlag is a Short. An Integer expression needs CShort under Option Strict On, and
            ''' CShort(40000) throws OverflowException because Short holds only -32768 to 32767.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettFlag() As Short
                Get
                    ' CBool on the value read here treats every nonzero Short as True, so 1 and 2
                    ' both become True. Tests for a specific flag value should compare with =.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SettFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' In a read such as ReversalFlag = 1, the Short widens to Integer, so no cast is
            ''' needed. Only writes of Integer values need CShort.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ReversalFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores the text unchanged and applies no length, format or uniqueness
            ''' rule itself. Any such rule rests on the column settings and constraints of the
            ''' table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrialBalanceRef() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.TrialBalanceRefColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When this value is placed inside a DataTable.Select filter string, any single quote
            ''' in it must be doubled, since the filter syntax encloses strings in single quotes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Building text such as "ID " &amp; qEvtDeclareID fails on a DBNull cell before the
            ''' &amp; operator runs, because the exception comes from the read itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtDeclareID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qEvtDeclareIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date values carry a time of day. PurchaseDate = someDay is False when either side
            ''' has a nonzero time, so comparing days should use the .Date part of each.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Assigning Nothing stores Date.MinValue rather than DBNull, because Date is a
                    ' value type.
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Subtracting two Date properties yields a TimeSpan, so (ProcessDate -
            ''' CapProcDate).Days gives the whole days between them; two values 36 hours apart give
            ''' 1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CapProcDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AddDays returns a new Date. The cell changes only when the result is assigned back,
            ''' as in ProcessDate = ProcessDate.AddDays(1).
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ProcessDate() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ProcessDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CrossTrade and ContraTrade are Short cells with no range check in the accessors, so
            ''' any Short, including negatives such as -1, is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CrossTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CrossTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Booleans convert under VB rules: CShort(True) is -1, not 1, so a test for
            ''' ContraTrade = 1 misses a value that was written from True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContraTrade() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ContraTradeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are plain Date cells. Neither accessor checks that one falls before the
            ''' other, so any ordering rule between them is the caller's to keep.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Dates compare by ticks, so NCD &gt; LCD is True even when the two differ by a single
            ''' second.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text is stored as given, including leading zeros, so "007" and "7" stay different
            ''' values here, unlike in a numeric column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The table's row and column events fire on this write, so handlers attached there can
            ''' react. With no handler attached, the write only changes the cell and the row state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SellParcelID() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.SellParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the Short flags above, this flag is an Integer, so an Integer expression
            ''' needs no cast, and values above 32767 fit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshRollOverFlag() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshRollOverFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor imposes no set of allowed values, so any Int32 from -2147483648 to
            ''' 2147483647 can be stored and read back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortSellStatus() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ShortSellStatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Before reading, IsNull on the row with the table's qInvTypeColumn tells whether the
            ''' read would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CInt on a Double rounds halves to the nearest even integer, so a computed 2.5 is
            ''' stored as 2 and 3.5 as 4 when converted with CInt before the write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshTrnAccruedValuation() As Integer
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn),Integer)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CshTrnAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Although named like a flag, this is a String cell, so tests compare text. Under
            ''' Option Strict On, comparing it with a number does not compile.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelAveFlag() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ParcelAveFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Turning this text into a Boolean needs an explicit rule. CBool accepts only text
            ''' such as "True", "False" or a number, and throws InvalidCastException on any other
            ''' string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ZeroRatePriceOK() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ZeroRatePriceOKColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The accessor does not check the text against any list of allowed values, so an
            ''' unknown value passes through the setter unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValMethod() As String
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn),String)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.ValMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short arithmetic stays Short in VB: RecalcTran + 1S is a Short, and with integer
            ''' overflow checks on, 32767S + 1S throws OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RecalcTran() As Short
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn),Short)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.RecalcTranColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CDec of a Double keeps at most 15 significant digits, so CDec(0.1 + 0.2) gives 0.3D
            ''' even though the Double sum is not exactly 0.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharRate() As Double
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn),Double)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ToString on the value read here uses the current culture's decimal separator, so
            ''' 15.5D prints as 15,5 under cultures that use a comma. Formatting with
            ''' CultureInfo.InvariantCulture gives stable text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UPFrCharAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.UPFrCharAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this one touches only its own cell. The order in which
            ''' callers set these properties matters only if a ColumnChanging or ColumnChanged
            ''' handler reads other cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CpgUpFrAmt() As Decimal
                Get
                    Return CType(Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tableSELDALIX_GenerateEODTransaction.CpgUpFrAmtColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
