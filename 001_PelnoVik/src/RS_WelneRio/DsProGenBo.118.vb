Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Both attributes mark generated code. With Just My Code turned on, the debugger steps
            ''' over this method instead of into it, and analysis tools that honour
            ''' GeneratedCodeAttribute can treat it as tool output. Every method and property below
            ''' carries the same pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                ' Convert.DBNull is DBNull.Value, so this stores a database null, not Nothing. The
                ' column's Is...Null check then returns True, and reading the column's value gives
                ' DBNull until a value is assigned again.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.ParcelIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pair this check with the matching Set method. After SetqMasterIDNull,
            ''' IsqMasterIDNull returns True, and assigning any non-null value afterwards makes it
            ''' return False again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' IsNull examines the row's current value for this column and returns True for
                ' DBNull. An empty string or a zero is a real value, so for those it returns
                ' False.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Inside a BeginEdit block the DBNull goes into the row's proposed version.
            ''' IsqMasterIDNull therefore reports True before EndEdit, and CancelEdit brings the
            ''' earlier value back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' The remaining Is...Null and Set...Null pairs in this class all follow the
                ' ParcelID and qMasterID pattern, one pair per column. Each pair reads or writes
                ' through the same cached table field, so the row must belong to that table.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsPurchaseDateNull only reads the row. It raises no column events and leaves
            ''' RowState alone, so it can be called as often as needed before the date is read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                ' The check reads the row's default version: the proposed value while an edit is
                ' open, otherwise the current one. On a row that has been deleted there is no such
                ' version, and the call throws DeletedRowInaccessibleException instead of
                ' returning.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn)
            End Function
            
            ''' <summary>
            ''' Storing DBNull takes the same path as any other assignment. ColumnChanging and
            ''' ColumnChanged fire with DBNull as the proposed value, and a ColumnChanging handler
            ''' can still change or reject it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseDateNull()
                ' On an Unchanged row this makes RowState Modified, while the Original version
                ' keeps the old date. AcceptChanges makes the null the original value, and
                ' RejectChanges restores the old date.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' As with PurchaseDate, True here means the cell holds DBNull. It never means that a
            ''' default or minimum date is stored there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueDateNull() As Boolean
                ' The DataColumn overload of IsNull is used, so no lookup by column name happens
                ' on each call.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn)
            End Function
            
            ''' <summary>
            ''' If the column's AllowDBNull is False, this assignment is refused with
            ''' NoNullAllowedException. The method only succeeds on columns that accept nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before using the maturity date. A date that was set and later cleared by
            ''' SetMaturityDateNull reads as null from then on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' If the column has been made ReadOnly, the write throws ReadOnlyException and the
            ''' cell keeps its previous value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MaturityDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: for a row loaded with DBNull in qFundCode this returns True. Once the cell
            ''' is given any string, even a single space, it returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' On a deleted row the write throws DeletedRowInaccessibleException. The values of
            ''' such a row can only be read through its Original version.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before treating the cell as text. The cell holds either a DBNull object or
            ''' a String, and code that casts it to String will see the difference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' Any ColumnChanging or ColumnChanged handler attached to the table runs before this
            ''' method returns. Work done in those handlers is therefore part of the call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: given two rows, one with DBNull in qStockCode and one holding a code, this
            ''' check separates them without reading or converting either value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' On an Added row, clearing the value leaves RowState as Added. Only an Unchanged row
            ''' moves to Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only the cell's value is tested here. The column's DefaultValue is used when a new
            ''' row is created, so a cell cleared later stays DBNull even if the column has a
            ''' default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' The row then appears in the table's GetChanges result as a modified row, even if
            ''' clearing this value is the only change made to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UnitFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Convert.IsDBNull applied to the current cell value gives the same answer as this
            ''' method outside an open edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn)
            End Function
            
            ''' <summary>
            ''' After this call the row's ItemArray holds DBNull.Value at this column's position.
            ''' Code that copies rows through ItemArray carries the null across.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This check and IsCostSCNull are independent, so a row can report one cost column as
            ''' null and the other as filled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' Worked trace: a cell holding 250 reports False from IsCostFCNull. After
            ''' SetCostFCNull it reports True, and the Original version still returns 250 until
            ''' AcceptChanges runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.CostFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A DataView whose RowFilter is "Status IS NULL" picks the row up once SetStatusNull
            ''' runs, because views over the table follow changes to its rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStatusNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn)
            End Function
            
            ''' <summary>
            ''' When the DataSet is saved with WriteXml, a DBNull cell produces no element for this
            ''' column, so readers of that XML find the field absent rather than empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStatusNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.StatusColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsBookValueNull and IsBookValue1IntNull each test only their own column, so a null
            ''' in one says nothing about the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn)
            End Function
            
            ''' <summary>
            ''' Calling this on a cell that is already DBNull leaves it DBNull. The assignment still
            ''' goes through the indexer and its events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValueNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: after SetBookValue1IntNull, DataTable.Select with the filter "BookValue1Int
            ''' IS NULL" includes this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValue1IntNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the cell while an edit is open affects only the proposed version. EndEdit
            ''' commits the null, and CancelEdit discards it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValue1IntNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.BookValue1IntColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This check and IsNewMarketValueSCNull test different columns, so each must be
            ''' checked before its own value is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn)
            End Function
            
            ''' <summary>
            ''' Setting DBNull raises the same table events as storing a number, so handlers that
            ''' react to this column's changes also run when it is cleared.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull yields True. A negative or zero amount in the cell is reported as
            ''' present.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' RejectChanges on the table after this call puts back the value that was last
            ''' accepted, because only the current version has been overwritten.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.MarketValueFCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This reads the current cell only, never the Original version. A value that was null
            ''' before the last AcceptChanges but has since been filled reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastMarketValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn)
            End Function
            
            ''' <summary>
            ''' This write follows the same AllowDBNull and ReadOnly rules as every other Set...Null
            ''' method here, so it can throw NoNullAllowedException or ReadOnlyException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastMarketValueNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LastMarketValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a freshly loaded row where AccruedInterest was null returns True here, and
            ''' still returns True after unrelated columns of the row are changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' After this call the row's RowState reflects the change, and the DataSet's HasChanges
            ''' returns True if it did not already.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.AccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' LCD is used here exactly as the column name stands, and the null test is the same as
            ''' for every other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn)
            End Function
            
            ''' <summary>
            ''' If the column is part of a unique constraint or a relation, those rules are checked
            ''' on this assignment as on any other, so the call can throw a constraint exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.LCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsNCDNull and IsLCDNull test separate columns, and neither result implies the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNCDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn)
            End Function
            
            ''' <summary>
            ''' The cell keeps DBNull until a value is written to it. Later reads through the
            ''' indexer return DBNull.Value, which must not be cast to a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNCDNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NCDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A flag column still has three states here: DBNull, which gives True, and the two
            ''' stored values, which both give False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUTFlagNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn)
            End Function
            
            ''' <summary>
            ''' To make a flag missing rather than false, use this method. Storing False or zero
            ''' leaves IsUTFlagNull returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUTFlagNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.UTFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a cell holding 0.0425 reports False, and only after SetPurchaseYTMNull does
            ''' it report True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' Like the other setters, this one writes through the default version. Inside an open
            ''' edit the change stays proposed until EndEdit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PurchaseYTMColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True means only that the cell is DBNull. An empty string stored in this column
            ''' reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceCurrNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn)
            End Function
            
            ''' <summary>
            ''' Row-level errors are not touched by this call, so a RowError text or column errors
            ''' set earlier remain on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceCurrNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.PriceCurrColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsTTLUnitNull and IsTotalFreezeUnitNull are separate checks on separate columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTTLUnitNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the cell raises the table's column change events with DBNull as the
            ''' proposed value, which handlers see through their event arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTTLUnitNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TTLUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A null here says nothing about MarketValueSC or MarketValueFC. Each of the three
            ''' columns is tested on its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNewMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn)
            End Function
            
            ''' <summary>
            ''' On an Unchanged row, this call alone is enough to make the row count as modified for
            ''' GetChanges and HasChanges.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNewMarketValueSCNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.NewMarketValueSCColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: after SetTotalFreezeUnitNull this returns True, and assigning 0 afterwards
            ''' makes it return False while the stored number is zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn)
            End Function
            
            ''' <summary>
            ''' The write can fail with NoNullAllowedException, ReadOnlyException or
            ''' DeletedRowInaccessibleException, depending on the column's settings and the row's
            ''' state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalFreezeUnitNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.TotalFreezeUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The test reads the same cached table field as every method above, so it returns a
            ''' result only for rows of the table that field refers to.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqInvTypeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn)
            End Function
            
            ''' <summary>
            ''' This is the last of the Set...Null methods in this class. Like the others, it
            ''' changes only its own cell and leaves every other column of the row unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqInvTypeNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStock.qInvTypeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which only a DataTable
            ''' supplies. Code outside this assembly gets new rows from the owning table instead of
            ''' constructing them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' This call must come first, because Me.Table is only available once the base
                ' DataRow has been built from the builder.
                MyBase.New(rb)
                ' The cast throws InvalidCastException unless the row's table is a
                ' pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable. Rows of this class therefore
                ' come only from that table. The field is set once, here, and every property below
                ' reads its DataColumn through it.
                Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetCashHoldingSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' Integer cannot hold null, so a read through this property has two outcomes: the
            ''' stored number or an exception. DBNull cannot be observed through it without
            ''' catching.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    ' Only the read and the cast sit inside the Try. Exceptions other than
                    ' InvalidCastException pass to the caller unchanged.
                    Try 
                        ' A DBNull cell makes this cast throw InvalidCastException. The catch
                        ' turns it into a StrongTypingException and keeps the original as the
                        ' inner exception. If the row has been deleted, the indexer throws
                        ' DeletedRowInaccessibleException before any cast, and this catch does not
                        ' intercept it.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' The message is fixed text naming the column and the table. The inner
                        ' exception holds the actual cast failure and is the more exact record of
                        ' what was in the cell.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterFlag' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele" &
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0, not DBNull. Any assignment goes through the
                    ' column's data type conversion and constraints and raises the table's column
                    ' change events, so it can throw or run event handlers.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate all follow this read and
            ''' write pattern for Date columns. Only the column and the message text differ.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' Reads and writes use the row's default version. During BeginEdit the getter
                    ' returns the proposed date, not the one last accepted.
                    Try 
                        ' Date is a value type and cannot hold null. A DBNull HistoryDate reaches
                        ' the caller only as the StrongTypingException below, never as a default
                        ' date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler for
                        ' DataException also catches this DBNull case.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'HistoryDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele" &
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing from Visual Basic stores Date's default, 1 January 0001 at
                    ' midnight, and not DBNull. After that the column reads back as that date and
                    ' counts as not null.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID, qProductType, qFundCode and qStockCode are the String properties of this
            ''' row and share one pattern. The getter throws on DBNull, and the setter passes its
            ''' value to the row indexer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        ' Visual Basic's conversion of DBNull to String throws instead of
                        ' returning an empty string. A null text column therefore lands in the
                        ' catch below just like a null number or date.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split across two literals joined with &, and the split
                        ' falls inside the table name. The joined message still contains the whole
                        ' name, so a search for it in logged messages matches.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec" &
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A string assignment is stored as given. Whether a value longer than the
                    ' column's MaxLength is rejected depends on how the column is defined, which
                    ' this row does not check.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A value read from this property can be passed back to its setter as is. The round
            ''' trip fails only when the cell starts as DBNull, because the read throws first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Try 
                        ' A null qProductType also throws StrongTypingException here, so a missing
                        ' value cannot be mistaken for an empty one.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel" &
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing qProductType on an Unchanged row moves it to Modified and keeps the
                    ' prior text as the Original version, which GetChanges and RejectChanges rely
                    ' on.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The getter and setter are not symmetric for missing values. DBNull can be read only
            ''' as an exception, and a Date can never be DBNull, so nothing written through this
            ''' property reads back as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        ' This behaves like HistoryDate: a DBNull purchase date reaches the caller
                        ' only as a StrongTypingException, since Date has no null.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel" &
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 1 January 0001, which later reads back as a real
                    ' purchase date rather than as a missing one.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: in a row where MarketValueDate holds DBNull and PurchaseDate holds a date,
            ''' PurchaseDate reads normally while this getter throws. Each property succeeds or
            ''' fails on its own cell only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Try 
                        ' CType from Object to Date goes through the Visual Basic runtime
                        ' conversion, which raises InvalidCastException for DBNull. That is the
                        ' exception the catch below relies on.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The message names the column and the table but not the row. To find
                        ' which row failed, a caller must catch the exception where it still holds
                        ' the row reference.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MarketValueDate' in table 'pvLorvoVexPositionMstHstGetCashHoldin" &
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 1 January 0001 here too. Code comparing market
                    ' value dates would treat that as the earliest possible date rather than as
                    ' absent.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A StrongTypingException from this getter does not change the row. Setting
            ''' MaturityDate to a real value afterwards makes later reads succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' A missing maturity date surfaces as a StrongTypingException. Callers
                        ' that allow cash without a maturity must catch it or avoid reading the
                        ' property.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel" &
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A write to a ReadOnly column throws ReadOnlyException here, and a
                    ' ColumnChanging handler can reject the date. In both cases the stored date
                    ' stays in place.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Comparing the result with an empty string cannot detect a missing fund code, because
            ''' a missing code never reaches the comparison: the getter throws first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        ' A null fund code throws rather than returning an empty string. The empty
                        ' string and a null fund code stay distinguishable only through that
                        ' exception.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec" &
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing qFundCode raises ColumnChanging and ColumnChanged on the table, so
                    ' any handler that checks fund codes runs as part of this assignment.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When the DataSet is saved with WriteXml, a row whose qStockCode is DBNull produces
            ''' no element for it, while an empty string produces an empty element.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        ' A null qStockCode follows the same rule as qFundCode: the read throws
                        ' StrongTypingException instead of returning an empty string.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec" &
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After this assignment, reading qStockCode returns the new text, including
                    ' during an open edit, because both accessors use the row's default version.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qStockCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
