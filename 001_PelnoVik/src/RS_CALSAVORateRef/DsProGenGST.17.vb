Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GenerateCreditNoteDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenerateCreditNoteRow)
            
            ''' <summary>
            ''' Each column accessor returns the DataColumn object held in its field and creates
            ''' nothing. Indexing a row with it reaches the column directly, and comparing it by
            ''' reference with a column from Columns is valid. Reading it before the field is
            ''' assigned returns Nothing, and using that Nothing to index a row throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionOfProductColumn() As Global.System.Data.DataColumn
                Get
                    ' The getter hands back the DataColumn instance the table itself holds, not a
                    ' copy. Setting AllowDBNull, DefaultValue or Caption on the returned object
                    ' therefore changes that column for every row of this table at once.
                    Return Me.columnDescriptionOfProduct
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger treat this getter as non-user code when Just
            ''' My Code is on. Stepping into a call of it comes straight back to the caller, so
            ''' inspect the returned column at the call site instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
                Get
                    ' A null UnitPrice reads back through row(UnitPriceColumn) as DBNull.Value,
                    ' not as Nothing or zero. Price arithmetic has to test
                    ' row.IsNull(UnitPriceColumn) before it uses the value.
                    Return Me.columnUnitPrice
                End Get
            End Property
            
            ''' <summary>
            ''' TaxType and TaxRate come from two unrelated fields, so these accessors do not tie a
            ''' type to its rate. The only link between them is that both values are stored in the
            ''' same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' Indexing a row with this object matches the column by reference, while
                    ' indexing with a name string searches the column collection by name. Code
                    ' that holds the object keeps working if ColumnName is changed later.
                    Return Me.columnTaxType
                End Get
            End Property
            
            ''' <summary>
            ''' Passing this column to the indexer of a row from a different table throws
            ''' ArgumentException, because a DataRow only accepts columns from its own table's
            ''' collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
                Get
                    ' This accessor scales, rounds and range-checks nothing. Reading a row through
                    ' it gives back whatever rate was stored, unchanged.
                    Return Me.columnTaxRate
                End Get
            End Property
            
            ''' <summary>
            ''' TaxAmount is exposed independently of TaxRate and UnitPrice. Reading this column
            ''' does not recalculate the tax.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxAmountColumn() As Global.System.Data.DataColumn
                Get
                    ' Setting Expression on the object returned here would turn TaxAmount into a
                    ' computed, read-only column for the whole table, because the accessor shares
                    ' the table's own column rather than a detached one.
                    Return Me.columnTaxAmount
                End Get
            End Property
            
            ''' <summary>
            ''' TaxCurrenyCode is used exactly as spelled in the accessor and in its field, and
            ''' callers bind to that spelling. Renaming the property breaks every caller even though
            ''' the column object stays the same.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxCurrenyCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' row(TaxCurrenyCodeColumn, DataRowVersion.Original) reads the value as it
                    ' stood at the last AcceptChanges. A row that has only been added has no
                    ' original version, so that read throws VersionNotFoundException.
                    Return Me.columnTaxCurrenyCode
                End Get
            End Property
            
            ''' <summary>
            ''' DetailsOfTaxExemption and AmountExemptedFromTax are two unrelated fields, so one row
            ''' can hold text in one and DBNull in the other. Nothing here requires both or neither
            ''' to be filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DetailsOfTaxExemptionColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Select and DataView.RowFilter name columns by string, not by this
                    ' object. A filter built from DetailsOfTaxExemptionColumn.ColumnName follows
                    ' the column's real name instead of a hard-coded copy of it.
                    Return Me.columnDetailsOfTaxExemption
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmountExemptedFromTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing a value that this column's DataType cannot hold makes the row setter
                    ' throw ArgumentException, and the row keeps its previous value for this
                    ' column.
                    Return Me.columnAmountExemptedFromTax
                End Get
            End Property
            
            ''' <summary>
            ''' SubTotal has no link in this code to UnitPrice, Quantity, DiscountAmount or
            ''' FeeChargeAmt. A subtotal read from a row is the stored value, not one recomputed
            ''' from those columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubTotalColumn() As Global.System.Data.DataColumn
                Get
                    ' Writing through row(SubTotalColumn) on an Unchanged row moves its RowState
                    ' to Modified. RejectChanges then restores the last accepted subtotal.
                    Return Me.columnSubTotal
                End Get
            End Property
            
            ''' <summary>
            ''' TotalExcludeTax, TotalIncludeTax, TotalNetAmt, TotalPayableAmt and RoundingAmt are
            ''' each exposed as a separate column. These accessors only return the column objects
            ''' and do not compute any total from another.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalExcludeTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' If AllowDBNull is False on this column, writing DBNull.Value into
                    ' TotalExcludeTax throws NoNullAllowedException. Null handling therefore
                    ' depends on the column's settings, not on this getter.
                    Return Me.columnTotalExcludeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalIncludeTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' Each assignment to TotalIncludeTax raises ColumnChanging and ColumnChanged.
                    ' Outside BeginEdit and EndEdit the row events also fire on every assignment,
                    ' while wrapping several total updates in one edit defers the row events until
                    ' EndEdit.
                    Return Me.columnTotalIncludeTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalNetAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' In a ColumnChanged handler, the test e.Column Is TotalNetAmtColumn picks out
                    ' changes to this column without any string comparison.
                    Return Me.columnTotalNetAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalPayableAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' DataView sorting takes the column name as text, for example DefaultView.Sort
                    ' = TotalPayableAmtColumn.ColumnName & " DESC", which orders rows by the
                    ' stored payable amounts from highest to lowest.
                    Return Me.columnTotalPayableAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundingAmtColumn() As Global.System.Data.DataColumn
                Get
                    ' The returned column's Ordinal gives its position, so
                    ' row(RoundingAmtColumn.Ordinal) reads the same value. A hard-coded ordinal
                    ' would point elsewhere if a column were inserted before this one, while the
                    ' object would not.
                    Return Me.columnRoundingAmt
                End Get
            End Property
            
            ''' <summary>
            ''' TotalTaxAmtPerTaxType is a column of its own, distinct from TaxAmount. One is not a
            ''' view of the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalTaxAmtPerTaxTypeColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column were removed from Columns, the field would still point at it,
                    ' but its Table would be Nothing. Indexing a row with it would then throw
                    ' ArgumentException.
                    Return Me.columnTotalTaxAmtPerTaxType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
                Get
                    ' Quantity and Measurement are separate columns, so a quantity carries no unit
                    ' by itself. The two are linked only by sitting in the same row.
                    Return Me.columnQuantity
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MeasurementColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMeasurement
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiscountRateColumn() As Global.System.Data.DataColumn
                Get
                    ' DiscountRate and DiscountAmount are separate fields, so changing the rate in
                    ' a row leaves the amount as it was. Neither accessor derives one value from
                    ' the other.
                    Return Me.columnDiscountRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiscountAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiscountAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeChargeRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeChargeRate
                End Get
            End Property
            
            ''' <summary>
            ''' FeeChargeRate and FeeChargeAmt are split the same way as the discount pair. Each one
            ''' is read and written on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FeeChargeAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFeeChargeAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentModeColumn() As Global.System.Data.DataColumn
                Get
                    ' row.IsNull(PaymentModeColumn) is the test for a missing payment mode.
                    ' Comparing the indexer result with Is Nothing gives False for DBNull.Value
                    ' and misses it.
                    Return Me.columnPaymentMode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierBankAccountNoColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column's MaxLength is set, a longer account number written through
                    ' it throws ArgumentException instead of being cut to fit.
                    Return Me.columnSupplierBankAccountNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerBankAccountNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerBankAccountNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentTermsColumn() As Global.System.Data.DataColumn
                Get
                    ' Merging another DataSet or table into this one matches columns by
                    ' ColumnName, not by these field objects. A source column under a different
                    ' name is therefore not mapped to PaymentTerms.
                    Return Me.columnPaymentTerms
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentAmountColumn() As Global.System.Data.DataColumn
                Get
                    ' DataTable.Compute needs the column name inside its expression text, for
                    ' example "SUM(" & PaymentAmountColumn.ColumnName & ")". This object helps
                    ' there only through its ColumnName.
                    Return Me.columnPaymentAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column holds dates, check IsNull before converting with CDate,
                    ' because CDate on DBNull.Value throws InvalidCastException.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentDateColumn() As Global.System.Data.DataColumn
                Get
                    ' TradeDate and PaymentDate are separate fields, and nothing here keeps one
                    ' before or after the other.
                    Return Me.columnPaymentDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentReferenceNoColumn() As Global.System.Data.DataColumn
                Get
                    ' If this column's Unique flag is set, adding a second row with the same
                    ' reference throws ConstraintException. This accessor neither sets nor checks
                    ' that flag.
                    Return Me.columnPaymentReferenceNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BillReferenceNumberColumn() As Global.System.Data.DataColumn
                Get
                    ' WriteXml and ReadXml use ColumnName and ColumnMapping. The element or
                    ' attribute that holds a bill reference follows the column's settings, not
                    ' this accessor's name.
                    Return Me.columnBillReferenceNumber
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the column under the name MYRAmount. This accessor neither converts nor
            ''' checks currency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MYRAmountColumn() As Global.System.Data.DataColumn
                Get
                    ' MYRAmount is read separately from TaxCurrenyCode. The two sit in the same
                    ' row, but this code does not relate them.
                    Return Me.columnMYRAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCompanyIDColumn() As Global.System.Data.DataColumn
                Get
                    ' When no Caption has been set, the returned column's Caption falls back to
                    ' its ColumnName, so a grid header taken from Caption matches the name.
                    Return Me.columnqCompanyID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GLCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' ClassCode and GLCode are separate columns, and these getters define no
                    ' lookup between them. Any link to other tables would come from DataRelation
                    ' objects, which these getters do not create.
                    Return Me.columnGLCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' row.HasVersion(DataRowVersion.Original) tells whether the original qFundCode
                    ' can be read. Checking it before asking for that version avoids
                    ' VersionNotFoundException on newly added rows.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' BillingStart and BillingEnd are separate columns. Neither accessor checks their
            ''' order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BillingStartColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBillingStart
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BillingEndColumn() As Global.System.Data.DataColumn
                Get
                    ' A check that BillingEnd is not before BillingStart has to read both values
                    ' from the same row. Where the columns allow nulls, it must also handle DBNull
                    ' in either one.
                    Return Me.columnBillingEnd
                End Get
            End Property
            
            ''' <summary>
            ''' Status, ReturnMsg and ErrorNo are three separate columns. Reading one does not read
            ''' the others, so code that checks a result must fetch each column it depends on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReturnMsgColumn() As Global.System.Data.DataColumn
                Get
                    ' If ReturnMsg holds text, check IsNull before using CStr on it, because CStr
                    ' on DBNull.Value throws InvalidCastException.
                    Return Me.columnReturnMsg
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrorNoColumn() As Global.System.Data.DataColumn
                Get
                    ' row.SetColumnError(ErrorNoColumn, text) attaches an error note to this
                    ' column of one row and sets HasErrors. It does not change the stored ErrorNo
                    ' value.
                    Return Me.columnErrorNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SourceSystemColumn() As Global.System.Data.DataColumn
                Get
                    ' A DefaultValue set on the returned column fills SourceSystem in rows created
                    ' afterwards by NewRow. Rows that already exist are not changed when
                    ' DefaultValue is set.
                    Return Me.columnSourceSystem
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntityCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEntityCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BranchCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' EntityCode and BranchCode are independent columns, and nothing here checks
                    ' that a branch value fits the entity value in the same row.
                    Return Me.columnBranchCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' EInvoiceFlag is a separate column from EInvoiceType2 and EInvoiceCode2.
                    ' Reading or writing the flag does not touch the others.
                    Return Me.columnEInvoiceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' ProductCode and DescriptionOfProduct are separate fields, so changing the
                    ' code in a row leaves its description as it was.
                    Return Me.columnProductCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' If ReadOnly is set on the returned column, writing TrnCode on a row already
                    ' in the table throws ReadOnlyException.
                    Return Me.columnTrnCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
                Get
                    ' UserID, KeyInBy and KeyInDate are three separate columns. This code fills
                    ' none of them from another column or from the current user.
                    Return Me.columnUserID
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultNo, DefaultNo1, DefaultNo2, DefaultNo3, DefaultNo4, DefaultNo5 and DefaultNo6
            ''' are seven separate fields, and DefaultNo2 is declared apart from the others. Code
            ''' that chooses one of them by number must name the exact accessor, because there is no
            ''' indexed form.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultDtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultDt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultAmt
                End Get
            End Property
            
            ''' <summary>
            ''' DefaultNo2, DefaultDt2 and DefaultAmt2 are separate fields from DefaultNo, DefaultDt
            ''' and DefaultAmt. A value written through one accessor's column is not seen through
            ''' the other's.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultDt2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultDt2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultAmt2Column() As Global.System.Data.DataColumn
                Get
                    ' GetChanges returns a copy holding only the added, modified and deleted rows,
                    ' with this column and every other column included. It selects by row state,
                    ' never by column.
                    Return Me.columnDefaultAmt2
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
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo1Column() As Global.System.Data.DataColumn
                Get
                    ' A loop over DefaultNo1 to DefaultNo6 has to build its own array first, such
                    ' as {DefaultNo1Column, DefaultNo2Column, DefaultNo3Column, DefaultNo4Column,
                    ' DefaultNo5Column, DefaultNo6Column}, and then index each row with each
                    ' element in turn.
                    Return Me.columnDefaultNo1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo3Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo3
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo4
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo5
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DefaultNo6Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDefaultNo6
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceType2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceType2
                End Get
            End Property
            
            ''' <summary>
            ''' BuyerBankAccountNo2 is held in a separate field from BuyerBankAccountNo. Filling one
            ''' column leaves the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerBankAccountNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerBankAccountNo2
                End Get
            End Property
            
            ''' <summary>
            ''' SupplierBankAccountNo2 is held in a separate field from SupplierBankAccountNo.
            ''' Filling one column leaves the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SupplierBankAccountNo2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSupplierBankAccountNo2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EInvoiceCode2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEInvoiceCode2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriEInvoiceRefNo2Column() As Global.System.Data.DataColumn
                Get
                    ' OriEInvoiceRefNo2 is used as it stands. It is a separate column, and this
                    ' code does not compare it with BillReferenceNumber or PaymentReferenceNo.
                    Return Me.columnOriEInvoiceRefNo2
                End Get
            End Property
            
            ''' <summary>
            ''' BuyerCity2, BuyerState2 and BuyerCountry2 are three independent columns. Nothing in
            ''' these accessors keeps them consistent with each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCity2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerCity2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerState2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBuyerState2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BuyerCountry2Column() As Global.System.Data.DataColumn
                Get
                    ' Values in these three address columns are returned as stored. This getter
                    ' trims, re-cases and validates nothing.
                    Return Me.columnBuyerCountry2
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) keeps Count out of designer property grids. It has no effect on
            ''' code that reads it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' The count is read from the row collection at each call, so it changes as
                    ' rows are added or removed. Rows marked deleted but not yet removed by
                    ' AcceptChanges are still in Rows and are counted. Callers that loop up to
                    ' Count can therefore reach rows whose values cannot be read in their current
                    ' version.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' This is the default property, so table(i) is the same as table.Item(i) and returns
            ''' the typed row. Indexing follows the current order of Rows, not any key or sort.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GenerateCreditNoteRow
                Get
                    ' Only indexes from 0 to Count minus 1 are valid. Any other index makes the
                    ' row collection throw IndexOutOfRangeException before the cast runs. The cast
                    ' assumes every row held here is an sp_GenerateCreditNoteRow, and any other
                    ' row type would throw InvalidCastException.
                    Return CType(Me.Rows(index),sp_GenerateCreditNoteRow)
                End Get
            End Property
            
            ''' <summary>
            ''' On success the row is appended to the end of Rows, so right after this call
            ''' Item(Count - 1) returns it. Its RowState stays Added until AcceptChanges, and
            ''' RowChanging and RowChanged fire with action Add during the call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GenerateCreditNoteRow(ByVal row As sp_GenerateCreditNoteRow)
                ' The row must have been created for this table and must not already be in Rows. A
                ' row that belongs to another table, a row added a second time, or Nothing throws
                ' instead of being copied in. Adding also checks the table's constraints, so a
                ' duplicate key or a missing value in a column that disallows nulls fails here and
                ' the row is not added.
                Me.Rows.Add(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
