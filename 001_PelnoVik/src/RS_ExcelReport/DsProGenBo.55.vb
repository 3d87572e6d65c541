' Defines a strongly typed DataTable nested in the DsProGenBo DataSet, with typed access to its
' columns and rows. Rows enter either as ready row objects or through a 62-argument overload that
' packs every value into an ItemArray in column order and appends it. Each column property returns
' a cached DataColumn field, and those fields are correct only after InitVars has bound them to
' this table's Columns collection by name. Clone uses CreateInstance to get an empty table of this
' type and lets the base class copy the schema, then calls InitVars so the cached fields point at
' the copy's own columns. Option Strict Off allows implicit narrowing and late binding in this
' file, though the shown code converts explicitly with CType.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this getter. It returns whatever
        ''' InitVars cached, so it yields Nothing until InitVars has run on a table whose Columns
        ''' include "StockCurrency".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached reference instead of looking the column up by name on each
                ' call. Callers can pass it to a row's indexer to reach the 60th value given to
                ' the Add function.
                Return Me.columnStockCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExRateClassColumn() As Global.System.Data.DataColumn
            Get
                ' Refers to the column that receives ExRateClass, the 61st value and a Double in
                ' the Add function.
                Return Me.columnExRateClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PExRateClassColumn() As Global.System.Data.DataColumn
            Get
                ' Refers to the column that receives PExRateClass, the 62nd and last value in the
                ' Add function.
                Return Me.columnPExRateClass
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this count from property grids and designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so it
                ' can exceed the number of live rows. An empty table gives 0.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Because this is the Default property, table(i) in VB reads the same as table.Item(i).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Get
                ' The DataRowCollection indexer throws IndexOutOfRangeException when index is
                ' negative or not less than Count. The CType cast throws InvalidCastException if
                ' the stored row is not of the typed row class.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            ' Rows.Add throws ArgumentNullException for Nothing and ArgumentException if the row
            ' already belongs to this or another table. Constraint violations also surface here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The Date, Decimal, Double, Short and Integer parameters are value types, so this
        ''' overload cannot store DBNull in those columns. To leave one null, use NewRow and the
        ''' overload above instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow( _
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
                    ByVal qIntSector As Short,  _
                    ByVal qRank As Double,  _
                    ByVal Board As String,  _
                    ByVal CloseCycle As Integer,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal BndCalc_c As Double,  _
                    ByVal ExFaceValue As Decimal,  _
                    ByVal ExPreAcq As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal vaHedgeTagKey As String,  _
                    ByVal iMultiEvtFlag As Integer,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal fRefPrice As Double,  _
                    ByVal iDelta As Short,  _
                    ByVal qAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal ExRateClass As Double,  _
                    ByVal PExRateClass As Double) As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            ' NewRow returns a detached row that carries this table's schema and column defaults.
            ' It is cast to the typed row class so it can be returned as one.
            Dim rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            ' Position is the contract here: element i is written to Columns(i). HistoryDate goes
            ' to column 0 and PExRateClass, element 61, to the last of 62 columns. Reordering
            ' either these parameters or the table's columns would shift values into the wrong
            ' columns or cause conversion failures.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, KeyInDate, KeyInBy, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, qAssetClass, StockName, StockCurrency, ExRateClass, PExRateClass}
            ' The ItemArray setter converts each element to its column's DataType. It throws
            ' ArgumentException if the array has more entries than the table has columns. The row
            ' is still detached at this point, so no table constraint is checked yet.
            rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow.ItemArray = columnValuesArray
            ' Adding only after all 62 values are set means constraints are checked once, against
            ' the complete row. If Add throws, the row does not join the table.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow)
            ' Returns the same row object that now sits in Rows, with RowState Added, so the
            ' caller can keep editing it.
            Return rowpLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance, then copies columns and
            ' constraints but no rows.
            Dim cln As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable)
            ' Without this step, the column properties on the copy would not refer to the copy's
            ' own DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base-class operations that need an empty table of the same type, Clone included,
            ' call this. The result has no rows.
            Return New pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every cached column field to a column of this table by name. Friend scope lets
        ''' other code in the same assembly rebind after a schema is built or copied, as Clone does.
        ''' Columns(name) returns Nothing for an unknown name instead of throwing. A renamed or
        ''' missing column therefore leaves its field Nothing without any error, and the matching
        ''' property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Order does not matter in this sequence because each lookup is by name, unlike the
            ' positional ItemArray in the Add function.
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
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
            Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
            Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            Me.columnValGains = MyBase.Columns("ValGains")
            Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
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
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columniDelta = MyBase.Columns("iDelta")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            ' This is the field that StockCurrencyColumn returns.
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnExRateClass = MyBase.Columns("ExRateClass")
            ' This is the last of 62 lookups, one for each Add parameter. A column added to the
            ' table needs a field, a lookup here and a matching Add parameter in the same
            ' position.
            Me.columnPExRateClass = MyBase.Columns("PExRateClass")
        End Sub
        
    End Class
    
End Class
End Namespace
