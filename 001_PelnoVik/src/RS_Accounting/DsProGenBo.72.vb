' Null checks and null setters for the columns of one row class in a typed DataSet. Each Is…Null
' function asks DataRow.IsNull whether the row's value in one column is DBNull, and each Set…Null
' sub writes Convert.DBNull into that column through the DataRow indexer. Both kinds of member
' reach their column through the same table field,
' tablepvLorvoVexPositionMstHstGetDerHoldingSelect, and keep no state of their own, so every
' answer is read live from the row. A Set call followed by the matching Is call returns True
' unless a change handler replaces the value or an exception stops the write, and the members may
' be called in any order. Option Strict Off lets the file use late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull through the DataRow indexer rather than into storage directly, so the
        ''' table's ColumnChanging and ColumnChanged events fire for this column and a handler can
        ''' veto the change by throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIntSector1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIntSector1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. Any other stored value returns False,
        ''' whatever its content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            ' DataRow.IsNull reads the row's default version. That is the proposed value while an
            ' edit begun with BeginEdit is open, and the current value otherwise, so an
            ' uncommitted Set is already visible here.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn)
        End Function
        
        ''' <summary>
        ''' On an Unchanged row the assignment moves RowState to Modified, and an Added row stays
        ''' Added. The earlier value remains readable as the Original version until AcceptChanges is
        ''' called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row whose RowState is Deleted this throws DeletedRowInaccessibleException instead
        ''' of returning, because no current version is left to test. Check RowState first when
        ''' looping over a table that may hold deletions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Throws NoNullAllowedException when the column's AllowDBNull is False, and
        ''' ReadOnlyException when the column is read-only, for example an expression column.
        ''' Callers that clear columns in bulk must be ready for either exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is function checks one column only. To test several columns, a caller combines the
        ''' matching calls, for example IsqCountryIDNull() AndAlso IsStockCurrencyNull(), which is
        ''' True only when both columns hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCountryIDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn)
        End Function
        
        ''' <summary>
        ''' Clearing affects only this column. The other columns of the row and the row's place in
        ''' the table's Rows collection stay as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCountryIDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The DataColumn object is passed rather than a column name, so no lookup by name runs on
        ''' each call. DataRow.IsNull rejects a column from a different table with an
        ''' ArgumentException, so the table field must be the table that owns this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInactiveNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. A value cleared here is therefore
        ''' seen as null by IsNull, by Convert.IsDBNull and by IS NULL tests in DataView filters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInactiveNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this member. To stop inside
        ''' it, place an explicit breakpoint or turn off Just My Code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCycleNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn)
        End Function
        
        ''' <summary>
        ''' When the row is later saved through a DataAdapter, the DBNull written here reaches the
        ''' database as SQL NULL for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCycleNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row fresh from NewRow the column holds its DefaultValue, which is DBNull unless one
        ''' was set. So this returns True until something is assigned, and it can be called on that
        ''' detached row before Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLowCostMVNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn)
        End Function
        
        ''' <summary>
        ''' Inside BeginEdit the DBNull goes into the proposed version and RowChanged fires only at
        ''' EndEdit. CancelEdit discards it, and the earlier value becomes current again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLowCostMVNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the row's in-memory storage is read. No database query runs, so the answer reflects
        ''' the last fill or edit, not the database's present contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListedFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn)
        End Function
        
        ''' <summary>
        ''' RejectChanges after this call restores the value the row had at the last AcceptChanges,
        ''' undoing the clear. AcceptChanges instead makes DBNull the new original value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListedFlagNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIslamicFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn)
        End Function
        
        ''' <summary>
        ''' If the row was Unchanged, table.GetChanges(DataRowState.Modified) includes it after this
        ''' call, and DataSet.HasChanges becomes True. A later save finds the row that way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIslamicFlagNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row filters and Select expressions cannot match DBNull with an equals comparison. They
        ''' need an IS NULL or IsNull(...) test on the column, which selects exactly the rows for
        ''' which this function returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInDate1Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column)
        End Function
        
        ''' <summary>
        ''' A column of any DataType accepts DBNull, so this works the same whatever the column's
        ''' type. Only AllowDBNull and ReadOnly can block it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInDate1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: a row filled by a DataAdapter where this column came back as SQL NULL returns
        ''' True. After any value is assigned to the column it returns False, until the matching Set
        ''' is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKeyInBy1Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column)
        End Function
        
        ''' <summary>
        ''' A cleanup pass can guard the write with the matching Is call, as in If Not
        ''' r.IsKeyInBy1Null() Then r.SetKeyInBy1Null(). This keeps a column that is already empty
        ''' from being written again, which would raise change events and can mark an Unchanged row
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKeyInBy1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only the default version is tested. To learn whether the column was DBNull before
        ''' pending edits, call IsNull with the column and DataRowVersion.Original, which works only
        ''' on a row that has an original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRebatableFlagNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebatableFlagColumn)
        End Function
        
        ''' <summary>
        ''' DataSet and DataTable are safe for concurrent reads only. Calls like this one, which
        ''' write the row, need outside locking when other threads use the same table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRebatableFlagNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebatableFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells "no value" apart from a default-looking value. A row whose column holds 0 returns
        ''' False, and one holding DBNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRebateFeeRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn)
        End Function
        
        ''' <summary>
        ''' WriteXml writes no element for a DBNull column. After this call the row's XML lacks this
        ''' field, and ReadXml brings it back as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRebateFeeRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.RebateFeeRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.ItemArray shows the same state: the entry for this column is DBNull.Value
        ''' exactly when this function returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDSourceNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn)
        End Function
        
        ''' <summary>
        ''' If an expression column in the same table refers to this column, its value is recomputed
        ''' after the change. Dependent computed values can therefore change as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDSourceNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IDSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Has no side effects. No events fire, RowState is untouched and the stored value is not
        ''' converted, so it can be called freely in loops and binding code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerLink1Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column)
        End Function
        
        ''' <summary>
        ''' Primary key columns get AllowDBNull set to False. If this column is part of the table's
        ''' primary key, the call throws NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerLink1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLink1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCode2Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column)
        End Function
        
        ''' <summary>
        ''' A DataView sorted or filtered on this column re-evaluates the row after the change, so a
        ''' bound grid may move or hide it. Inside BeginEdit this happens at EndEdit instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCode2Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetqDerTypeNull() this returns True, and it stays True after
        ''' AcceptChanges. If RejectChanges is called instead, it returns whatever nullness the
        ''' column had at the last AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn)
        End Function
        
        ''' <summary>
        ''' A handler on the table's ColumnChanging event receives DBNull.Value as e.ProposedValue
        ''' and may replace it. When such a handler exists, the stored result is not always DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' It takes no arguments and returns a plain Boolean, so it fits LINQ to DataSet filters,
        ''' e.g. rows.Where(Function(r) Not r.IsqCPCodeNull()).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn)
        End Function
        
        ''' <summary>
        ''' If this column is in the parent key of a DataRelation whose foreign-key constraint is
        ''' enforced, the change follows that constraint's UpdateRule, which can carry the change to
        ''' child rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test here before converting the value. Conversions such as CInt or CDec applied to
        ''' DBNull.Value fail with an InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchangeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchangeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ExchangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Value types such as Integer, Decimal or DateTime have no missing-value marker of their
        ''' own. For such columns this test is the only way to tell an unset field from one that
        ''' holds the type's default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDate1Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDate1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' LINQ to DataSet's Field(Of T?) returns Nothing when this function would return True.
        ''' Field(Of T) with a non-nullable T throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfPriceMultiple1Null() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column)
        End Function
        
        ''' <summary>
        ''' The extension SetField with Nothing also stores DBNull. Both routes leave the column in
        ''' the same state, and this function's route needs no argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfPriceMultiple1Null()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultiple1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiContractMultipleNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn)
        End Function
        
        ''' <summary>
        ''' No value is returned and nothing is caught here. Any exception from the indexer, such as
        ''' NoNullAllowedException or DeletedRowInaccessibleException, reaches the caller with the
        ''' row's stored value not replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiContractMultipleNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iContractMultipleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example for a detached row from NewRow with no DefaultValue on this column: True. After
        ''' the row is filled and added to the table: False if the column got a value, otherwise
        ''' still True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnSpotMthDepNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnSpotMthDepNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpotMthDepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnBackMthDepNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn)
        End Function
        
        ''' <summary>
        ''' A detached row stays Detached after the write. Row-state tracking begins only once the
        ''' row is added to a table's Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnBackMthDepNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnBackMthDepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnSpreadDepNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnSpreadDepNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnSpreadDepColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataTable.ImportRow and DataTable.Copy carry DBNull across unchanged, so the copied row
        ''' gives the same result here as the source row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmnClearingFeeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmnClearingFeeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.mnClearingFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The answer concerns this row only. Finding every row in the table where this column is
        ''' empty needs a loop over Rows or a Select with an IS NULL test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiMaxContractLimitNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiMaxContractLimitNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMaxContractLimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaOptType_PutCallNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn)
        End Function
        
        ''' <summary>
        ''' Writes to this row's own storage only. Other rows, including copies made with ImportRow,
        ''' keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaOptType_PutCallNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_PutCallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaOptType_AENull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaOptType_AENull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaOptType_AEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns only DBNull or not DBNull. To tell a missing value from a value outside an
        ''' expected range, the caller first tests here and then reads and checks the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfStrikePriceNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfStrikePriceNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fStrikePriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaLinkedAssetNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn)
        End Function
        
        ''' <summary>
        ''' Like every Set sub here, it needs no argument and writes the same DBNull object, so
        ''' calling the matching Is function straight afterwards is the usual way to confirm the
        ''' write was not replaced by a ColumnChanging handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaLinkedAssetNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaLinkedAssetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsfIntRateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fIntRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetfIntRateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fIntRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: the Original version holds a value and the caller clears the column. This now
        ''' returns True, while IsNull with DataRowVersion.Original still returns False until
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtLCDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtLCDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtLCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdtNCDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn)
        End Function
        
        ''' <summary>
        ''' When a DataAdapter builds its update from the Original and Current versions, the old
        ''' value from Original and the DBNull from Current are both available for the write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdtNCDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.dtNCDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Boolean result stored in a local goes stale as soon as any code writes this column.
        ''' Call again after edits rather than reusing an earlier answer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvaFloatIndexNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvaFloatIndexNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaFloatIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiFrecuencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn)
        End Function
        
        ''' <summary>
        ''' With Option Strict Off, late-bound callers can reach this sub through an Object
        ''' reference. The write and its checks are the same either way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetiFrecuencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iFrecuencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBasisNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBasisNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The lookup costs the same for every column: one property read on the table field and one
        ''' record read. Repeated calls in tight loops add little overhead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFloatCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFloatCurrencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qFloatCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Gives the same kind of live answer as the other Is functions, read through the same
        ''' table field. It also throws DeletedRowInaccessibleException on a Deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsiCalcMethodNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iCalcMethodColumn)
        End Function
        
    End Class
    
End Class
End Namespace
