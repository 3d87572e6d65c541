' Extends a typed DataSet with a strongly typed table for position rows of 76 columns. Rows come
' in through two Add methods: one accepts a prepared row, and the other builds a row from values
' given in column order. FindByqMasterFlagHistoryDateqMasterID looks rows up by a three-part key
' of flag, date and ID. Clone and CreateInstance let DataTable copy the table's schema as this
' same typed class. InitVars then binds each cached column field by name, and it must run again on
' any new instance before the fields are used.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            ''' <summary>
            ''' Four public events share one handler delegate type, so one handler method can
            ''' subscribe to any of them. This part only declares them, so a listener gets nothing
            ''' unless other code raises them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Changed is the after-counterpart of Changing, and both use the same handler type.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting is the before-half of the delete pair, matching the Changing and Changed
            ''' pair above.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Deleted completes the delete pair and uses the same delegate, so one handler can
            ''' react to every notification kind.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller already built, usually through NewRow, so that it has this
            ''' table's schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' DataRowCollection.Add throws if the row already belongs to a table. It also
                ' throws if the row breaks a constraint, such as a duplicate primary key.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, then returns it so the caller can keep
            ''' a reference. There is one parameter per column, and their order matches the
            ''' column-field order in InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal ValFlag As Integer, ByVal Duration As Double, ByVal MaturityProfit As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal TranPrice As Double, ByVal SettCurrency As String, ByVal WSPrice As Double, ByVal ValCode As String, ByVal ContractNote As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' NewRow gives a detached row shaped by this table's columns. The cast works
                ' because the typed table produces rows of its typed row class.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' Element i of this array lands in the column at ordinal i. For example,
                ' qMasterFlag goes to ordinal 0, qMasterID to ordinal 2, and ContractNote, the
                ' 76th value, to ordinal 75. Reordering the parameters or the columns without the
                ' other would put values under the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, TranPrice, SettCurrency, WSPrice, ValCode, ContractNote}
                ' All 76 values are set while the row is still detached. A value that cannot be
                ' converted to its column's type makes the ItemArray assignment throw, before
                ' anything is added.
                rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow.ItemArray = columnValuesArray
                ' Key and constraint checks happen here, once, against the fully populated row. A
                ' duplicate qMasterFlag, HistoryDate and qMasterID triple fails at this point if
                ' those columns form the primary key.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            End Function
            
            ''' <summary>
            ''' Looks up a single row by a key of flag, history date and ID, in that order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' Rows.Find compares the values in order against the table's primary key columns,
                ' and returns Nothing when no row matches. If the table has no primary key,
                ' Rows.Find throws instead of returning Nothing.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' Returns a new table with the same schema and no rows, typed as this class so that
            ''' its column fields can be used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' DataTable.Clone builds the new table through CreateInstance, which is why the
                ' result can be cast to this typed class.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
                ' The clone has its own column objects, so its cached column fields must be
                ' rebound to them. Skipping this would leave the clone's typed fields not pointing
                ' at its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable calls this when it needs a fresh instance of the same type, for example
            ''' during Clone.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning the typed class rather than a plain DataTable is what keeps the cast
                ' in Clone valid.
                Return New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable()
            End Function
            
            ''' <summary>
            ''' Binds every cached column field to the column of the same name in this table's
            ''' collection. Friend access lets other code in the assembly call it after the schema
            ''' is in place, as Clone does for its copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by column name, and the DataColumnCollection string indexer returns
                ' Nothing for a missing name. A renamed or absent column therefore leaves its
                ' field Nothing instead of throwing here.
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
                Me.columnExchgRate = MyBase.Columns("ExchgRate")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
                ' The lookups are independent of each other, so the order of these assignments
                ' does not matter. The same field-to-name pairing must stay in step with the
                ' schema.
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
                ' ContractNote is the last of the 76 bindings and matches the final element of the
                ' Add overload's value array.
                Me.columnContractNote = MyBase.Columns("ContractNote")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
