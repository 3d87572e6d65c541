Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class TmpEInvoiceHstDataTable
        Inherits TypedTableBase(Of TmpEInvoiceHstRow)
        
        ''' <summary>
        ''' Each column getter returns the DataColumn field this table holds, with no lookup by
        ''' name. Code that indexes a row as row(table.SupplierICColumn) skips the string search
        ''' that row("SupplierIC") needs, and it keeps working if the column's ColumnName changes.
        ''' DebuggerNonUserCode makes the debugger step over these getters when Just My Code is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierICColumn() As DataColumn
            Get
                ' The same DataColumn instance comes back on every call, so matching against
                ' DataRow.Table.Columns can compare by reference.
                Return Me.columnSupplierIC
            End Get
        End Property
        
        ''' <summary>
        ''' Because this property is ReadOnly, callers cannot put another column in its place. They
        ''' can still change properties on the DataColumn it returns, such as AllowDBNull or
        ''' MaxLength, and any such change applies to every row of this table at once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierSSTNoColumn() As DataColumn
            Get
                ' If the field was never assigned, this returns Nothing. Passing Nothing to a
                ' DataRow indexer throws ArgumentNullException rather than giving back a value.
                Return Me.columnSupplierSSTNo
            End Get
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute records the generator and its version in metadata, so analysis
        ''' tools can tell this member from hand-written code. It has no effect when the program
        ''' runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierTourismTaxNoColumn() As DataColumn
            Get
                ' The column carries a DataType. If a value assigned through
                ' row(table.SupplierTourismTaxNoColumn) cannot be converted to that type, the row
                ' throws ArgumentException instead of storing it.
                Return Me.columnSupplierTourismTaxNo
            End Get
        End Property
        
        ''' <summary>
        ''' Test for an empty field with row.IsNull(table.SupplierEmailColumn) rather than comparing
        ''' with Nothing. A null field holds DBNull.Value, which is a real object and not Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierEmailColumn() As DataColumn
            Get
                Return Me.columnSupplierEmail
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Select and DataView.RowFilter name the column by its ColumnName inside an
        ''' expression string, so they never go through this property. Renaming the column breaks
        ''' those strings but not code that uses this getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierMSICCodeColumn() As DataColumn
            Get
                Return Me.columnSupplierMSICCode
            End Get
        End Property
        
        ''' <summary>
        ''' row(table.SupplierActivityColumn, DataRowVersion.Original) returns the field as it was
        ''' at the last AcceptChanges. This lets a caller see what an edit replaced, for as long as
        ''' the row is not accepted again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierActivityColumn() As DataColumn
            Get
                Return Me.columnSupplierActivity
            End Get
        End Property
        
        ''' <summary>
        ''' Several Buyer columns share a suffix with the Supplier columns, such as IC, SSTNo and
        ''' Email, but each is a separate DataColumn. Copying a supplier value to the buyer side
        ''' takes its own assignment for each column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerTINColumn() As DataColumn
            Get
                Return Me.columnBuyerTIN
            End Get
        End Property
        
        ''' <summary>
        ''' If AllowDBNull on the returned column is False, assigning DBNull.Value through it throws
        ''' NoNullAllowedException. Check that property before clearing a field this way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerIDTypeColumn() As DataColumn
            Get
                Return Me.columnBuyerIDType
            End Get
        End Property
        
        ''' <summary>
        ''' BuyerICColumn and SupplierICColumn are different objects, even if their DataType is the
        ''' same. A row indexer given one of them never reads the other's field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerICColumn() As DataColumn
            Get
                Return Me.columnBuyerIC
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning a value through this column to a row whose RowState is Unchanged moves the row
        ''' to Modified. Only that row changes; no other row's state is touched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerSSTNoColumn() As DataColumn
            Get
                Return Me.columnBuyerSSTNo
            End Get
        End Property
        
        ''' <summary>
        ''' The column object is shared by every row, so row(table.BuyerEmailColumn) reads a
        ''' different field for each row it is applied to, with no per-row lookup of the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerEmailColumn() As DataColumn
            Get
                Return Me.columnBuyerEmail
            End Get
        End Property
        
        ''' <summary>
        ''' SupplierAddress, SupplierAddress1 and SupplierAddress2 are three separate columns.
        ''' Nothing in these getters joins them, so a caller that needs one address text must read
        ''' each field and combine them itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierAddressColumn() As DataColumn
            Get
                Return Me.columnSupplierAddress
            End Get
        End Property
        
        ''' <summary>
        ''' The getter returns the column even when the table has no rows. Filters, bindings or
        ''' ColumnChanged handlers can therefore be set up against it before any data arrives.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierAddress1Column() As DataColumn
            Get
                Return Me.columnSupplierAddress1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierAddress2Column() As DataColumn
            Get
                Return Me.columnSupplierAddress2
            End Get
        End Property
        
        ''' <summary>
        ''' MaxLength on the returned column is -1 when no limit is set. When a limit is set,
        ''' assigning a longer string through the row throws ArgumentException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierPostalCodeColumn() As DataColumn
            Get
                Return Me.columnSupplierPostalCode
            End Get
        End Property
        
        ''' <summary>
        ''' In a ColumnChanged handler, the test e.Column Is table.SupplierCityColumn picks out
        ''' edits to this field. It is a reference comparison, so it still matches if ColumnName
        ''' changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierCityColumn() As DataColumn
            Get
                Return Me.columnSupplierCity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierStateColumn() As DataColumn
            Get
                Return Me.columnSupplierState
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierCountryColumn() As DataColumn
            Get
                Return Me.columnSupplierCountry
            End Get
        End Property
        
        ''' <summary>
        ''' The buyer address follows the same three-part layout as the supplier address.
        ''' BuyerAddress, BuyerAddress1 and BuyerAddress2 are each read on their own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerAddressColumn() As DataColumn
            Get
                Return Me.columnBuyerAddress
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerAddress1Column() As DataColumn
            Get
                Return Me.columnBuyerAddress1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerAddress2Column() As DataColumn
            Get
                Return Me.columnBuyerAddress2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerPostalCodeColumn() As DataColumn
            Get
                Return Me.columnBuyerPostalCode
            End Get
        End Property
        
        ''' <summary>
        ''' column.Ordinal gives this column's position in Columns, and that position changes if a
        ''' column before it is added or removed. This getter does not depend on position, so it
        ''' keeps returning the right column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerCityColumn() As DataColumn
            Get
                Return Me.columnBuyerCity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerStateColumn() As DataColumn
            Get
                Return Me.columnBuyerState
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerCountryColumn() As DataColumn
            Get
                Return Me.columnBuyerCountry
            End Get
        End Property
        
        ''' <summary>
        ''' The contact number fields for supplier and buyer are two separate columns. Setting one
        ''' through its column object leaves the other field of the same row as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierContactNoColumn() As DataColumn
            Get
                Return Me.columnSupplierContactNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerContactNoColumn() As DataColumn
            Get
                Return Me.columnBuyerContactNo
            End Get
        End Property
        
        ''' <summary>
        ''' After table.Clone, the clone has its own column objects. Passing this table's
        ''' EInvoiceVersionColumn to a clone's row throws ArgumentException, because that column
        ''' does not belong to the clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceVersionColumn() As DataColumn
            Get
                Return Me.columnEInvoiceVersion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTypeColumn() As DataColumn
            Get
                Return Me.columnEInvoiceType
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True on the returned column adds a UniqueConstraint to the table. From
        ''' then on, adding or editing a row so that it duplicates another row's value in this
        ''' column throws ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceCodeColumn() As DataColumn
            Get
                Return Me.columnEInvoiceCode
            End Get
        End Property
        
        ''' <summary>
        ''' Use the name as it stands. This getter returns only the column; it does not look up any
        ''' other row by the reference stored in it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriEInvoiceRefNoColumn() As DataColumn
            Get
                Return Me.columnOriEInvoiceRefNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceDateColumn() As DataColumn
            Get
                Return Me.columnEInvoiceDate
            End Get
        End Property
        
        ''' <summary>
        ''' The date and the time are kept in separate columns. A caller that needs both must read
        ''' EInvoiceDateColumn and EInvoiceTimeColumn from the same row, because neither getter
        ''' combines them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceTimeColumn() As DataColumn
            Get
                Return Me.columnEInvoiceTime
            End Get
        End Property
        
        ''' <summary>
        ''' If the field holds DBNull, CType(row(table.ValidationDateColumn), Date) throws
        ''' InvalidCastException. Check row.IsNull first when the column allows nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValidationDateColumn() As DataColumn
            Get
                Return Me.columnValidationDate
            End Get
        End Property
        
        ''' <summary>
        ''' Like every getter here, this returns the column definition and never reads row data. It
        ''' cannot throw for a deleted row; only reading that row's field through the column can.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierDigitalSignatureColumn() As DataColumn
            Get
                Return Me.columnSupplierDigitalSignature
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyCodeColumn() As DataColumn
            Get
                ' This returns the column itself, not a value. Amounts, rates and codes are read
                ' per row, for example row(table.CurrencyCodeColumn), and a row whose field holds
                ' DBNull returns DBNull.Value through that indexer.
                Return Me.columnCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' If the returned column has an Expression set, its value is computed from other columns
        ''' and cannot be assigned per row. The getter returns such a column in the same way as a
        ''' stored one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeRateColumn() As DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        
        ''' <summary>
        ''' Reading a field through this column between BeginEdit and EndEdit gives the proposed
        ''' value. CancelEdit then brings back the value the row held before BeginEdit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FrequencyOfBillingColumn() As DataColumn
            Get
                Return Me.columnFrequencyOfBilling
            End Get
        End Property
        
        ''' <summary>
        ''' BillingPeriod is a column of its own, apart from BillingStartColumn and BillingEndColumn
        ''' below. The table keeps no link between them, so changing one leaves the others
        ''' unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingPeriodColumn() As DataColumn
            Get
                Return Me.columnBillingPeriod
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IRBMNoColumn() As DataColumn
            Get
                Return Me.columnIRBMNo
            End Get
        End Property
        
        ''' <summary>
        ''' Sorting a DataView on this field takes the ColumnName string in its Sort property. The
        ''' sort therefore depends on the name, not on this getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClassificationColumn() As DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionOfProductColumn() As DataColumn
            Get
                Return Me.columnDescriptionOfProduct
            End Get
        End Property
        
        ''' <summary>
        ''' Aggregates such as table.Compute("Sum(UnitPrice)", "") also name the column by string.
        ''' For a numeric column, Sum skips DBNull, so rows holding 10, 15 and DBNull give 25.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitPriceColumn() As DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxTypeColumn() As DataColumn
            Get
                Return Me.columnTaxType
            End Get
        End Property
        
        ''' <summary>
        ''' TaxRate and TaxAmount are stored on their own. Unless the returned column has an
        ''' Expression, the table does not derive one from the other, so code that edits one must
        ''' keep the other in line itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxRateColumn() As DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning the same value a field already holds still raises ColumnChanging and
        ''' ColumnChanged for this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxAmountColumn() As DataColumn
            Get
                Return Me.columnTaxAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxCurrenyCodeColumn() As DataColumn
            Get
                ' Callers must use the name exactly as TaxCurrenyCodeColumn; a differently spelled
                ' name does not bind to this property.
                Return Me.columnTaxCurrenyCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetailsOfTaxExemptionColumn() As DataColumn
            Get
                Return Me.columnDetailsOfTaxExemption
            End Get
        End Property
        
        ''' <summary>
        ''' The exempted amount sits beside the tax columns but is a separate field. Setting it does
        ''' not change TaxAmount or any total in the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountExemptedFromTaxColumn() As DataColumn
            Get
                Return Me.columnAmountExemptedFromTax
            End Get
        End Property
        
        ''' <summary>
        ''' Totals have their own columns next to the line values. Changing UnitPrice or Quantity in
        ''' a row does not update SubTotal or the Total columns through these getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubTotalColumn() As DataColumn
            Get
                Return Me.columnSubTotal
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalExcludeTaxColumn() As DataColumn
            Get
                Return Me.columnTotalExcludeTax
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalIncludeTaxColumn() As DataColumn
            Get
                Return Me.columnTotalIncludeTax
            End Get
        End Property
        
        ''' <summary>
        ''' row.HasVersion(DataRowVersion.Original) is False for a row added since the last
        ''' AcceptChanges. Asking such a row for its Original value through this column throws
        ''' VersionNotFoundException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalNetAmtColumn() As DataColumn
            Get
                Return Me.columnTotalNetAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalPayableAmtColumn() As DataColumn
            Get
                Return Me.columnTotalPayableAmt
            End Get
        End Property
        
        ''' <summary>
        ''' A row removed with Delete only gives up its fields through DataRowVersion.Original. For
        ''' example, row(table.RoundingAmtColumn, DataRowVersion.Original) still works after Delete,
        ''' while the plain indexer throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundingAmtColumn() As DataColumn
            Get
                Return Me.columnRoundingAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalTaxAmtPerTaxTypeColumn() As DataColumn
            Get
                Return Me.columnTotalTaxAmtPerTaxType
            End Get
        End Property
        
        ''' <summary>
        ''' Quantity and Measurement are two columns. Reading one never brings the other, so a
        ''' caller that shows a quantity with its unit reads both from the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MeasurementColumn() As DataColumn
            Get
                Return Me.columnMeasurement
            End Get
        End Property
        
        ''' <summary>
        ''' DiscountRate and DiscountAmount are separate fields, like the tax and fee pairs. Setting
        ''' one through its column leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountRateColumn() As DataColumn
            Get
                Return Me.columnDiscountRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DiscountAmountColumn() As DataColumn
            Get
                Return Me.columnDiscountAmount
            End Get
        End Property
        
        ''' <summary>
        ''' FeeChargeRate and FeeChargeAmt follow the same pattern: two columns, with no link
        ''' between them kept by these getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeeChargeRateColumn() As DataColumn
            Get
                Return Me.columnFeeChargeRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FeeChargeAmtColumn() As DataColumn
            Get
                Return Me.columnFeeChargeAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentModeColumn() As DataColumn
            Get
                Return Me.columnPaymentMode
            End Get
        End Property
        
        ''' <summary>
        ''' The supplier and buyer bank account columns are different objects. e.Column Is
        ''' table.SupplierBankAccountNoColumn in an event handler does not match an edit to the
        ''' buyer field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierBankAccountNoColumn() As DataColumn
            Get
                Return Me.columnSupplierBankAccountNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BuyerBankAccountNoColumn() As DataColumn
            Get
                Return Me.columnBuyerBankAccountNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTermsColumn() As DataColumn
            Get
                Return Me.columnPaymentTerms
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultValue on the returned column is what NewRow puts in this field. If no
        ''' DefaultValue is set, a new row starts with DBNull here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentAmountColumn() As DataColumn
            Get
                Return Me.columnPaymentAmount
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        ''' <summary>
        ''' TradeDate and PaymentDate are separate columns. As with every date field here, CType on
        ''' a DBNull value throws InvalidCastException, so test row.IsNull before converting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentDateColumn() As DataColumn
            Get
                Return Me.columnPaymentDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentReferenceNoColumn() As DataColumn
            Get
                Return Me.columnPaymentReferenceNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillReferenceNumberColumn() As DataColumn
            Get
                Return Me.columnBillReferenceNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Per the expression syntax, table.Select("MYRAmount &gt; 100") compares by ColumnName and
        ''' returns only rows that match. Rows whose field is DBNull fail the comparison and are
        ''' left out.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MYRAmountColumn() As DataColumn
            Get
                Return Me.columnMYRAmount
            End Get
        End Property
        
        ''' <summary>
        ''' Status, ReturnMsg and ErrorNo are three separate fields in each row. Setting one through
        ''' its column does not clear or change the other two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReturnMsgColumn() As DataColumn
            Get
                Return Me.columnReturnMsg
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(table.ErrorNoColumn, text) attaches an error text to this one field
        ''' of one row, and row.GetColumnError reads it back. This is separate from any value stored
        ''' in the ErrorNo field itself.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrorNoColumn() As DataColumn
            Get
                Return Me.columnErrorNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As DataColumn
            Get
                ' VB names are case-insensitive, so QCompanyIDColumn in calling code binds to this
                ' same property. Names passed as strings to row or column lookups are a separate
                ' matter from this member name.
                Return Me.columnqCompanyID
            End Get
        End Property
        
        ''' <summary>
        ''' ClassCode and GLCode are two columns. A Select filter on one of them matches on that
        ''' field only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClassCodeColumn() As DataColumn
            Get
                Return Me.columnClassCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GLCodeColumn() As DataColumn
            Get
                Return Me.columnGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As DataColumn
            Get
                ' As with qCompanyIDColumn, any casing of qFundCodeColumn in VB code resolves to
                ' this property.
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' BillingStart and BillingEnd must be read from the same row to be compared. If either
        ''' holds DBNull, CType on it throws InvalidCastException before any comparison takes place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingStartColumn() As DataColumn
            Get
                Return Me.columnBillingStart
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillingEndColumn() As DataColumn
            Get
                Return Me.columnBillingEnd
            End Get
        End Property
        
        ''' <summary>
        ''' Each call to this getter returns the same object, so a caller may cache it in a local
        ''' variable for a loop over the rows. The loop then gives the same results as calling the
        ''' getter on every pass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceSystemColumn() As DataColumn
            Get
                Return Me.columnSourceSystem
            End Get
        End Property
        
        ''' <summary>
        ''' EntityCode, BranchCode, ProductCode and TrnCode are four separate columns. A filter that
        ''' needs all of them must name each ColumnName in its expression string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntityCodeColumn() As DataColumn
            Get
                Return Me.columnEntityCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BranchCodeColumn() As DataColumn
            Get
                Return Me.columnBranchCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProductCodeColumn() As DataColumn
            Get
                Return Me.columnProductCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnCodeColumn() As DataColumn
            Get
                Return Me.columnTrnCode
            End Get
        End Property
        
        ''' <summary>
        ''' UserID here and KeyInBy further down are different columns. Writing one does not set the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UserIDColumn() As DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        ''' <summary>
        ''' If the returned column's DataType is Boolean, the indexer gives a boxed Boolean or
        ''' DBNull. CBool on DBNull throws InvalidCastException, so check row.IsNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EInvoiceFlagColumn() As DataColumn
            Get
                Return Me.columnEInvoiceFlag
            End Get
        End Property
        
        ''' <summary>
        ''' DefaultNo, DefaultDt and DefaultAmt form one set of columns, and DefaultNo2, DefaultDt2
        ''' and DefaultAmt2 form another. Writing one set leaves the other as it was.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultNoColumn() As DataColumn
            Get
                Return Me.columnDefaultNo
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultDtColumn() As DataColumn
            Get
                Return Me.columnDefaultDt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultAmtColumn() As DataColumn
            Get
                Return Me.columnDefaultAmt
            End Get
        End Property
        
        ''' <summary>
        ''' The second set is separate columns, not later values of the first set. Reading
        ''' DefaultNo2Column never returns what is stored in DefaultNo.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultNo2Column() As DataColumn
            Get
                Return Me.columnDefaultNo2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultDt2Column() As DataColumn
            Get
                Return Me.columnDefaultDt2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DefaultAmt2Column() As DataColumn
            Get
                Return Me.columnDefaultAmt2
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy and KeyInDate are two fields. Setting one through its column leaves the other
        ''' unchanged in the same row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' The last column getter, like the others, returns the stored field unchanged, with no
        ''' check or conversion. Count and Item below work on rows, not columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) keeps Count out of designer property grids. It is read-only, gives 0
        ''' for an empty table, and changes only as rows are added to or removed from Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the Rows collection. Rows marked Deleted stay there until
                ' AcceptChanges, so they are counted too. A row made with NewRow but never added
                ' is not counted. A loop from 0 to Count - 1 can therefore reach a deleted row,
                ' and reading its current values throws DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Declared Default so callers can write table(i) instead of table.Item(i). The row
        ''' returned is the one held in Rows, not a copy, so values set through it change the table
        ''' and its row state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpEInvoiceHstRow
            Get
                ' Rows(index) is zero-based, so with Count = 3 only 0, 1 and 2 are valid. Any
                ' other value, negative ones included, makes the DataRowCollection throw
                ' IndexOutOfRangeException. CType then throws InvalidCastException if the stored
                ' row is not a TmpEInvoiceHstRow; it never returns Nothing.
                Return CType(Me.Rows(index),TmpEInvoiceHstRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
