Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
            Inherits TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
            
            ''' <summary>
            ''' These fields cache the table's columns so lookups skip a search by name. They stay
            ''' Nothing until InitVars runs, and InitVars must run again on any new instance, such
            ''' as a clone.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate all take Date values, at indices 4, 5
            ''' and 6 of the value array in the long Add overload. Because they share a type,
            ''' swapping two of them in that array would not fail conversion. It would silently
            ''' store each date under the other's name.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            ''' <summary>
            ''' CostSC and CostFC sit side by side at indices 11 and 12, and MarketValueSC and
            ''' MarketValueFC at 17 and 18. Each pair is Decimal on both sides, so only a careful
            ''' reading of the array order catches a transposed pair.
            ''' </summary>
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            ''' <summary>
            ''' Status is passed as a String. Comparisons on it are text comparisons, so callers
            ''' testing it should match the exact text the source stores, including case.
            ''' </summary>
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            ''' <summary>
            ''' ExchgRate takes a Double while the money columns around it take Decimal. In Visual
            ''' Basic, Decimal combined with Double yields Double. With Option Strict Off at the top
            ''' of the file, such mixed arithmetic compiles with no explicit conversion, so any
            ''' rounding it adds goes unflagged.
            ''' </summary>
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            ''' <summary>
            ''' DRGainsStock and CRGainsStock, like the DR and CR pairs for exchange gains, accrued
            ''' interest, amortisation and diminution, are passed as String, not Decimal. Code that
            ''' sums or compares them as amounts must convert them explicitly first.
            ''' </summary>
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
            Private columnTIncome As DataColumn
            
            Private columnTRealisedGain As DataColumn
            
            Private columnTRealisedGainFX As DataColumn
            
            Private columnTUnrealisedGainsStock As DataColumn
            
            Private columnTUnrealisedGainsExchg As DataColumn
            
            Private columnValGains As DataColumn
            
            ''' <summary>
            ''' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double. Tests that
            ''' compare them for exact equality can miss values that differ only in the last binary
            ''' digits, so comparisons are better made within a tolerance.
            ''' </summary>
            Private columnCheckValReturn As DataColumn
            
            Private columnRatio As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnValueYTM As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnDRAccruedInt As DataColumn
            
            Private columnCRAccruedInt As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnDRAmortAccre As DataColumn
            
            Private columnCRAmortAccre As DataColumn
            
            Private columnDiminution As DataColumn
            
            Private columnDRDiminution As DataColumn
            
            Private columnCRDiminution As DataColumn
            
            Private columnqBankAccNo As DataColumn
            
            ''' <summary>
            ''' qIntSector is a Short in the Add overload, so it holds only -32768 to 32767. With
            ''' Option Strict Off, passing an Integer such as 40000 compiles but throws an overflow
            ''' at the call, before any row is built.
            ''' </summary>
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnvaHedgeTagKey As DataColumn
            
            Private columniMultiEvtFlag As DataColumn
            
            Private columnfPriceMultiple As DataColumn
            
            Private columnfRefPrice As DataColumn
            
            ''' <summary>
            ''' iDelta is also a Short, with the same -32768 to 32767 limit as qIntSector.
            ''' iMultiEvtFlag, CloseCycle and CouponNo take the wider Integer.
            ''' </summary>
            Private columniDelta As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnExpr1 As DataColumn
            
            Private columnCouponNo As DataColumn
            
            Private columnCouponDate As DataColumn
            
            Private columnCouponRate As DataColumn
            
            ''' <summary>
            ''' FaceValue is the last cached column and the last value in the Add array, at index
            ''' 72. A new schema column needs a field here, a line in InitVars, a property if
            ''' callers need one, and a slot in the Add array at its position in Columns.
            ''' </summary>
            Private columnFaceValue As DataColumn
            
            ''' <summary>
            ''' Each column property returns the field InitVars cached. If the table has no column
            ''' of that exact name, it returns Nothing, not an error, so a caller that uses the
            ''' result without checking fails later with a null reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BoardColumn() As DataColumn
                Get
                    ' A caller can write row(table.BoardColumn) to read through this cached column
                    ' object and skip the name search that row("Board") performs. Either way the
                    ' result is an Object and may be DBNull.
                    Return Me.columnBoard
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors when Just My Code
            ''' is on. A breakpoint inside one may never stop; inspect the cached field in a watch
            ''' window instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As DataColumn
                Get
                    ' CloseCycle is filled from an Integer in the Add overload, so values read
                    ' through this column convert back to Integer without loss.
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    ' LCD and NCD both take Date values at indices 53 and 54 of the Add array. As
                    ' with the purchase and maturity dates, their shared type means a swap would
                    ' pass unnoticed.
                    Return Me.columnNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property vaHedgeTagKeyColumn() As DataColumn
                Get
                    ' vaHedgeTagKey is passed as a String. Matching rows on it by Select or a
                    ' DataView filter compares text, so leading or trailing spaces in stored keys
                    ' affect matches.
                    Return Me.columnvaHedgeTagKey
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iMultiEvtFlagColumn() As DataColumn
                Get
                    Return Me.columniMultiEvtFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fPriceMultipleColumn() As DataColumn
                Get
                    ' fPriceMultiple and fRefPrice are both Double and adjacent at indices 63 and
                    ' 64. Their order in the Add array must match the order of their columns in
                    ' Columns.
                    Return Me.columnfPriceMultiple
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property iDeltaColumn() As DataColumn
                Get
                    Return Me.columniDelta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Expr1Column() As DataColumn
                Get
                    ' Expr1Column is found by the literal name "Expr1" in InitVars. Renaming this
                    ' property does not change which column it returns.
                    Return Me.columnExpr1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponNoColumn() As DataColumn
                Get
                    ' CouponNo, CouponDate and CouponRate are filled at indices 69, 70 and 71,
                    ' just before FaceValue, and take Integer, Date and Double values in that
                    ' order.
                    Return Me.columnCouponNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponDateColumn() As DataColumn
                Get
                    Return Me.columnCouponDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponRateColumn() As DataColumn
                Get
                    Return Me.columnCouponRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FaceValueColumn() As DataColumn
                Get
                    Return Me.columnFaceValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges is called. This
                    ' figure can therefore be higher than the number of live holdings.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Item is marked Default, so table(i) works without naming Item. Because i counts
            ''' every entry in Rows, a row marked Deleted can be returned. Reading its current
            ''' values then throws DeletedRowInaccessibleException, so callers should check RowState
            ''' first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectBndSPMatRow
                Get
                    ' An index below zero or at or beyond Rows.Count throws. The cast assumes
                    ' every row in the table is of the typed row class, which holds only while
                    ' rows are created through this table's NewRow.
                    Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectBndSPMatRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one handler type. One method can be attached to several of
            ''' them with AddHandler, or wired with WithEvents and Handles, as long as its signature
            ''' matches that type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanging As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanged As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleting As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleted As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
            
            ''' <summary>
            ''' This overload suits rows where some columns must stay DBNull. Take a row from
            ''' NewRow, set only the wanted fields, then pass it here; columns left unset keep their
            ''' defaults.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectBndSPMatRow(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow)
                ' The row must come from this table's NewRow and still be detached. Adding a row
                ' that already belongs to this or another table throws, and constraints are
                ' checked here, so a violation leaves the row out.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every parameter is required, and most are value types such as Date, Decimal, Double,
            ''' Short and Integer, which cannot carry DBNull. For example, a holding with no
            ''' MaturityDate cannot be added through this overload and must be built with NewRow and
            ''' the single-row overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectBndSPMatRow( _
                        ByVal qMasterFlag As Integer,  _
                        ByVal HistoryDate As Date,  _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal DevCostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal ExchgRate As Double,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal DRGainsStock As String,  _
                        ByVal CRGainsStock As String,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal DRGainsExchg As String,  _
                        ByVal CRGainsExchg As String,  _
                        ByVal TIncome As Decimal,  _
                        ByVal TRealisedGain As Decimal,  _
                        ByVal TRealisedGainFX As Decimal,  _
                        ByVal TUnrealisedGainsStock As Decimal,  _
                        ByVal TUnrealisedGainsExchg As Decimal,  _
                        ByVal ValGains As Decimal,  _
                        ByVal CheckValReturn As Double,  _
                        ByVal Ratio As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal DRAccruedInt As String,  _
                        ByVal CRAccruedInt As String,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal DRAmortAccre As String,  _
                        ByVal CRAmortAccre As String,  _
                        ByVal Diminution As Decimal,  _
                        ByVal DRDiminution As String,  _
                        ByVal CRDiminution As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal qIntSector As Short,  _
                        ByVal qRank As Double,  _
                        ByVal Board As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal ExPreAcqSC As Decimal,  _
                        ByVal PreAcqSC As Decimal,  _
                        ByVal TestValue As Decimal,  _
                        ByVal vaHedgeTagKey As String,  _
                        ByVal iMultiEvtFlag As Integer,  _
                        ByVal fPriceMultiple As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal iDelta As Short,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal Expr1 As String,  _
                        ByVal CouponNo As Integer,  _
                        ByVal CouponDate As Date,  _
                        ByVal CouponRate As Double,  _
                        ByVal FaceValue As Decimal) As pLorvoVexPositionMstHstSelectBndSPMatRow
                ' NewRow gives a detached row with this table's schema and column defaults.
                ' Nothing is in the table until Rows.Add below succeeds.
                Dim rowpLorvoVexPositionMstHstSelectBndSPMatRow As pLorvoVexPositionMstHstSelectBndSPMatRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectBndSPMatRow)
                ' ItemArray assigns by position, so this list must follow the columns' order in
                ' the Columns collection exactly, not the order of the column properties above.
                ' Moving or inserting a column without matching this list puts values under the
                ' wrong names or fails type conversion. There are 73 values here against the 73
                ' cached columns. An array longer than the column count throws.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, CouponNo, CouponDate, CouponRate, FaceValue}
                ' Values go in while the row is still detached. The table then sees a complete row
                ' once, at Add, and constraint checks and change events see the full set of
                ' values, not a half-filled row.
                rowpLorvoVexPositionMstHstSelectBndSPMatRow.ItemArray = columnValuesArray
                ' If Add throws, the row stays detached and the table is unchanged. The caller
                ' gets the exception and no row.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectBndSPMatRow)
                ' The returned row is now part of the table with RowState Added until
                ' AcceptChanges. Later edits through it change the table directly.
                Return rowpLorvoVexPositionMstHstSelectBndSPMatRow
            End Function
            
            ''' <summary>
            ''' Callers receive the result typed as DataTable and must cast it back to
            ''' pLorvoVexPositionMstHstSelectBndSPMatDataTable to reach the column properties. That
            ''' cast succeeds because CreateInstance supplies the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but not the data, and builds the new table
                ' through CreateInstance below. This cast holds only because that override returns
                ' this typed class.
                Dim cln As pLorvoVexPositionMstHstSelectBndSPMatDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectBndSPMatDataTable)
                ' The clone's cached column fields must point at the clone's own Columns
                ' collection, not at this table's. Without this call its column properties would
                ' return stale or Nothing references.
                cln.InitVars
                ' The returned clone belongs to no DataSet, even when this table does, so
                ' relations and dataset-level constraints from the source do not follow it.
                Return cln
            End Function
            
            ''' <summary>
            ''' This must return a new instance on each call. Handing back Me or a shared table
            ''' would let the base Clone write schema into a table already in use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy use this to create the new table. Without it they would
                ' build a plain DataTable, and the cast in Clone would fail.
                Return New pLorvoVexPositionMstHstSelectBndSPMatDataTable()
            End Function
            
            ''' <summary>
            ''' Friend scope lets other code in the assembly run this again after changing Columns.
            ''' After a column is removed, its field still holds the removed DataColumn until this
            ''' runs. Using that stale column with a row of this table then throws, because the
            ''' column no longer belongs to it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and the names must match the schema's column
                ' names exactly. The name indexer returns Nothing for a missing name, so a renamed
                ' column silently leaves its field and property as Nothing instead of failing
                ' here.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' The column-name indexer tries an exact, case-sensitive match first and then
                ' falls back to a case-insensitive one. For example, a schema column named
                ' "historydate" still binds here, but a different spelling such as "HistDate"
                ' leaves the field Nothing.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                ' Each line binds its own field and none depends on another. If ExchgRate were
                ' absent from the schema, only this field would be Nothing, while
                ' UnrealisedGainsStock on the next line would still bind.
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                Me.columnTIncome = MyBase.Columns("TIncome")
                Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
                Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
                Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
                Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
                Me.columnValGains = MyBase.Columns("ValGains")
                Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
                ' Ratio, like the other Double columns, is bound purely by name here. Its data
                ' type comes from the schema, and ItemArray in the Add overload converts the
                ' passed Double into that type.
                Me.columnRatio = MyBase.Columns("Ratio")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
                Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
                Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
                Me.columnDiminution = MyBase.Columns("Diminution")
                Me.columnDRDiminution = MyBase.Columns("DRDiminution")
                Me.columnCRDiminution = MyBase.Columns("CRDiminution")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                ' A Nothing field here shows up only where BoardColumn is used. For example,
                ' row(table.BoardColumn) would then throw on a null column argument rather than
                ' reporting a missing column by name.
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' "Expr1" is matched as literal text. Renaming the field or the Expr1Column
                ' property does not affect this lookup, but renaming the column in the schema
                ' requires changing this string too.
                Me.columnExpr1 = MyBase.Columns("Expr1")
                Me.columnCouponNo = MyBase.Columns("CouponNo")
                Me.columnCouponDate = MyBase.Columns("CouponDate")
                Me.columnCouponRate = MyBase.Columns("CouponRate")
                ' FaceValue is bound last, matching its place at index 72 of the Add array.
                ' Keeping the fields, these lines and that array in one order makes a misplaced
                ' column easy to spot when the schema changes.
                Me.columnFaceValue = MyBase.Columns("FaceValue")
            End Sub
        End Class
        
    End Class
    
End Namespace
