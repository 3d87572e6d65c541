' Gives each listed column of the pBoAAAUPricingTrnSelectByCompanyByState row two members: an
' Is...Null function that asks DataRow.IsNull whether the cell holds a database null, and a
' Set...Null sub that writes System.Convert.DBNull into the cell through the row's default
' indexer. Each member reaches its column through the tablepBoAAAUPricingTrnSelectByCompanyByState
' field, so they all share that table's column objects and its schema rules. Callers test a cell
' with its Is function before converting the value, and clear a cell with its Set sub. That change
' stays on the row until AcceptChanges or RejectChanges. Option Strict Off permits implicit
' narrowing and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Clears OthDebtor by storing DBNull rather than Nothing, because DBNull is the marker
        ''' DataRow.IsNull reports as a database null. DebuggerNonUserCodeAttribute lets the
        ''' debugger step over this member when only user code is being debugged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthDebtorNull()
            ' The indexer runs DataRow's normal setter, so ColumnChanging and ColumnChanged fire
            ' and the column's AllowDBNull and ReadOnly settings are enforced. On a column that
            ' forbids nulls this line throws NoNullAllowedException instead of storing the value.
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthDebtorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether OthCreditor holds a database null. A stored zero, or an empty string in
        ''' a text column, is a real value and gives False; only DBNull gives True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCreditorNull() As Boolean
            ' IsNull reads the row's default version. While BeginEdit is open that is the proposed
            ' value, so a SetOthCreditorNull made inside the edit is already visible here before
            ' EndEdit.
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCreditorColumn)
        End Function
        
        ''' <summary>
        ''' Clearing OthCreditor on an attached row that was Unchanged moves RowState to Modified.
        ''' The old value stays in the Original version, so RejectChanges can put it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCreditorNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so this stores exactly what a
            ' data adapter's fill writes when the source returns SQL NULL for the column.
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCreditorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests ProTax for DBNull. Converting a DBNull cell to a value type such as Decimal with
        ''' CType throws InvalidCastException, so check this before reading the raw value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProTaxNull() As Boolean
            ' Example: a row filled with NULL for ProTax returns True here. After the cell is
            ' assigned 0 it returns False, because zero and null are different stored values.
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProTaxColumn)
        End Function
        
        ''' <summary>
        ''' Sets only the ProTax cell to a database null and leaves the row's other columns
        ''' untouched. Calling it on a cell that is already null leaves the cell null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProTaxNull()
            ' On a deleted row this assignment throws DeletedRowInaccessibleException, because a
            ' deleted row has no current version to write into.
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProTaxColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ProDefTax is DBNull. IsNull also throws DeletedRowInaccessibleException
        ''' on a deleted row, so check RowState first when looping over a table that may hold
        ''' deleted rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProDefTaxNull() As Boolean
            ' Passing the DataColumn object rather than its name avoids the name lookup that the
            ' IsNull(String) overload performs.
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDefTaxColumn)
        End Function
        
        ''' <summary>
        ''' Clears ProDefTax. The changed row is returned by DataSet.GetChanges until AcceptChanges
        ''' runs, so a later adapter update sees this cell as changed to null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProDefTaxNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDefTaxColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests ProDistri for a database null. Like the other Is functions it never converts the
        ''' value, so it cannot raise a conversion error even when the column type is numeric.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProDistriNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDistriColumn)
        End Function
        
        ''' <summary>
        ''' Clears ProDistri. Any expression column in the table that references ProDistri is
        ''' recomputed after this write, and arithmetic on a null operand gives a null result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProDistriNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.ProDistriColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Others for DBNull. A row made with NewRow and never given a value for Others
        ''' holds the column's DefaultValue, which is DBNull unless the table sets another default,
        ''' so such a row returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthersNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersColumn)
        End Function
        
        ''' <summary>
        ''' Clears Others. Inside a BeginEdit block the DBNull sits in the proposed version, and
        ''' CancelEdit discards it, restoring whatever Others held before the edit began.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthersNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthersColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView RowFilter or DataTable.Select filter of SumCF IS NULL matches the same rows
        ''' for which this returns True, so either can locate rows still lacking a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSumCFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SumCFColumn)
        End Function
        
        ''' <summary>
        ''' Clears SumCF. If SumCF is part of the table's primary key, the write throws, because
        ''' primary key columns have AllowDBNull set to False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSumCFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.SumCFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests MngFeeBF. Nullness is tracked per cell: MngFeeBF and MngFee are separate columns,
        ''' so a null in one tells nothing about the other and each needs its own check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeBFColumn)
        End Function
        
        ''' <summary>
        ''' Worked case: an Unchanged row with MngFeeBF = 250 becomes Modified after this call. The
        ''' current value is DBNull while the Original version still reads 250, until AcceptChanges
        ''' makes the null the original too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeBFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This sees only the default version. To learn whether MngRebateBF was null as first
        ''' loaded, test IsNull with the column and DataRowVersion.Original instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngRebateBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateBFColumn)
        End Function
        
        ''' <summary>
        ''' After this call on an attached row, DataSet.HasChanges returns True until the changes
        ''' are accepted or rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngRebateBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateBFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeBFColumn)
        End Function
        
        ''' <summary>
        ''' Outside BeginEdit the write completes at once and raises the table's RowChanging and
        ''' RowChanged events with DataRowAction.Change. Inside an edit those events wait for
        ''' EndEdit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeBFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' AuditorFeeBF, AuditorFee and AuditorFeeAmt are three distinct columns, each with its own
        ''' pair of members here, and their null states are independent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuditorFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeBFColumn)
        End Function
        
        ''' <summary>
        ''' A ColumnChanging handler can replace ProposedValue, so with such a handler attached the
        ''' stored value after this call may not be DBNull. IsAuditorFeeBFNull shows what was really
        ''' kept.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAuditorFeeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeBFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Works on a row from NewRow that has not yet been added to the table, since that row
        ''' already has a proposed record to read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustodianFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeBFColumn)
        End Function
        
        ''' <summary>
        ''' On a Detached row the cell changes but RowState stays Detached, and nothing is tracked
        ''' as a change until the row is added to its table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustodianFeeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeBFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' GeneratedCodeAttribute marks this as TypedDataSetGenerator output, which analysis tools
        ''' treat as generated code. Hand edits here are replaced whenever the dataset designer
        ''' writes the file again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerageFeeBFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeBFColumn)
        End Function
        
        ''' <summary>
        ''' DataTable is safe for concurrent reads only, so calls like this one that write a cell
        ''' must be synchronized if other threads use the same DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerageFeeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeBFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull throws ArgumentException when given a column from a different table. The column
        ''' here is taken from the row's own table field, which keeps the call valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeColumn)
        End Function
        
        ''' <summary>
        ''' Clearing MngFee and then calling AcceptChanges makes the null the Original value as
        ''' well, so a later RejectChanges no longer restores the earlier number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngRebateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateColumn)
        End Function
        
        ''' <summary>
        ''' Worked case: with MngRebate = 40 and OneDayMngRebate = 2, this call makes
        ''' IsMngRebateNull True while IsOneDayMngRebateNull stays False, since only the MngRebate
        ''' cell is written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngRebateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngRebateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayMngRebateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayMngRebateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayMngRebateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayMngRebateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView with RowStateFilter set to ModifiedCurrent lists rows whose Distribution was
        ''' just cleared; this function then confirms which of them now hold the null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDistributionNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistributionColumn)
        End Function
        
        ''' <summary>
        ''' Clears Distribution. An Added row stays Added rather than becoming Modified, because it
        ''' has no Original version to compare against.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDistributionNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.DistributionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuditorFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAuditorFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustodianFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns False after any non-null assignment, including one that stores the same number
        ''' the cell held before it was cleared.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayCustodianFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayCustodianFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayCustodianFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayCustodianFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerageFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOneDayBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayBrokerageFeeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOneDayBrokerageFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OneDayBrokerageFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests TaxAllowExp against the in-memory cell only and never contacts the database, so it
        ''' can be called once per row inside a loop.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxAllowExpNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxAllowExpColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxAllowExpNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxAllowExpColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxGrossIncomeChrgNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxGrossIncomeChrgColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxGrossIncomeChrgNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxGrossIncomeChrgColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxAggregrateGrossIncNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxAggregrateGrossIncColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxAggregrateGrossIncNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxAggregrateGrossIncColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TaxInc and TaxIncToday are separate cells. Clearing one through its Set sub leaves the
        ''' other's value, and the result of its Is function, unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxIncNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxIncColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxIncNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxIncColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxIncTodayNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxIncTodayColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxIncTodayNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxIncTodayColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxDefTodayNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxDefTodayColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxDefTodayNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxDefTodayColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' FXDivDebtors, FXDebtors and FXCreditors each have their own check. A row can hold a
        ''' value in one and DBNull in the others, so test each column before using it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFXDivDebtorsNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXDivDebtorsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFXDivDebtorsNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXDivDebtorsColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFXDebtorsNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXDebtorsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFXDebtorsNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXDebtorsColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFXCreditorsNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXCreditorsColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFXCreditorsNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.FXCreditorsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null TaxRate differs from a rate of 0. Code that multiplies by TaxRate should branch
        ''' on this first, because converting the DBNull to a number throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxRateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TaxRateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMngFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMngFeeRateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MngFeeRateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrusteeFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrusteeFeeRateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.TrusteeFeeRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests AuditorFeeAmt only. Returning False means a value is present, which may still be
        ''' zero or negative; this function makes no range check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAuditorFeeAmtNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeAmtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAuditorFeeAmtNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AuditorFeeAmtColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCustodianFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCustodianFeeRateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.CustodianFeeRateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBrokerageFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeRateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBrokerageFeeRateNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.BrokerageFeeRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks OtherFeeAmt for DBNull. Summing fee columns across rows with DataTable.Compute
        ''' skips null cells, while a manual loop must test each cell with this function.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOtherFeeAmtNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OtherFeeAmtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOtherFeeAmtNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OtherFeeAmtColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests MinTrusteeFeeAmt for DBNull. Like each Is function in this class it only calls
        ''' IsNull, leaving the row unchanged and raising no events, so it can run inside
        ''' ColumnChanged or RowChanged handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMinTrusteeFeeAmtNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.MinTrusteeFeeAmtColumn)
        End Function
        
    End Class
    
End Class
End Namespace
