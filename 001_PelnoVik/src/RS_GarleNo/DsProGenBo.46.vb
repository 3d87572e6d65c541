' Holds a typed table of rows keyed by a flag, a date and an ID, inside a typed DataSet, and gives
' strongly typed ways to add, find and clone those rows. A row can be added either as a row
' already built from this table, or from 76 separate values that are packed into an array in
' column order and written in one step. Lookup goes through the table's primary key using three
' values in a fixed order. Cloning relies on CreateInstance to get the typed subclass and then on
' InitVars to bind every cached column field to the new table's own columns by name, so InitVars
' must run before any typed column accessor is used on a clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            
            ''' <summary>
            ''' Callers attach handlers of the matching row-change handler type with AddHandler.
            ''' Each handler receives the row involved, typed to this table's row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row built elsewhere, typically obtained from this table's NewRow so it has
            ''' this table's schema. Rows.Add throws if the row already belongs to this or another
            ''' table, or if its values break a constraint such as a primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' The row becomes attached with RowState Added until AcceptChanges is called on
                ' the table or DataSet.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Because the Date, Decimal, Double, Integer and
            ''' Short parameters are value types, none of those columns can be left DBNull through
            ''' this overload. Passing Nothing for a Date, for example, stores Date.MinValue rather
            ''' than a null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow( _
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
                        ByVal ValFlag As Integer,  _
                        ByVal Duration As Double,  _
                        ByVal MaturityProfit As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal TranPrice As Double,  _
                        ByVal SettCurrency As String,  _
                        ByVal WSPrice As Double,  _
                        ByVal ValCode As String,  _
                        ByVal ContractNote As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' NewRow gives a detached row that already has this table's columns and default
                ' values. The cast to the typed row class lets the method return it with typed
                ' properties.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' Position in this array is what decides the column, not the parameter name.
                ' qMasterFlag lands in column 0, HistoryDate in 1, qMasterID in 2, and so on up to
                ' ContractNote in column 75, 76 values in all. Reordering parameters or columns
                ' without reordering this array silently writes values into the wrong fields.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, TranPrice, SettCurrency, WSPrice, ValCode, ContractNote}
                ' ItemArray writes every value at once and converts each to its column's DataType.
                ' A value that cannot be converted throws ArgumentException, and an array longer
                ' than the column count throws as well.
                rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow.ItemArray = columnValuesArray
                ' Adding only after all values are set means key and unique checks see the
                ' complete row. A second row with the same qMasterFlag, HistoryDate and qMasterID
                ' fails here when the table has that primary key and constraints are enforced.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' The returned row is the same instance now stored in Rows. Later property changes
                ' on it change the table's data directly.
                Return rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            End Function
            
            ''' <summary>
            ''' Looks up a single row by its three-part key. Returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' Rows.Find matches the array against the table's primary key columns by position,
                ' so the key must be exactly qMasterFlag, HistoryDate and qMasterID in that order.
                ' A table with no primary key makes Find throw MissingPrimaryKeyException. For
                ' example, (1, a given date, "A1") returns that row or Nothing.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' Returns an empty table with the same schema, not the data, typed as this subclass so
            ''' callers can cast it back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast succeeds only because the base Clone builds its result through
                ' CreateInstance below.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
                ' Rebinds the clone's cached column fields to columns in the clone's own Columns
                ' collection. Skipping this would leave the typed accessors on the clone unbound
                ' to the clone's columns.
                cln.InitVars
                ' The clone is not attached to any DataSet, so relations defined on the parent
                ' DataSet do not apply to it.
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it must create another table of the same kind, as in
            ''' Clone and Copy. Returning the typed subclass keeps typed access on those results.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The parameterless constructor is used here, so any setup it performs also runs
                ' for every clone and copy.
                Return New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn in a field so typed accessors avoid a name lookup on every
            ''' access. Call it after the table's columns exist and again whenever a new instance,
            ''' such as a clone, takes over a copied schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing rather than throwing when no column has that name.
                ' A renamed or missing column therefore leaves its field Nothing here, and the
                ' failure shows only later when that field is used.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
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
                ' ExchgRate and the other Double-typed values are stored as floating point, while
                ' money amounts such as CostSC and BookValue use Decimal. Comparing or summing
                ' across the two types can introduce rounding.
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
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD are plain Date columns here. Like every other Date value written
                ' through the value-based add overload, they always hold a real date rather than
                ' DBNull.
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
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnValCode = MyBase.Columns("ValCode")
                ' Last of 76 lookups. Both this list and the value array in the add overload must
                ' stay in step with the table's columns when a column is added, removed or
                ' renamed.
                Me.columnContractNote = MyBase.Columns("ContractNote")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
