' Gives the typed row for the cash-holding select table, nested in the DsProGenBo data set, a
' matching pair of helpers per nullable column: an IsXNull test and a SetXNull routine. Each test
' passes one DataColumn, fetched from the row's table field, to the base DataRow.IsNull, which
' reports whether the row's current or proposed value is DBNull. Each setter writes
' System.Convert.DBNull into that same column through the row indexer. All helpers reach their
' column only through that table field, so the row must belong to the table and the table's
' columns must already be built. Testing first lets callers tell a stored zero from an absent
' value. Clearing marks an Unchanged row as Modified.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Returns True only when CostFC holds DBNull. A new row whose CostFC was never
            ''' assigned and whose column has no DefaultValue gives True; a row with CostFC = 250.00
            ''' gives False. DebuggerNonUserCode makes the debugger step over this body under Just
            ''' My Code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                ' IsNull reads the row's default version: the proposed value while a BeginEdit is
                ' open, otherwise the current value. The answer can therefore change before
                ' EndEdit commits.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears CostFC by storing DBNull. On an Unchanged row, RowState moves to Modified,
            ''' while the Original version keeps the old amount until AcceptChanges or RejectChanges
            ''' runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                ' Writing through the indexer, not raw storage, raises the table's ColumnChanging
                ' and ColumnChanged events. A ColumnChanging handler that throws stops the null
                ' from being stored.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same DBNull test for DevCostFC. On a row already deleted it throws
            ''' DeletedRowInaccessibleException, because a deleted row has no current version to
            ''' inspect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDevCostFCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in DevCostFC. If that column was defined with AllowDBNull = False, the
            ''' table rejects the null with a NoNullAllowedException instead of keeping it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDevCostFCNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DevCostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Status is DBNull. GeneratedCode marks the member as tool output, so
            ''' analyzers treat it as generated rather than hand-written.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStatusNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn)
            End Function
            
            ''' <summary>
            ''' Nulls Status. Calling it twice is harmless: the second call stores DBNull over
            ''' DBNull and leaves IsStatusNull True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStatusNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StatusColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when BookValue has no value. For example, BookValue = 1500.25 gives False;
            ''' after SetBookValueNull the same row gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn)
            End Function
            
            ''' <summary>
            ''' Sets BookValue to DBNull; the earlier amount stays reachable only through the
            ''' Original row version until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValueNull()
                ' On a Detached row (created but not yet added), the write only changes the row's
                ' proposed data; no table-level constraint check runs until the row is added.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests BookValue1Int, a column separate from BookValue; nulling one does not affect
            ''' the other's result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValue1IntNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn)
            End Function
            
            ''' <summary>
            ''' Clears BookValue1Int. Expression columns that read it are recomputed by the table,
            ''' so their values may become DBNull too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValue1IntNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BookValue1IntColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for MarketValueSC. A stored 0 is a real value, so a position valued at 0
            ''' returns False, not True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to MarketValueSC. On a row marked Added, RowState stays Added rather
            ''' than becoming Modified.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks MarketValueFC for DBNull. The column comes from the table field, so a row
            ''' whose table has lost that column fails with ArgumentException inside IsNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Nulls MarketValueFC; like every setter here it goes through the indexer and so fires
            ''' the column change events once per call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when RefMarketValueFC is DBNull; evaluated against the proposed value if the
            ''' row is mid-edit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRefMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Clears RefMarketValueFC. Inside a BeginEdit block, the change is held as a proposed
            ''' value and CancelEdit restores the previous amount.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRefMarketValueFCNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RefMarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for LastMarketValue, independent of the other market value columns
            ''' above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastMarketValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn)
            End Function
            
            ''' <summary>
            ''' Sets LastMarketValue to DBNull. A read-only column would refuse this write with a
            ''' ReadOnlyException once the row is attached to its table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastMarketValueNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LastMarketValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns whether ExchgRate is missing. For instance, ExchgRate = 1.35 gives False;
            ''' the same row after SetExchgRateNull gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateNull() As Boolean
                ' IsNull only inspects the stored object; it does not compare numbers, so 0 and
                ' 1.0 both count as present.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in ExchgRate. Code that multiplies by this rate should check
            ''' IsExchgRateNull first, since DBNull carries no number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExchgRateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for UnrealisedGainsStock.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn)
            End Function
            
            ''' <summary>
            ''' Clears UnrealisedGainsStock. The related DRGainsStock and CRGainsStock columns are
            ''' left untouched and must be cleared on their own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsStockNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when DRGainsStock holds DBNull in the row's default version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn)
            End Function
            
            ''' <summary>
            ''' Nulls DRGainsStock only; callers that clear a whole group of gains columns need one
            ''' call per column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRGainsStockNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether CRGainsStock is DBNull; a negative amount such as -42.10 is still a
            ''' value and gives False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into CRGainsStock through the indexer, firing ColumnChanging before
            ''' the store and ColumnChanged after it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRGainsStockNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for UnrealisedGainsExchg, separate from the Stock-suffixed column of
            ''' similar name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn)
            End Function
            
            ''' <summary>
            ''' Clears UnrealisedGainsExchg; the row's Original version keeps the former amount
            ''' until changes are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsExchgNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.UnrealisedGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks DRGainsExchg for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in DRGainsExchg. If the row was deleted beforehand, the write throws
            ''' DeletedRowInaccessibleException instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRGainsExchgNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when CRGainsExchg is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn)
            End Function
            
            ''' <summary>
            ''' Sets CRGainsExchg to DBNull. An Unchanged row becomes Modified, so GetChanges will
            ''' include it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRGainsExchgNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for ValGains; a zero gain returns False because 0 is stored as a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGainsNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn)
            End Function
            
            ''' <summary>
            ''' Clears ValGains. Expression columns of the table that depend on it are re-evaluated
            ''' after the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGainsNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValGainsColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether CheckValReturn is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCheckValReturnNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn)
            End Function
            
            ''' <summary>
            ''' Nulls CheckValReturn; repeated calls leave the same DBNull and still raise the
            ''' change events each time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCheckValReturnNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CheckValReturnColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when Ratio has no value. For example, Ratio = 0.25 gives False; a row where it
            ''' was never filled and has no default gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRatioNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in Ratio. Any division by this field elsewhere must test IsRatioNull
            ''' first, since DBNull cannot be converted to a number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRatioNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.RatioColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for PriceCurr.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceCurrNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn)
            End Function
            
            ''' <summary>
            ''' Clears PriceCurr. If a unique or foreign-key constraint covers this column, the
            ''' table checks the constraint against the new null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceCurrNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PriceCurrColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks whether PurchaseYTM is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' Sets PurchaseYTM to DBNull without touching ValueYTM; the two are cleared
            ''' independently.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when ValueYTM is DBNull in the default version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueYTMNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into ValueYTM via the indexer, so the table's change events see the
            ''' old and the proposed value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueYTMNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ValueYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for AccruedInterest; a stored 0.00 returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Clears AccruedInterest. The DRAccruedInt and CRAccruedInt columns keep their values
            ''' unless nulled separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether DRAccruedInt is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRAccruedIntNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in DRAccruedInt. Inside an open edit the change stays proposed until
            ''' EndEdit, and CancelEdit drops it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRAccruedIntNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAccruedIntColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when CRAccruedInt has no value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRAccruedIntNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn)
            End Function
            
            ''' <summary>
            ''' Nulls CRAccruedInt; a non-nullable column definition would make this throw
            ''' NoNullAllowedException instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRAccruedIntNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAccruedIntColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for AmortAccreation, spelled as the table column accessor spells it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn)
            End Function
            
            ''' <summary>
            ''' Clears AmortAccreation. DRAmortAccre and CRAmortAccre are distinct columns with
            ''' their own helpers below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks DRAmortAccre for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Sets DRAmortAccre to DBNull through the indexer, moving an Unchanged row to
            ''' Modified.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRAmortAccreNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRAmortAccreColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when CRAmortAccre is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in CRAmortAccre; the earlier amount survives only in the Original
            ''' version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRAmortAccreNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRAmortAccreColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for Diminution; a stored 0 gives False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn)
            End Function
            
            ''' <summary>
            ''' Clears Diminution only, not its DR and CR counterparts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDiminutionNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DiminutionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether DRDiminution is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into DRDiminution, firing the table's column change events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRDiminutionNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when CRDiminution holds no value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn)
            End Function
            
            ''' <summary>
            ''' Nulls CRDiminution; on a deleted row this throws DeletedRowInaccessibleException
            ''' rather than writing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRDiminutionNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for qBankAccNo, named exactly as the table accessor names it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqBankAccNoNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn)
            End Function
            
            ''' <summary>
            ''' Clears qBankAccNo. If a relation or unique constraint includes this column, the null
            ''' is checked against it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqBankAccNoNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks qIntSector for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn)
            End Function
            
            ''' <summary>
            ''' Sets qIntSector to DBNull via the indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIntSectorNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when qRank is DBNull; a rank stored as 0 is a value and gives False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRankNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qRank. Sorting a DataView on this column places DBNull rows before
            ''' valued ones in ascending order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRankNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Board is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBoardNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn)
            End Function
            
            ''' <summary>
            ''' Clears Board. An Unchanged row becomes Modified and appears in GetChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBoardNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' DBNull test for CloseCycle.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCloseCycleNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn)
            End Function
            
            ''' <summary>
            ''' Nulls CloseCycle; calling it again keeps DBNull and raises the change events once
            ''' more.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCloseCycleNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when LCD is DBNull in the default version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into LCD; during BeginEdit the write stays proposed until EndEdit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks NCD for DBNull, independent of LCD.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in NCD through the indexer, which runs the table's nullability and
            ''' constraint checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether BndCalc_c is DBNull, using the name exactly as the column accessor
            ''' has it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBndCalc_cNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn)
            End Function
            
            ''' <summary>
            ''' Clears BndCalc_c. Expression columns reading it are recomputed by the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBndCalc_cNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True when ExFaceValue holds DBNull. For example, ExFaceValue = 1000 gives False,
            ''' while a row where the column is unset and has no default gives True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
