' Gives each row of the spGetMissOutMaturedCshHoldingToGenerateMaturity table a pair of helpers
' per column. One is an Is...Null function that asks DataRow.IsNull whether the cell holds DBNull.
' The other is a Set...Null sub that writes System.Convert.DBNull, the same object as
' DBNull.Value, into that cell through the row's column indexer. Every helper reaches its column
' through the row's tablespGetMissOutMaturedCshHoldingToGenerateMaturity reference, so the column
' it passes belongs to the row's own table, and a Set...Null call makes the matching Is...Null
' return True until another value is written. The helpers keep no state of their own; all values
' live in the DataRow's record storage.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this helper, so stepping into a
            ''' null write does not stop inside it. After this runs, a check on the MaturityDate
            ''' column reports True until a real date is written back.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events with DBNull as the proposed value. A row that was Unchanged becomes
                ' Modified, so RejectChanges brings the old date back and AcceptChanges makes the
                ' null the new original.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the qFundCode cell holds DBNull. A new row that never had
            ''' this column set holds the column's DefaultValue, which is DBNull unless the column
            ''' defines another default, so it reports True in that default case.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' IsNull(DataColumn) reads the row's default version. Between BeginEdit and
                ' EndEdit that is the proposed value, so a SetqFundCodeNull made inside the edit
                ' is already visible here.
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Use this rather than writing zero or another placeholder when the fund code must
            ''' read as absent, because only DBNull makes IsqFundCodeNull return True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' If the column's AllowDBNull is False, DataRow rejects this write with
                ' NoNullAllowedException instead of clearing the cell.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null here. A cell holding zero or False is a stored value and
            ''' reports False, so callers cannot use this check to detect a zeroed stock code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears just the qStockCode cell; every Set...Null helper touches exactly one column,
            ''' so the fund code and other cells of the row keep their values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: a row whose ParcelID cell holds 0 returns False here; after SetParcelIDNull
            ''' the same row returns True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' The write goes to the current record of the row. The Original version still holds
            ''' the previous ParcelID until AcceptChanges runs, so both values can be compared
            ''' before changes are committed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before relying on a face value in arithmetic, since a DBNull cell carries
            ''' no number to compute with.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn)
            End Function
            
            ''' <summary>
            ''' Calling this twice leaves the same DBNull in place; the second call changes no
            ''' value, though it still passes through the row's normal write path.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' CostSC and CostFC are separate columns with separate checks. A True here says
            ''' nothing about the CostFC cell, which IsCostFCNull must test on its own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostSCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn)
            End Function
            
            ''' <summary>
            ''' For a row still Detached (created but not added to the table) the null is stored and
            ''' RowState stays Detached. Only rows already in the table move to Modified.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostSCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads the CostFC cell of the same row and table; the result depends on no other
            ''' column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCostFCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn)
            End Function
            
            ''' <summary>
            ''' A row that was Added stays Added after this write. Only Unchanged rows switch to
            ''' Modified, which is what GetChanges(DataRowState.Modified) later picks up.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCostFCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the DevCostFC cell holds DBNull in the row's default version.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDevCostFCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn)
            End Function
            
            ''' <summary>
            ''' Any ColumnChanging handler on the table runs before the value is stored. A handler
            ''' that throws stops the write, and DevCostFC keeps its old value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDevCostFCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Status is tested like every other column here: DBNull gives True, and any stored
            ''' value gives False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStatusNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn)
            End Function
            
            ''' <summary>
            ''' If the Status column is read-only, for example an expression column, DataRow refuses
            ''' the write with ReadOnlyException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStatusNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' BookValue and BookValue1Int are distinct columns. This call tests only BookValue, so
            ''' a row can have one null and the other filled.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValueNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears BookValue alone; BookValue1Int is left as it was and needs
            ''' SetBookValue1IntNull to be cleared.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValueNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: for a row with BookValue = 100 and BookValue1Int holding DBNull,
            ''' IsBookValueNull returns False and this returns True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBookValue1IntNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBookValue1IntNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' MarketValueSC and MarketValueFC are tested one column at a time; a True here does
            ''' not imply the FC value is absent too.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueSCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn)
            End Function
            
            ''' <summary>
            ''' After this write, HasVersion(DataRowVersion.Original) still holds for a row loaded
            ''' from the table, so the previous market value stays readable through the Original
            ''' version until AcceptChanges.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueSCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull in MarketValueFC; a stored zero is a value and returns
            ''' False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueFCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' RefMarketValueFC is a column of its own, separate from MarketValueFC; clearing or
            ''' filling one leaves this result unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRefMarketValueFCNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in RefMarketValueFC only; the market value columns above keep their
            ''' contents.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRefMarketValueFCNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when LastMarketValue holds DBNull in the default version, which during
            ''' an edit is the proposed value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsLastMarketValueNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn)
            End Function
            
            ''' <summary>
            ''' A ColumnChanged handler sees DBNull as the new value for LastMarketValue once this
            ''' write completes.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetLastMarketValueNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before using ExchgRate as a multiplier or divisor, since a DBNull cell
            ''' holds no rate to compute with.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn)
            End Function
            
            ''' <summary>
            ''' Clearing the rate does not clear any FC or SC amounts in the row; each of those
            ''' cells has its own Set...Null helper.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The three stock gain columns (UnrealisedGainsStock, DRGainsStock, CRGainsStock) each
            ''' have their own check, and this one reads only the first.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsStockNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when DRGainsStock holds DBNull; its CR counterpart is tested by
            ''' IsCRGainsStockNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRGainsStockNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: with DRGainsStock = 50 and CRGainsStock holding DBNull, IsDRGainsStockNull
            ''' gives False and this gives True.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRGainsStockNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRGainsStockNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The exchange gain columns follow the same one-column pattern as the stock gain
            ''' columns above. This reads only UnrealisedGainsExchg.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnrealisedGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnrealisedGainsExchgNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Independent of DRGainsStock: the stock and exchange debit columns are different
            ''' cells and can differ in nullness.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRGainsExchgNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull in CRGainsExchg in the row's default version.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRGainsExchgNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRGainsExchgNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' ValGains is tested on its own; a null here does not imply that the stock or exchange
            ''' gain columns are null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValGainsNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValGainsNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when CheckValReturn holds DBNull; any stored value, including zero or
            ''' False, reports False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCheckValReturnNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCheckValReturnNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CheckValReturnColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before using Ratio in a calculation, since a DBNull cell carries no
            ''' number.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRatioNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRatioNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RatioColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' PriceCurr is tested separately from ExchgRate; one can be set while the other is
            ''' DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceCurrNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceCurrNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PriceCurrColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are two columns with two checks; this one reads only
            ''' PurchaseYTM.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: after SetValueYTMNull on a row with PurchaseYTM = 5, IsValueYTMNull returns
            ''' True and IsPurchaseYTMNull still returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValueYTMNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValueYTMNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValueYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' AccruedInterest and its DR and CR columns below are separate cells, each checked by
            ''' its own helper.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRAccruedIntNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to DRAccruedInt only; AccruedInterest and CRAccruedInt keep their
            ''' values.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRAccruedIntNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAccruedIntColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRAccruedIntNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRAccruedIntNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAccruedIntColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' AmortAccreation and its DR and CR columns (DRAmortAccre, CRAmortAccre) are separate
            ''' cells tested one at a time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRAmortAccreNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRAmortAccreColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when CRAmortAccre holds DBNull, independent of the DR and total
            ''' columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRAmortAccreNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRAmortAccreColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Diminution and its DR and CR columns follow the same pattern: one cell per check and
            ''' one cell per clear.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDiminutionNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DiminutionColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDRDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDRDiminutionNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRDiminutionColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCRDiminutionNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn)
            End Function
            
            ''' <summary>
            ''' Clears CRDiminution only. If AllowDBNull is False for it, the write throws
            ''' NoNullAllowedException and the cell keeps its value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCRDiminutionNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRDiminutionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qBankAccNo holds DBNull; code that needs the account number should
            ''' check this before reading the cell.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqBankAccNoNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqBankAccNoNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qBankAccNoColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reads only qIntSector, in the row's default version.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqIntSectorNull()
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIntSectorColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests whether the qRank cell holds DBNull in the row's default version, giving True
            ''' for DBNull and False for any stored value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRankNull() As Boolean
                Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qRankColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
