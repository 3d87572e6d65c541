Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAUPricingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAUPricingTrnRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn instance the table holds for that field
            ''' rather than a copy, so repeated calls give the same reference. Passing it to the
            ''' DataRow indexer, IsNull or SetNull avoids a lookup by column name and a misspelled
            ''' name string. The DebuggerNonUserCode attribute makes the debugger step over these
            ''' getters when Just My Code is on, so a break inside a getter needs that setting
            ''' turned off.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTPerfFeeCColumn() As Global.System.Data.DataColumn
                Get
                    ' The field is returned as it stands, with no lazy creation or check. Whatever
                    ' the table last assigned to columnGSTPerfFeeC is what callers get.
                    Return Me.columnGSTPerfFeeC
                End Get
            End Property
            
            ''' <summary>
            ''' GSTAUMCharges1Column and GSTAUMCharges2Column are separate numbered columns, each
            ''' paired with its own AUMCharges rate, Ovr and GSTFlag column further down. Code that
            ''' handles one of the pair usually has to handle the other too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAUMCharges1Column() As Global.System.Data.DataColumn
                Get
                    ' Because the getter hands back the stored reference, two calls compare equal
                    ' with Is. A ColumnChanged handler can therefore test e.Column Is
                    ' table.GSTAUMCharges1Column instead of comparing ColumnName strings.
                    Return Me.columnGSTAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' GSTAUMCharges2Column is the second of the numbered AUM GST pair. Nothing in these
            ''' accessors links the two columns, so a check written against the first accessor has
            ''' to be repeated here by hand.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTAUMCharges2Column() As Global.System.Data.DataColumn
                Get
                    ' If columnGSTAUMCharges2 has never been assigned, the getter returns Nothing.
                    ' Passing Nothing to the DataRow indexer throws ArgumentNullException instead
                    ' of reading a null field.
                    Return Me.columnGSTAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' The Tax accessors from here through TaxDefToday return distinct columns.
            ''' TaxIncTodayColumn and TaxDefTodayColumn each have a matching OvrTaxIncToday and
            ''' OvrTaxDefToday column below, so logic that reads one usually reads its Ovr partner
            ''' as well.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAllowExpColumn() As Global.System.Data.DataColumn
                Get
                    ' A null field read through this column comes back as DBNull.Value, not
                    ' Nothing. A numeric CType or Convert call on that value throws
                    ' InvalidCastException, so test row.IsNull(table.TaxAllowExpColumn) before
                    ' converting.
                    Return Me.columnTaxAllowExp
                End Get
            End Property
            
            ''' <summary>
            ''' TaxGrossIncomeChrgColumn belongs to this table instance only. DataTable.Copy and
            ''' Clone create new DataColumn objects, so using this reference on a row of such a copy
            ''' throws ArgumentException; use the copy's own accessor instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxGrossIncomeChrgColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row with this column object skips the name lookup that row("...")
                    ' performs on every call. That saving adds up in loops over many rows.
                    Return Me.columnTaxGrossIncomeChrg
                End Get
            End Property
            
            ''' <summary>
            ''' The accessor and field keep the spelling TaxAggregrateGrossInc. Any code that looks
            ''' the column up by name string has to use that same spelling, or DataTable.Columns
            ''' returns no match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAggregrateGrossIncColumn() As Global.System.Data.DataColumn
                Get
                    ' Use TaxAggregrateGrossIncColumn.ColumnName to build DataTable.Select or
                    ' DataView.RowFilter expressions. Those take name strings rather than column
                    ' objects, and reading the name from the object keeps the spelling exact.
                    Return Me.columnTaxAggregrateGrossInc
                End Get
            End Property
            
            ''' <summary>
            ''' TaxIncColumn is a different field from TaxIncTodayColumn below. Code comparing the
            ''' two has to read both from the same row, since neither accessor derives one from the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxIncColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned DataColumn is the table's own object, not a copy, so a caller
                    ' can change properties such as ColumnName or ReadOnly on it. Any such change
                    ' applies to every row and to every later lookup on this table.
                    Return Me.columnTaxInc
                End Get
            End Property
            
            ''' <summary>
            ''' row(table.TaxIncTodayColumn, DataRowVersion.Original) gives the value as it stood
            ''' before unaccepted edits. On a row in the Added state there is no original, and that
            ''' read throws VersionNotFoundException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxIncTodayColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning through row(table.TaxIncTodayColumn) = value raises the table's
                    ' ColumnChanging and ColumnChanged events with this column as e.Column. It
                    ' also moves an Unchanged row to the Modified state.
                    Return Me.columnTaxIncToday
                End Get
            End Property
            
            ''' <summary>
            ''' TaxDefTodayColumn sits beside TaxIncTodayColumn and shares the OvrTaxDefToday
            ''' suffix. The Inc and Def fields are separate, so a null in one says nothing about the
            ''' other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxDefTodayColumn() As Global.System.Data.DataColumn
                Get
                    ' A value assigned through this column is converted to the column's DataType.
                    ' If the conversion fails, the assignment throws ArgumentException, so callers
                    ' writing untyped values should be ready for that.
                    Return Me.columnTaxDefToday
                End Get
            End Property
            
            ''' <summary>
            ''' The three FX columns are independent fields. Reading one says nothing about whether
            ''' the others are set, so each needs its own null check on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXDivDebtorsColumn() As Global.System.Data.DataColumn
                Get
                    ' FXDivDebtorsColumn.Ordinal gives the column's position, which matches its
                    ' index in row.ItemArray. The ordinal shifts if columns ahead of it are
                    ' removed, while this reference stays valid.
                    Return Me.columnFXDivDebtors
                End Get
            End Property
            
            ''' <summary>
            ''' FXDebtorsColumn differs from FXDivDebtorsColumn above only by the Div part. A name
            ''' search on the shorter stem can match both, so compare full names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXDebtorsColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(table.FXDebtorsColumn) is the direct null test. Checking
                    ' row(column) Is Nothing does not catch a null field, because the indexer
                    ' returns DBNull.Value.
                    Return Me.columnFXDebtors
                End Get
            End Property
            
            ''' <summary>
            ''' Passing FXCreditorsColumn to row.SetColumnError attaches a message to this field
            ''' alone. row.HasErrors then reads True until ClearErrors is called on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXCreditorsColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter only returns the field, so calling it inside a loop costs nothing
                    ' extra and yields the same object each time.
                    Return Me.columnFXCreditors
                End Get
            End Property
            
            ''' <summary>
            ''' The Rate columns from here on and the Amt columns such as AuditorFeeAmt are separate
            ''' fields. A fee can have a rate column, an amount column or both, so code should read
            ''' the column that exists for that fee rather than assume a pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    ' To sort a DataView on this field, set DataView.Sort to
                    ' TaxRateColumn.ColumnName, optionally followed by " DESC". Sort takes a
                    ' string, not the column object.
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' MngFeeRateColumn shares its suffix with OvrMngFeeColumn and GSTFlagMngFeeColumn
            ''' further down. None of these accessors enforces that link, so keeping the three
            ''' consistent falls to the code that writes them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MngFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Convert.ToDecimal on DBNull.Value throws InvalidCastException. A null rate
                    ' therefore has to be tested with IsNull before any arithmetic that uses it.
                    Return Me.columnMngFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' TrusteeFeeRateColumn matches OvrTrusteeFeeColumn and GSTFlagTrusteeFeeColumn by
            ''' suffix, in addition to the MinTrusteeFeeAmtColumn tie noted further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Compute takes names inside its expression string. An aggregate
                    ' over this field is written as "Max(" & TrusteeFeeRateColumn.ColumnName & ")"
                    ' together with an optional filter string.
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' AuditorFeeAmtColumn is an amount column rather than a rate. It matches
            ''' OvrAuditorFeeColumn and GSTFlagAuditorFeeColumn by suffix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AuditorFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' Between BeginEdit and EndEdit, row(table.AuditorFeeAmtColumn,
                    ' DataRowVersion.Proposed) reads the value being edited before EndEdit commits
                    ' it.
                    Return Me.columnAuditorFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeRateColumn and CustodianFeeAmtColumn both exist, so one row can carry a
            ''' rate and an amount for this fee. Code has to choose which it reads and must not
            ''' treat either one as derived from the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' CustodianFeeAmtColumn follows the rate column for the same fee. The two share the
            ''' OvrCustodianFee and GSTFlagCustodianFee suffixes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CustodianFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCustodianFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' BrokerageFeeRateColumn lines up by suffix with OvrBrokerageFeeColumn and
            ''' GSTFlagBrokerageFeeColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerageFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    ' Assigning DBNull.Value through this column stores a null only when the
                    ' column's AllowDBNull is True. Otherwise NoNullAllowedException is thrown.
                    Return Me.columnBrokerageFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' OthCharges1Rate, OthCharges2Rate and OthCharges3Rate follow the same numbered
            ''' pattern as the matching Ovr and GSTFlag columns. Adding a fourth charge means adding
            ''' a column to each of those groups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges1RateColumn() As Global.System.Data.DataColumn
                Get
                    ' These three are separate properties. A loop from 1 to 3 has to map each
                    ' number to its accessor by hand, for example with a Select Case returning
                    ' OthCharges1RateColumn for 1.
                    Return Me.columnOthCharges1Rate
                End Get
            End Property
            
            ''' <summary>
            ''' OthCharges2RateColumn belongs with OvrOthCharges2Column and
            ''' GSTFlagOthCharges2Column. With names this similar, it is easy to pair the 2 rate
            ''' with the 1 or 3 flag by mistake.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges2RateColumn() As Global.System.Data.DataColumn
                Get
                    ' Two calls return the same object, so caching it in a local before a row loop
                    ' only improves readability and changes no behaviour.
                    Return Me.columnOthCharges2Rate
                End Get
            End Property
            
            ''' <summary>
            ''' OthCharges3RateColumn is the highest numbered charge here. Its partners are
            ''' OvrOthCharges3Column and GSTFlagOthCharges3Column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OthCharges3RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOthCharges3Rate
                End Get
            End Property
            
            ''' <summary>
            ''' LicenseFeeRateColumn matches OvrLicenseFeeColumn and GSTFlagLicenseFeeColumn by
            ''' suffix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LicenseFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    ' When columnLicenseFeeRate is unassigned, this getter returns Nothing, and
                    ' row.IsNull(Nothing) throws ArgumentNullException instead of reporting a null
                    ' field.
                    Return Me.columnLicenseFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' PerfFeeRateColumn shares its suffix with OvrPerfFeeColumn and GSTFlagPerfFeeColumn.
            ''' The C-suffixed performance fee columns are separate fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' HurdleRateColumn has no Ovr or GSTFlag partner among the accessors in this file, so
            ''' it falls outside the rate, Ovr and flag pattern the fee rates follow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property HurdleRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHurdleRate
                End Get
            End Property
            
            ''' <summary>
            ''' The 1 in AUMCharges1RateColumn must match the 1 in GSTAUMCharges1Column,
            ''' OvrAUMCharges1Column and GSTFlagAUMCharges1Column wherever code selects a charge by
            ''' number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges1RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges1Rate
                End Get
            End Property
            
            ''' <summary>
            ''' A Select Case that returns AUMCharges1RateColumn for charge 1 should return this
            ''' accessor for charge 2. A copied branch that keeps the 1 reads the wrong field
            ''' without any error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AUMCharges2RateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAUMCharges2Rate
                End Get
            End Property
            
            ''' <summary>
            ''' GSTFeeRateColumn is a single column, while the other GST-prefixed columns here each
            ''' name one charge. Code reading a per-charge GST column should not assume this rate
            ''' sits in the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFeeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFeeRate
                End Get
            End Property
            
            ''' <summary>
            ''' OtherFeeAmtColumn is a different field from the three OthCharges rate columns,
            ''' despite the similar names.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' MinTrusteeFeeAmtColumn sits apart from TrusteeFeeRateColumn. Code that works out the
            ''' trustee fee needs both columns from the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinTrusteeFeeAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter performs no check on the row's value, so testing whether the
                    ' minimum is null with row.IsNull falls to the caller.
                    Return Me.columnMinTrusteeFeeAmt
                End Get
            End Property
            
            ''' <summary>
            ''' The accessor returns an untyped DataColumn. Read BenchmarkIndexColumn.DataType
            ''' before writing code that assumes the field holds a number or a string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BenchmarkIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBenchmarkIndex
                End Get
            End Property
            
            ''' <summary>
            ''' row(table.BuySellDiffColumn) returns Object, so the value needs a conversion that
            ''' matches the column's DataType before use.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuySellDiffColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuySellDiff
                End Get
            End Property
            
            ''' <summary>
            ''' FeeCalcMethod, TaxCalcMethod, RebateMethod, UnitCreationMethod and PerfFeeCalcMethod
            ''' are each their own column. A row can carry a different value in each, so no method
            ''' column stands in for the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    ' Whether this field may be null depends on the column's AllowDBNull setting,
                    ' not on the accessor. Code that branches on the method value should handle
                    ' the null case.
                    Return Me.columnFeeCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' TaxCalcMethodColumn and TaxRateColumn are separate fields. A tax rule that depends
            ''' on both has to read each one from the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Besides RebateMethodColumn, the only other rebate-named accessor in this file is
            ''' OvrMngRebateColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRebateMethod
                End Get
            End Property
            
            ''' <summary>
            ''' UnitCreationMethodColumn and UnitCreationSettLagColumn share the UnitCreation
            ''' prefix, so a prefix search on names finds both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCreationMethod
                End Get
            End Property
            
            ''' <summary>
            ''' Changing DefaultValue on this shared DataColumn affects only rows created afterwards
            ''' with NewRow. Rows already in the table keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PerfFeeCalcMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPerfFeeCalcMethod
                End Get
            End Property
            
            ''' <summary>
            ''' The creation and cancellation settlement lags are kept in two columns, and one may
            ''' be set while the other is null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCreationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    ' A lag of zero and a null lag are different field states, and IsNull is what
                    ' tells them apart. Code should choose any fallback explicitly and not let a
                    ' null read as zero.
                    Return Me.columnUnitCreationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' CInt(DBNull.Value) throws InvalidCastException, so the cancellation lag needs its
            ''' own null check, separate from the creation lag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitCancellationSettLagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitCancellationSettLag
                End Get
            End Property
            
            ''' <summary>
            ''' In DataTable.Select filters on CloseFlagColumn.ColumnName, a string literal goes in
            ''' single quotes and a number goes bare. The literal has to match the column's
            ''' DataType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseFlag
                End Get
            End Property
            
            ''' <summary>
            ''' PubPriceRndingColumn and PublishPriceRoundOptionColumn further down are two
            ''' different columns. Code that handles price rounding should name the one it means.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PubPriceRndingColumn() As Global.System.Data.DataColumn
                Get
                    ' The abbreviated name is kept as is. A search for PublishPriceRound finds
                    ' only the other rounding column.
                    Return Me.columnPubPriceRnding
                End Get
            End Property
            
            ''' <summary>
            ''' The Ovr accessors from here through OvrAUMCharges2 each return a separate column.
            ''' Most share a suffix with a rate, amount or GSTFlag column in this table, so keep the
            ''' suffixes matched when adding or renaming one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' An Ovr column and its base column are written independently. Assigning
                    ' through one raises ColumnChanged for that column only, so a handler watching
                    ' the base column does not see the Ovr change.
                    Return Me.columnOvrMngFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrMngRebateColumn has no matching rate or GSTFlag accessor here. Its nearest name
            ''' relative is RebateMethodColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMngRebateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrMngRebate
                End Get
            End Property
            
            ''' <summary>
            ''' row.RejectChanges reverts this override together with every other field on the row,
            ''' because rejection works on the whole row, not on a single column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrTrusteeFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrCustodianFeeColumn is the one Ovr column that shares the CustodianFee suffix with
            ''' both a rate column and an amount column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrCustodianFee
                End Get
            End Property
            
            ''' <summary>
            ''' row.HasVersion(DataRowVersion.Original) tells whether an original value exists
            ''' before code reads this override with that version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTaxIncTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrTaxIncToday
                End Get
            End Property
            
            ''' <summary>
            ''' DataTable.GetChanges returns a new table with new column objects. This accessor on
            ''' the source table cannot index rows of that result; use the result's own accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrTaxDefTodayColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrTaxDefToday
                End Get
            End Property
            
            ''' <summary>
            ''' No Distribution rate or GSTFlag accessor exists in this file. DistriStatusColumn is
            ''' the only other name that refers to distribution.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrDistributionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrDistribution
                End Get
            End Property
            
            ''' <summary>
            ''' OvrAuditorFeeColumn matches AuditorFeeAmtColumn and GSTFlagAuditorFeeColumn by
            ''' suffix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAuditorFee
                End Get
            End Property
            
            ''' <summary>
            ''' The Ovr trio numbered 1 to 3 mirrors the OthCharges rate trio. Code that maps a
            ''' number to an accessor should use the same mapping in both groups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrOthCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrOthCharges3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrLicenseFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrLicenseFee
                End Get
            End Property
            
            ''' <summary>
            ''' No rate, amount or GSTFlag accessor in this file carries the GSTRevCharge suffix, so
            ''' this override has no partner column here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrGSTRevChargeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrGSTRevCharge
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrPerfFeeColumn and OvrPerfFeeCColumn differ by one trailing letter. A name lookup
            ''' that uses the wrong one quietly returns the other column instead of failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrPerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrPerfFee
                End Get
            End Property
            
            ''' <summary>
            ''' OvrPerfFeeColumn and OvrPerfFeeCColumn are distinct columns, as are GSTFlagPerfFee
            ''' and GSTFlagPerfFeeC and the GSTPerfFeeC column above. Code for the C variant has to
            ''' use the C accessors throughout.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrPerfFeeCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrPerfFeeC
                End Get
            End Property
            
            ''' <summary>
            ''' OvrBuyPriceColumn has no BuyPrice base column among these accessors, and
            ''' BuySellDiffColumn is a separate field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrBuyPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrBuyPrice
                End Get
            End Property
            
            ''' <summary>
            ''' No other accessor in this file carries the MCR suffix, so this override stands
            ''' alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrMCRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrMCR
                End Get
            End Property
            
            ''' <summary>
            ''' AcceptChanges makes the current override the original value. After that, a
            ''' DataRowVersion.Original read returns the accepted value, not the one from before the
            ''' edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAUMCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAUMCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrAUMCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' The GSTFlag accessors from here through GSTFlagAUMCharges2 each give one flag column
            ''' per fee. Reading one fee's flag says nothing about any other fee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagMngFeeColumn() As Global.System.Data.DataColumn
                Get
                    ' Check GSTFlagMngFeeColumn.DataType before assuming Boolean, because the
                    ' accessor itself is untyped and the DataType decides what a read returns.
                    Return Me.columnGSTFlagMngFee
                End Get
            End Property
            
            ''' <summary>
            ''' A DataView RowFilter that combines several flags joins them with AND. Take each name
            ''' from its accessor's ColumnName so that a renamed column does not break the filter
            ''' text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagTrusteeFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagTrusteeFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagCustodianFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagCustodianFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAuditorFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAuditorFee
                End Get
            End Property
            
            ''' <summary>
            ''' The 1 to 3 numbering of the OthCharges flag columns has to map the same way as the
            ''' rate and Ovr trios.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagOthCharges3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagOthCharges3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagLicenseFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagLicenseFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagBrokerageFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagBrokerageFee
                End Get
            End Property
            
            ''' <summary>
            ''' Caption defaults to ColumnName but can be set to other text. Display captions are
            ''' therefore no reliable way to tell GSTFlagPerfFeeColumn from GSTFlagPerfFeeCColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagPerfFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagPerfFee
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagPerfFeeCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagPerfFeeC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAUMCharges1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAUMCharges1
                End Get
            End Property
            
            ''' <summary>
            ''' Each AUM charge number has four columns: GST, rate, Ovr and GSTFlag. Numbers 1 and 2
            ''' both have the full set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GSTFlagAUMCharges2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGSTFlagAUMCharges2
                End Get
            End Property
            
            ''' <summary>
            ''' DistriStatus, ExtFlag and CalcFlag are each their own column. A row can hold any mix
            ''' of their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DistriStatusColumn() As Global.System.Data.DataColumn
                Get
                    ' DistriStatusColumn keeps its abbreviation. A search for Distribution finds
                    ' only OvrDistributionColumn.
                    Return Me.columnDistriStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExtFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExtFlag
                End Get
            End Property
            
            ''' <summary>
            ''' CalcFlagColumn and LastCalculationColumn are separate fields, and nothing in these
            ''' accessors keeps them in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CalcFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCalcFlag
                End Get
            End Property
            
            ''' <summary>
            ''' If this column holds strings, a DataTable.Select filter on
            ''' RefFundCodeColumn.ColumnName needs the value in single quotes, with any single quote
            ''' inside it doubled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RefFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRefFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' The accessor and field keep the lower-case q prefix. A lookup by name string has to
            ''' match it exactly, because a name differing only in case can hit another column when
            ''' the table has both.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' ExchgRateColumn further down is a separate field, so a row can hold a
                    ' currency code with a null rate.
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' UnitRatioColumn and ExchgRateColumn are separate columns, so a row can carry one
            ''' without the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitRatioColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitRatio
                End Get
            End Property
            
            ''' <summary>
            ''' Arithmetic on the Object read through this column fails at run time when it holds
            ''' DBNull.Value. Convert the value only after an IsNull test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExchgRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExchgRate
                End Get
            End Property
            
            ''' <summary>
            ''' UPMethodColumn is a method column separate from the five named in the summary
            ''' further up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUPMethod
                End Get
            End Property
            
            ''' <summary>
            ''' If the DataType is DateTime, an unset field reads as DBNull.Value, not
            ''' Date.MinValue. Comparing against Date.MinValue does not detect a missing value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastCalculationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastCalculation
                End Get
            End Property
            
            ''' <summary>
            ''' When the column's MaxLength is set, assigning a longer string through this column
            ''' throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PublishPriceRoundOptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPublishPriceRoundOption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' OvrHWMColumn and OvrHWMDateColumn go together. Code that sets one on a row should
            ''' decide what the other holds for that same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrHWMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrHWM
                End Get
            End Property
            
            ''' <summary>
            ''' OvrHWM and OvrHWMDate are the only Ovr pair in this file that share a stem.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OvrHWMDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOvrHWMDate
                End Get
            End Property
            
            ''' <summary>
            ''' CrCnFXGainInClassColumn is separate from the three FX columns higher up, despite
            ''' sharing FX in its name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CrCnFXGainInClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCrCnFXGainInClass
                End Get
            End Property
            
            ''' <summary>
            ''' The credit and redeem figures come in Amt and Unit pairs in separate columns.
            ''' Setting one column of a pair leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' The Amt and Unit names differ only in their endings. Choose the accessor
                    ' directly rather than building the name string, where a wrong ending finds
                    ' the other column.
                    Return Me.columnEqualCreditAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqualCreditUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEqualCreditUnit
                End Get
            End Property
            
            ''' <summary>
            ''' The ContRedeem pair is independent of the EqualCredit pair, so a row can hold redeem
            ''' figures while its credit figures are null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContRedeemAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContRedeemUnitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContRedeemUnit
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy are the audit fields on the row. Code that writes a row should
            ''' set both so they describe the same entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' The accessor only exposes the column and does not fill it. Code that adds or
                    ' edits rows has to assign the entry date itself.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Set KeyInBy in the same BeginEdit and EndEdit block as KeyInDate, so that RowChanged
            ''' fires once at EndEdit with both values already set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides Count from the designer property grid so it is not offered as
            ''' a bindable column. The value is the same as Rows.Count.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count includes rows in the Deleted state until AcceptChanges removes
                    ' them from the collection. For example, with three rows and one of them
                    ' deleted, Count stays 3 until AcceptChanges, then becomes 2. An empty table
                    ' gives 0.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default makes table(i) shorthand for table.Item(i) in Visual Basic. The index is
            ''' zero-based and must be at least 0 and less than Count, otherwise the
            ''' DataRowCollection indexer throws IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAUPricingTrnRow
                Get
                    ' The CType cast relies on every row in this table being a
                    ' BoAAAUPricingTrnRow. A row of any other type would make it throw
                    ' InvalidCastException. A row in the Deleted state is still returned here, and
                    ' reading its current field values throws DeletedRowInaccessibleException, so
                    ' check RowState first when deletions may be pending.
                    Return CType(Me.Rows(index),BoAAAUPricingTrnRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
