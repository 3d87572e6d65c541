Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class sp_GenerateCreditNoteRow
            Inherits DataRow
            
            ''' <summary>
            ''' Returns True only when the cell holds DBNull. Test it before casting the value,
            ''' because DBNull cannot be cast to a String, Decimal or DateTime.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFrequencyOfBillingNull() As Boolean
                ' IsNull reads the row's default version. Between BeginEdit and EndEdit that is
                ' the proposed value, so a field cleared inside an uncommitted edit already
                ' reports True. On a deleted row this throws DeletedRowInaccessibleException
                ' instead of returning.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.FrequencyOfBillingColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull.Value through the row indexer, so ColumnChanging and ColumnChanged
            ''' fire exactly as for an ordinary assignment. A read-only column raises
            ''' ReadOnlyException. A column that disallows DBNull raises NoNullAllowedException. A
            ''' deleted row rejects the write.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFrequencyOfBillingNull()
                ' Worked example: on an Unchanged row holding FrequencyOfBilling "M", this call
                ' moves RowState to Modified. The original version still holds "M", so
                ' RejectChanges restores it, and GetChanges includes the row until AcceptChanges
                ' runs.
                Me(Me.tablesp_GenerateCreditNote.FrequencyOfBillingColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests BillingPeriod alone. FrequencyOfBilling, BillingStart and BillingEnd keep
            ''' their own null state, so any one of them can be DBNull while the others hold values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBillingPeriodNull() As Boolean
                ' Suppose SetBillingPeriodNull runs on a Modified row. This then returns True, yet
                ' IsNull(BillingPeriodColumn, DataRowVersion.Original) can still return False,
                ' because the original version keeps the value that was loaded before the edit.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BillingPeriodColumn)
            End Function
            
            ''' <summary>
            ''' Clears BillingPeriod by storing DBNull in the current version. The column passed to
            ''' the indexer must belong to this row's table, or the write raises ArgumentException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBillingPeriodNull()
                ' A ColumnChanging handler may replace e.ProposedValue. If one does, a following
                ' IsBillingPeriodNull can return False, because the handler's value is stored
                ' instead of the DBNull written here.
                Me(Me.tablesp_GenerateCreditNote.BillingPeriodColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IRBMNo is tested on its own. A null here has no effect on, and gives no information
            ''' about, any other column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsIRBMNoNull() As Boolean
                ' Passing the DataColumn object rather than its name skips a lookup by name on
                ' each call. The column must belong to this row's table, or IsNull throws
                ' ArgumentException.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.IRBMNoColumn)
            End Function
            
            ''' <summary>
            ''' Clears IRBMNo in the current version only. On a Detached row the write succeeds and
            ''' RowState stays Detached until the row is added to a table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetIRBMNoNull()
                ' On an Added row RowState stays Added after this write. RejectChanges on that row
                ' then removes the whole row instead of restoring IRBMNo.
                Me(Me.tablesp_GenerateCreditNote.IRBMNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A blank text value is not DBNull, so a Classification of zero length reports False
            ''' here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClassificationNull() As Boolean
                ' DataTable.Select with the filter "Classification IS NULL" matches the same rows
                ' for which this returns True. A filter comparing Classification with an empty
                ' string matches only stored blanks.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.ClassificationColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull differs from storing an empty string. The empty string is a present
            ''' value, as IsClassificationNull shows, while DBNull is the only state that test
            ''' reports as missing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClassificationNull()
                ' When the DataSet is saved with WriteXml, a column holding DBNull is left out of
                ' the row's element, whereas an empty string is written as an empty element.
                Me(Me.tablesp_GenerateCreditNote.ClassificationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DescriptionOfProduct follows the same rule: only DBNull counts as missing, and
            ''' whitespace counts as present.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDescriptionOfProductNull() As Boolean
                ' In a DataView sorted ascending on DescriptionOfProduct, rows for which this
                ' returns True come before every non-null text, empty strings included.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DescriptionOfProductColumn)
            End Function
            
            ''' <summary>
            ''' Clears only DescriptionOfProduct. Classification and Measurement on the same row
            ''' keep whatever they held.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDescriptionOfProductNull()
                ' On an Unchanged row this moves RowState to Modified. A later DataAdapter update
                ' would then send DescriptionOfProduct as a null parameter for this row.
                Me(Me.tablesp_GenerateCreditNote.DescriptionOfProductColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A stored UnitPrice of 0 counts as present. Only DBNull returns True, so a free item
            ''' and a missing price stay distinct.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitPriceNull() As Boolean
                ' DataTable.Compute with "Sum(UnitPrice)" skips DBNull cells, so a row for which
                ' this returns True adds nothing. For example, rows holding 10, DBNull and 5 sum
                ' to 15.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.UnitPriceColumn)
            End Function
            
            ''' <summary>
            ''' Aggregates treat a cleared price differently from a zero price. With
            ''' "Avg(UnitPrice)" over 10, DBNull and 5 the DBNull row is left out, giving 7.5.
            ''' Writing 0 instead of DBNull would give 5.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitPriceNull()
                ' Writes DBNull to UnitPrice only. Quantity, DiscountAmount and the row's totals
                ' are not recomputed, so they can keep values derived from the old price.
                Me(Me.tablesp_GenerateCreditNote.UnitPriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads only TaxType. TaxRate, TaxAmount and TotalTaxAmtPerTaxType each keep their own
            ''' null state, so a null TaxType says nothing about them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxTypeNull() As Boolean
                ' The test uses the Default row version. Inside BeginEdit that is the proposed
                ' value, so a TaxType cleared but not yet committed already reports True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TaxTypeColumn)
            End Function
            
            ''' <summary>
            ''' Clears TaxType without touching TaxRate or TaxAmount. Code that picks a rate from
            ''' the type must check both, because a rate can remain beside a null type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxTypeNull()
                ' If the TaxType column sets AllowDBNull to False, this assignment raises
                ' NoNullAllowedException and the row keeps its previous TaxType.
                Me(Me.tablesp_GenerateCreditNote.TaxTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TaxRate of 0 is a value, not a missing rate. Callers that treat zero-rated lines
            ''' differently must compare the value, not rely on this test.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxRateNull() As Boolean
                ' A filter such as "TaxRate = 0" never matches a row for which this returns True,
                ' because a comparison with DBNull in a DataColumn expression does not evaluate to
                ' True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TaxRateColumn)
            End Function
            
            ''' <summary>
            ''' Called inside BeginEdit, this writes DBNull to the proposed version. CancelEdit then
            ''' discards it, and TaxRate reads its earlier value again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxRateNull()
                ' The assignment goes through the indexer, so column constraints and the
                ' ColumnChanging and ColumnChanged events apply as for any other value.
                Me(Me.tablesp_GenerateCreditNote.TaxRateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TaxAmount follows the same zero-versus-DBNull distinction as TaxRate. Clearing one
            ''' never clears the other.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxAmountNull() As Boolean
                ' Trace: a row holds TaxRate 6 and TaxAmount 0. IsTaxAmountNull returns False,
                ' because 0 is a stored value. Only after SetTaxAmountNull does it return True,
                ' and TaxRate still reads 6.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TaxAmountColumn)
            End Function
            
            ''' <summary>
            ''' Clears TaxAmount alone. TotalTaxAmtPerTaxType and TotalIncludeTax keep their values,
            ''' so sums built from TaxAmount can disagree with them afterwards.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxAmountNull()
                ' On a deleted row the indexer rejects the write with
                ' DeletedRowInaccessibleException, so check RowState before clearing values on
                ' rows that may have been deleted.
                Me(Me.tablesp_GenerateCreditNote.TaxAmountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The column name TaxCurrenyCode is spelt as the table defines it. Renaming this
            ''' method alone would not match the column property it reads.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTaxCurrenyCodeNull() As Boolean
                ' Tests only the currency code. MYRAmount, PaymentAmount and the totals have their
                ' own null tests and stay as they are when this column is null.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TaxCurrenyCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears TaxCurrenyCode through the typed column property of the same spelling. Both
            ''' names must change together if the table's column is renamed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTaxCurrenyCodeNull()
                ' The write fires ColumnChanged for TaxCurrenyCode, so any handler that reacts to
                ' currency changes also runs when the code is cleared.
                Me(Me.tablesp_GenerateCreditNote.TaxCurrenyCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DetailsOfTaxExemption and AmountExemptedFromTax are separate cells. A row can hold
            ''' exemption details with a null amount, and nothing here links the two.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDetailsOfTaxExemptionNull() As Boolean
                ' A blank or whitespace text counts as present and reports False. Only DBNull
                ' reports True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DetailsOfTaxExemptionColumn)
            End Function
            
            ''' <summary>
            ''' Clears the exemption text while leaving AmountExemptedFromTax in place. A caller
            ''' removing an exemption completely must clear both.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDetailsOfTaxExemptionNull()
                ' Writes DBNull to the current version. The original version is kept, so
                ' GetChanges and RejectChanges still see the value that was loaded.
                Me(Me.tablesp_GenerateCreditNote.DetailsOfTaxExemptionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An exempt amount of 0 reports False. Only an absent value reports True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmountExemptedFromTaxNull() As Boolean
                ' In a filter, "AmountExemptedFromTax > 0" excludes rows for which this returns
                ' True, as well as rows holding 0.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.AmountExemptedFromTaxColumn)
            End Function
            
            ''' <summary>
            ''' Clears only the exempt amount. TaxAmount and TotalExcludeTax are not recalculated
            ''' from the cleared cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmountExemptedFromTaxNull()
                ' If a ColumnChanging handler throws, the assignment does not complete and the
                ' exempt amount keeps its previous value.
                Me(Me.tablesp_GenerateCreditNote.AmountExemptedFromTaxColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Clearing SubTotal leaves TotalExcludeTax, TotalIncludeTax, TotalNetAmt and
            ''' TotalPayableAmt untouched. Nothing in this row recomputes one total from another.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSubTotalNull() As Boolean
                ' With SubTotal 100 and TotalIncludeTax 106 stored, this returns False. After
                ' SetSubTotalNull it returns True, while IsTotalIncludeTaxNull stays False and 106
                ' remains.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.SubTotalColumn)
            End Function
            
            ''' <summary>
            ''' After this call the totals can disagree with each other. Any code that checks that
            ''' they add up must handle a null SubTotal beside non-null totals.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSubTotalNull()
                ' The written DBNull is held in the current version until AcceptChanges. Until
                ' then the original version still carries the loaded SubTotal for comparison.
                Me(Me.tablesp_GenerateCreditNote.SubTotalColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests TotalExcludeTax alone. A stored 0 reports False, so a zero-value note and an
            ''' unfilled total stay distinct.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalExcludeTaxNull() As Boolean
                ' Example: TotalExcludeTax 100 and TotalIncludeTax 106. SetTotalExcludeTaxNull
                ' makes this return True, and TotalIncludeTax still holds 106 with nothing
                ' adjusting it.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TotalExcludeTaxColumn)
            End Function
            
            ''' <summary>
            ''' Clears TotalExcludeTax only. TotalIncludeTax, TotalNetAmt and TotalPayableAmt are
            ''' separate columns and are left as they were.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalExcludeTaxNull()
                ' Because the write goes through the indexer, a column that is read-only or
                ' computed by an expression rejects it rather than storing DBNull.
                Me(Me.tablesp_GenerateCreditNote.TotalExcludeTaxColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalIncludeTaxNull() As Boolean
                ' Uses the Default version. After BeginEdit it sees the proposed TotalIncludeTax,
                ' and after CancelEdit it sees the earlier value again.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TotalIncludeTaxColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalIncludeTaxNull()
                ' Clears TotalIncludeTax without touching TaxAmount, so subtracting one from the
                ' other is no longer possible for this row.
                Me(Me.tablesp_GenerateCreditNote.TotalIncludeTaxColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalNetAmtNull() As Boolean
                ' TotalNetAmt is tested alone. Rows with a null net amount are skipped by
                ' aggregates such as Sum in DataTable.Compute, while rows holding 0 are counted as
                ' 0.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TotalNetAmtColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalNetAmtNull()
                ' Writes DBNull to TotalNetAmt only. TotalPayableAmt is not recomputed, so both
                ' must be cleared if both are to read as missing.
                Me(Me.tablesp_GenerateCreditNote.TotalNetAmtColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalPayableAmtNull() As Boolean
                ' A stored 0 payable amount reports False. A filter such as "TotalPayableAmt IS
                ' NULL" matches exactly the rows for which this returns True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TotalPayableAmtColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalPayableAmtNull()
                ' Clears TotalPayableAmt and marks an Unchanged row Modified. A DataAdapter update
                ' then sends a null for this column.
                Me(Me.tablesp_GenerateCreditNote.TotalPayableAmtColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A RoundingAmt of 0 is present, not missing. Negative values are stored as given,
            ''' because nothing here checks the sign.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRoundingAmtNull() As Boolean
                ' Tests the current RoundingAmt only. A negative or zero adjustment is a stored
                ' value and reports False.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.RoundingAmtColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRoundingAmtNull()
                ' Clears RoundingAmt without changing TotalPayableAmt, so a payable total that
                ' already includes rounding keeps that rounding.
                Me(Me.tablesp_GenerateCreditNote.RoundingAmtColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TotalTaxAmtPerTaxType is tested independently of TaxType. A row can carry a total
            ''' while its TaxType is null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalTaxAmtPerTaxTypeNull() As Boolean
                ' A filter combining "TaxType IS NULL" and "TotalTaxAmtPerTaxType IS NOT NULL" can
                ' match rows, since the two cells are stored apart.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TotalTaxAmtPerTaxTypeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalTaxAmtPerTaxTypeNull()
                ' Clears the per-type tax total alone. TaxType, TaxAmount and TotalIncludeTax are
                ' unchanged.
                Me(Me.tablesp_GenerateCreditNote.TotalTaxAmtPerTaxTypeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A Quantity of 0 reports False. Only DBNull marks the quantity as missing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsQuantityNull() As Boolean
                ' Trace: Quantity 0 and UnitPrice 10 on one row. This returns False and
                ' IsUnitPriceNull returns False, so a line with nothing delivered still counts as
                ' complete in both tests.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.QuantityColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetQuantityNull()
                ' Clears Quantity without touching UnitPrice or the totals. Any amount derived
                ' from quantity times price can no longer be checked for this row.
                Me(Me.tablesp_GenerateCreditNote.QuantityColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMeasurementNull() As Boolean
                ' Tests Measurement alone. A null unit of measure beside a non-null Quantity is
                ' allowed by this class.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.MeasurementColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMeasurementNull()
                ' Writes DBNull to Measurement only. On an Added row RowState stays Added.
                Me(Me.tablesp_GenerateCreditNote.MeasurementColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DiscountRate and DiscountAmount are separate columns. Clearing the rate leaves any
            ''' stored discount amount in place.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDiscountRateNull() As Boolean
                ' A rate of 0 reports False. Rows with no discount and rows whose rate was never
                ' filled can therefore be told apart.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DiscountRateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDiscountRateNull()
                ' Clears DiscountRate and leaves DiscountAmount unchanged, so the row can then
                ' carry an amount with no rate.
                Me(Me.tablesp_GenerateCreditNote.DiscountRateColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDiscountAmountNull() As Boolean
                ' DiscountAmount is read from the Default version. Within an open edit it reflects
                ' the proposed value, not the committed one.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.DiscountAmountColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDiscountAmountNull()
                ' Clears DiscountAmount alone. SubTotal and the totals are not recalculated from
                ' the removed discount.
                Me(Me.tablesp_GenerateCreditNote.DiscountAmountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' FeeChargeRate and FeeChargeAmt are cleared and tested separately, with no link kept
            ''' between them here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFeeChargeRateNull() As Boolean
                ' Tests FeeChargeRate alone. A rate of 0 is present and reports False.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.FeeChargeRateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFeeChargeRateNull()
                ' Clears only the fee rate. FeeChargeAmt keeps its stored value.
                Me(Me.tablesp_GenerateCreditNote.FeeChargeRateColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFeeChargeAmtNull() As Boolean
                ' A fee amount of 0 reports False. Only DBNull in FeeChargeAmt makes this True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.FeeChargeAmtColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFeeChargeAmtNull()
                ' Clears FeeChargeAmt without changing TotalPayableAmt, so a payable total that
                ' already includes the fee keeps it.
                Me(Me.tablesp_GenerateCreditNote.FeeChargeAmtColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentModeNull() As Boolean
                ' Tests PaymentMode alone. PaymentTerms, PaymentAmount and PaymentDate keep their
                ' own null state.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.PaymentModeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentModeNull()
                ' Clears PaymentMode in the current version. RejectChanges restores the loaded
                ' mode until AcceptChanges runs.
                Me(Me.tablesp_GenerateCreditNote.PaymentModeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Account numbers held as text follow the blank-is-present rule. Only DBNull reports
            ''' True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSupplierBankAccountNoNull() As Boolean
                ' Reports only on the supplier's account number. A null here does not imply a null
                ' BuyerBankAccountNo.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.SupplierBankAccountNoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSupplierBankAccountNoNull()
                ' Writes DBNull to SupplierBankAccountNo. WriteXml then leaves this column out of
                ' the row's element.
                Me(Me.tablesp_GenerateCreditNote.SupplierBankAccountNoColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBuyerBankAccountNoNull() As Boolean
                ' A buyer account number stored as blank text reports False. Only DBNull reports
                ' True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BuyerBankAccountNoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBuyerBankAccountNoNull()
                ' Clears BuyerBankAccountNo alone. The supplier account on the same row is not
                ' changed.
                Me(Me.tablesp_GenerateCreditNote.BuyerBankAccountNoColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentTermsNull() As Boolean
                ' Tests PaymentTerms alone. A row can hold terms with a null PaymentMode or
                ' PaymentAmount.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.PaymentTermsColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentTermsNull()
                ' Clears PaymentTerms through the indexer, so ColumnChanging handlers can still
                ' see and replace the proposed DBNull.
                Me(Me.tablesp_GenerateCreditNote.PaymentTermsColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentAmountNull() As Boolean
                ' A PaymentAmount of 0 reports False. Sums in DataTable.Compute skip rows for
                ' which this returns True.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.PaymentAmountColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentAmountNull()
                ' Clears PaymentAmount without touching TotalPayableAmt. The two can disagree
                ' afterwards.
                Me(Me.tablesp_GenerateCreditNote.PaymentAmountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A missing TradeDate is DBNull, not DateTime.MinValue. A stored MinValue reports
            ''' False here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                ' In an ascending DataView sort on TradeDate, rows for which this returns True
                ' come before all rows holding a date.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.TradeDateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                ' Writes DBNull rather than a default date, so IsTradeDateNull afterwards returns
                ' True and DateTime.MinValue is never stored by this method.
                Me(Me.tablesp_GenerateCreditNote.TradeDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' PaymentDate is independent of TradeDate. Either can be null while the other holds a
            ''' date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentDateNull() As Boolean
                ' Tests PaymentDate alone. A null here is independent of PaymentAmount and
                ' PaymentReferenceNo.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.PaymentDateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentDateNull()
                ' Clears PaymentDate in the current version. The original version keeps the loaded
                ' date until AcceptChanges.
                Me(Me.tablesp_GenerateCreditNote.PaymentDateColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPaymentReferenceNoNull() As Boolean
                ' Blank reference text reports False. Only DBNull marks PaymentReferenceNo as
                ' missing.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.PaymentReferenceNoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPaymentReferenceNoNull()
                ' Clears PaymentReferenceNo alone. PaymentDate and PaymentAmount keep their
                ' values.
                Me(Me.tablesp_GenerateCreditNote.PaymentReferenceNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BillReferenceNumber is cleared per row only. Duplicate reference numbers across rows
            ''' are not detected by anything in this class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBillReferenceNumberNull() As Boolean
                ' Reads the current version only. Inside an uncommitted edit it reflects the
                ' proposed BillReferenceNumber.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BillReferenceNumberColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBillReferenceNumberNull()
                ' If the column takes part in a unique constraint on the table, writing DBNull is
                ' checked against that constraint like any other value.
                Me(Me.tablesp_GenerateCreditNote.BillReferenceNumberColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' MYRAmount is tested apart from TaxCurrenyCode. A null currency code does not make
            ''' this column null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMYRAmountNull() As Boolean
                ' A MYRAmount of 0 reports False. The test does not consult TaxCurrenyCode or any
                ' other amount.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.MYRAmountColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMYRAmountNull()
                ' Clears MYRAmount without touching PaymentAmount or the totals in other
                ' currencies.
                Me(Me.tablesp_GenerateCreditNote.MYRAmountColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' qCompanyID and qFundCode are separate columns with their own null state. Clearing
            ''' one leaves the other as it was.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCompanyIDNull() As Boolean
                ' Tests qCompanyID alone. ClassCode and GLCode on the same row keep their own null
                ' state.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.qCompanyIDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqCompanyIDNull()
                ' Writes DBNull to qCompanyID. On an Unchanged row this makes the row appear in
                ' GetChanges.
                Me(Me.tablesp_GenerateCreditNote.qCompanyIDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClassCodeNull() As Boolean
                ' Tests ClassCode alone. Blank text reports False.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.ClassCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClassCodeNull()
                ' Clears ClassCode without touching GLCode, so a row can keep a GL code with no
                ' class code.
                Me(Me.tablesp_GenerateCreditNote.ClassCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                ' Tests GLCode in the Default version. Between BeginEdit and EndEdit that is the
                ' proposed value.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.GLCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                ' Clears GLCode alone. qCompanyID and qFundCode are unchanged.
                Me(Me.tablesp_GenerateCreditNote.GLCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' Only DBNull in qFundCode reports True. An empty code reports False.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.qFundCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Writes DBNull to qFundCode through the indexer, so constraint checks and column
                ' events apply.
                Me(Me.tablesp_GenerateCreditNote.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BillingStart and BillingEnd are tested independently. A row can hold a start with no
            ''' end, and nothing here checks that the start comes before the end.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBillingStartNull() As Boolean
                ' In an ascending DataView sort on BillingStart, rows for which this returns True
                ' sort first.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BillingStartColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBillingStartNull()
                ' Clears BillingStart without touching BillingEnd or BillingPeriod.
                Me(Me.tablesp_GenerateCreditNote.BillingStartColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBillingEndNull() As Boolean
                ' Tests BillingEnd alone. A null end beside a non-null start is allowed by this
                ' class.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.BillingEndColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBillingEndNull()
                ' Writes DBNull to BillingEnd. The original version keeps the loaded end date
                ' until AcceptChanges.
                Me(Me.tablesp_GenerateCreditNote.BillingEndColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStatusNull() As Boolean
                ' Tests Status in the Default version. A blank status text reports False.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.StatusColumn)
            End Function
            
            ''' <summary>
            ''' Clearing Status marks the row Modified like any other field, so the row then appears
            ''' in GetChanges.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStatusNull()
                ' If the Status column disallows DBNull, this raises NoNullAllowedException and
                ' Status keeps its value.
                Me(Me.tablesp_GenerateCreditNote.StatusColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ReturnMsg can only be tested in this class. A row whose message is DBNull reports
            ''' True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsReturnMsgNull() As Boolean
                ' ReturnMsg is tested alone. A DBNull message beside a non-null Status is
                ' possible, because each cell keeps its own null state.
                Return Me.IsNull(Me.tablesp_GenerateCreditNote.ReturnMsgColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
