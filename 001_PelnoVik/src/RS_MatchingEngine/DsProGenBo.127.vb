' Adds a pair of members to the typed row class for one result table of the dataset, for each
' nullable column: a function that reports whether the column holds DBNull, and a sub that stores
' DBNull in it. Both members of a pair get the DataColumn from the row's table field and pass it
' to the DataRow base class, so the test and the write act on the same column of the same table.
' The row shares its storage, row versions and change tracking with the DataTable it belongs to,
' so every clear made here is tracked like any other edit. Test a column with its Is...Null
' function before converting its value, because DBNull does not convert to a number or a date.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' Returns True only when qStockCode holds DBNull in the row's current data. A stored zero
        ''' or any other real value returns False, so use this check rather than comparing values to
        ''' find a missing entry.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' The column object comes from the row's own table field, so the check needs no lookup
            ' by name or ordinal and cannot pick up a same-named column of another table.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qStockCode by storing DBNull through the row indexer. This raises the table's
        ''' ColumnChanging and ColumnChanged events and moves an attached Unchanged row to Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' System.Convert.DBNull is the single DBNull.Value instance, so a later
            ' IsqStockCodeNull call on this row returns True.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetParcelIDNull below. Both reach ParcelID through the same table field, so
        ''' what one writes is what the other reads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelIDNull() As Boolean
            ' Call this before converting ParcelID to a number or date, since converting
            ' DBNull.Value that way throws InvalidCastException.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn)
        End Function
        
        ''' <summary>
        ''' If the column's AllowDBNull is False, this assignment throws NoNullAllowedException and
        ''' the old value stays in the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelIDNull()
            ' On a row not yet added to its table, the DBNull is stored but RowState stays
            ' Detached. On an attached Unchanged row, RowState becomes Modified.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: a row loaded with UnitFaceValue equal to 0 returns False here, and returns True
        ''' only after SetUnitFaceValueNull has run on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            ' DataRow.IsNull reads the row's default version, so between BeginEdit and EndEdit it
            ' reports on the proposed value rather than the committed one.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull is only proposed. CancelEdit drops it, and EndEdit
        ''' commits it and checks constraints at that point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            ' After this write, RejectChanges on the row restores the value it held at the last
            ' AcceptChanges, which undoes the clear.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Applies the same DBNull test to CostSC. No default or fallback value is substituted when
        ''' the column is null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostSCNull() As Boolean
            ' Passing the DataColumn instead of a column name keeps the test on the same field
            ' even if the table's column order changes.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn)
        End Function
        
        ''' <summary>
        ''' Clears CostSC. If the column is marked ReadOnly, this assignment throws
        ''' ReadOnlyException instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostSCNull()
            ' Any handler on the table's ColumnChanging event sees DBNull as the proposed value
            ' and can throw to stop the write.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CostFC is tested separately from CostSC. A row can hold a value in one and DBNull in the
        ''' other, so each column needs its own check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostFCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn)
        End Function
        
        ''' <summary>
        ''' After this clear, the row counts as changed and appears in the DataTable's GetChanges
        ''' result until AcceptChanges is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostFCNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports the null state of DevCostFC only and says nothing about the other cost columns
        ''' of the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDevCostFCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn)
        End Function
        
        ''' <summary>
        ''' Calling this on a row marked Deleted throws DeletedRowInaccessibleException, because a
        ''' deleted row's current values cannot be written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDevCostFCNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull in Status. An empty or zero status value counts as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            ' When the table is filled from a database query, a database NULL in this field
            ' arrives as DBNull and makes this return True.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn)
        End Function
        
        ''' <summary>
        ''' Calling this when Status already holds DBNull changes no data, but the write still goes
        ''' through the indexer and its column-change events.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests BookValue for DBNull, so code that sums book values can skip null rows instead of
        ''' converting them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBookValueNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears BookValue through the indexer, so DataViews and bound controls on this table see
        ''' the change through the table's events.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBookValueNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests BookValue1Int separately from BookValue. A value in one column does not imply a
        ''' value in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBookValue1IntNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in BookValue1Int. Any unique constraint or relation that involves the
        ''' column is checked when the change is committed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBookValue1IntNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether MarketValueSC holds DBNull. The check reads only this row and does not
        ''' touch the database.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueSCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn)
        End Function
        
        ''' <summary>
        ''' Clears MarketValueSC. The previous value stays available through the row's Original
        ''' version until AcceptChanges is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueSCNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests MarketValueFC independently of MarketValueSC, so a row can report a value in one
        ''' and a null in the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in MarketValueFC. With EnforceConstraints off on the dataset, constraint
        ''' checks wait until it is turned back on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull in RefMarketValueFC. A value of 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRefMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn)
        End Function
        
        ''' <summary>
        ''' Clears RefMarketValueFC through the same indexer path as the other setters, with the
        ''' same events and row-state change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRefMarketValueFCNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks LastMarketValue before it is read. The result reflects the proposed value while
        ''' an edit is open on the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastMarketValueNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn)
        End Function
        
        ''' <summary>
        ''' Clears LastMarketValue. CancelEdit undoes it if it was made inside a BeginEdit block.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastMarketValueNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests ExchgRate for DBNull. Check this before dividing or multiplying by the rate, since
        ''' DBNull cannot take part in arithmetic.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExchgRateNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ExchgRate. Only this row changes, and other rows that hold the same
        ''' rate keep their values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExchgRateNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether UnrealisedGainsStock is DBNull. A negative or zero gain counts as a
        ''' present value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn)
        End Function
        
        ''' <summary>
        ''' Clears UnrealisedGainsStock. The DRGainsStock and CRGainsStock columns are left as they
        ''' are and need their own setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsStockNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports the null state of DRGainsStock alone. It does not check whether CRGainsStock is
        ''' set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to DRGainsStock through the indexer. This throws if the column does not
        ''' allow nulls.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRGainsStockNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests CRGainsStock for DBNull, independently of the DRGainsStock check above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn)
        End Function
        
        ''' <summary>
        ''' Clears CRGainsStock. Because RowState changes, the cleared row appears in GetChanges
        ''' until AcceptChanges is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRGainsStockNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when UnrealisedGainsExchg holds DBNull. This column is separate from
        ''' UnrealisedGainsStock.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn)
        End Function
        
        ''' <summary>
        ''' Clears UnrealisedGainsExchg only. The other gain columns of the row keep their values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsExchgNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests DRGainsExchg for DBNull using the column object from the row's table field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in DRGainsExchg. Handlers on the table's column-change events run before
        ''' and after the write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRGainsExchgNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether CRGainsExchg is DBNull. A value of 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn)
        End Function
        
        ''' <summary>
        ''' Clears CRGainsExchg. RejectChanges on the row restores its last accepted value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRGainsExchgNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests ValGains for DBNull. Use it before adding ValGains to a total, because a null
        ''' cannot be converted to a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValGainsNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to ValGains. On a detached row the value is stored without any change to
        ''' RowState.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValGainsNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when CheckValReturn holds DBNull, not when it holds a false-like or
        ''' zero value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCheckValReturnNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn)
        End Function
        
        ''' <summary>
        ''' Clears CheckValReturn through the indexer and is subject to the column's AllowDBNull and
        ''' ReadOnly settings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCheckValReturnNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Ratio for DBNull. Check before dividing by it, since DBNull cannot be converted to
        ''' a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatioNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Ratio. A later IsRatioNull call returns True until another value is
        ''' assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatioNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether PriceCurr holds DBNull. The check says nothing about whether a stored
        ''' value is valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceCurrNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn)
        End Function
        
        ''' <summary>
        ''' Clears PriceCurr. If this happens inside BeginEdit, the change stays proposed until
        ''' EndEdit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceCurrNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PurchaseYTM on its own. ValueYTM below has its own check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to PurchaseYTM. The value from the last AcceptChanges remains in the
        ''' Original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether ValueYTM is DBNull, independently of PurchaseYTM.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValueYTMNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn)
        End Function
        
        ''' <summary>
        ''' Clears ValueYTM through the indexer. This throws DeletedRowInaccessibleException if the
        ''' row has been deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValueYTMNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests AccruedInterest for DBNull. The DR and CR accrued interest columns below are
        ''' checked separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AccruedInterest only. DRAccruedInt and CRAccruedInt are not changed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether DRAccruedInt holds DBNull, using the row's default version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRAccruedIntNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn)
        End Function
        
        ''' <summary>
        ''' Clears DRAccruedInt. The row moves to Modified if it was Unchanged and attached to its
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRAccruedIntNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests CRAccruedInt for DBNull. A value of 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRAccruedIntNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to CRAccruedInt through the same indexer path, with the same events and
        ''' constraint rules, as the other setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRAccruedIntNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when AmortAccreation holds DBNull. The name is used exactly as the column
        ''' declares it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Clears AmortAccreation. DRAmortAccre and CRAmortAccre keep their values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests DRAmortAccre for DBNull, independently of AmortAccreation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in DRAmortAccre. A ColumnChanging handler can reject the change by
        ''' throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRAmortAccreNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether CRAmortAccre holds DBNull in the row's current or proposed data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn)
        End Function
        
        ''' <summary>
        ''' Clears CRAmortAccre. CancelEdit or RejectChanges can undo it, depending on whether an
        ''' edit is open.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRAmortAccreNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Diminution for DBNull. A zero diminution returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to Diminution only. DRDiminution and CRDiminution need their own setters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDiminutionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns whether DRDiminution is DBNull, using the DataColumn object rather than a name
        ''' lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDRDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn)
        End Function
        
        ''' <summary>
        ''' Clears DRDiminution. This throws NoNullAllowedException if the column's AllowDBNull is
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDRDiminutionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests CRDiminution for DBNull, separately from DRDiminution.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCRDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CRDiminution. The change shows in GetChanges until the row's changes
        ''' are accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCRDiminutionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether qBankAccNo holds DBNull. A blank text value counts as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqBankAccNoNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn)
        End Function
        
        ''' <summary>
        ''' Clears qBankAccNo through the indexer. The earlier value stays in the Original version
        ''' until AcceptChanges.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqBankAccNoNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests qIntSector for DBNull. The result depends only on this row's data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIntSectorNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to qIntSector. A ReadOnly column would make this throw ReadOnlyException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIntSectorNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when qRank holds DBNull. A rank of 0 returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqRankNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn)
        End Function
        
        ''' <summary>
        ''' Clears qRank. While the row is detached its RowState stays Detached, and once attached
        ''' it becomes Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqRankNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Board for DBNull. This is the last column pair for this row type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBoardNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Board through the row indexer, which raises the column-change events
        ''' and marks an attached Unchanged row as Modified, like every other setter here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBoardNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BoardColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
