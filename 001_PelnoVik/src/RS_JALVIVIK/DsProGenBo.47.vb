' Holds one typed table of position rows inside the partial DsProGenBo dataset, with strongly
' typed ways to add, find and copy rows. A row can be added either as a row built elsewhere or
' from one argument per column, and both paths end in Rows.Add, so the table's constraints and row
' events apply the same way. Lookup goes through the table's primary key, using a flag, a history
' date and an id. The column fields filled by InitVars are the state the typed members share, so
' InitVars has to run whenever a new instance's columns exist, as Clone does right after copying
' the schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            
            ''' <summary>
            ''' Declaring these four events does not raise them; code inside the class must raise
            ''' them. Listeners attach with AddHandler or a WithEvents field, and each handler must
            ''' match the pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            ''' delegate.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanging As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChanged As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleting As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowDeleted As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEventHandler
            
            ''' <summary>
            ''' Use this overload when some columns must stay DBNull. The other overload takes
            ''' value-typed Date and Decimal arguments, so it cannot leave those columns empty.
            ''' Build the row with NewRow, set only the fields you need, then pass it here. Rows.Add
            ''' throws if the row already belongs to this or another table, or if its key duplicates
            ''' an existing row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Each argument fills the column at the same position, so the argument order is the
            ''' column order. Because every Date, Integer, Decimal and Double parameter is a value
            ''' type, a caller cannot pass DBNull for those columns through this method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow( _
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
                        ByVal StockCurrency As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qCurrencyPair As String,  _
                        ByVal qDerType As String,  _
                        ByVal UnderlyingAsset As String,  _
                        ByVal DayCountBasis As Integer,  _
                        ByVal ValCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal qFloatCurrency As String,  _
                        ByVal CapValue As Double,  _
                        ByVal SecondPrincipal As Decimal) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                ' NewRow gives a detached row that already has this table's schema and column
                ' defaults. Nothing is in Rows until the Add call below, so a failure before then
                ' leaves the table unchanged.
                Dim rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' The array is matched to columns by ordinal, not by name. For example,
                ' qMasterFlag lands in column 0 and HistoryDate in column 1. Swapping two
                ' arguments of different types, such as a Date and a String, raises an
                ' ArgumentException on the assignment below, while swapping two Decimals silently
                ' stores each value in the wrong column. Adding a column means adding an argument
                ' in the matching position.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, StockCurrency, qCPCode, qCurrencyPair, qDerType, UnderlyingAsset, DayCountBasis, ValCode, qCurrencyCode, qFloatCurrency, CapValue, SecondPrincipal}
                ' Setting ItemArray converts each value to its column's type and throws if the
                ' array has more entries than the table has columns or if a value cannot be
                ' converted.
                rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow.ItemArray = columnValuesArray
                ' Adding the row checks constraints such as the primary key. On a duplicate key a
                ' ConstraintException is thrown and the row stays detached, so the return below is
                ' never reached.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                Return rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key on the table, or it throws MissingPrimaryKeyException.
            ''' The three values must be given in the key's column order, and the method returns
            ''' Nothing when no row matches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                ' CType on the Nothing that Find returns for a missing key yields Nothing rather
                ' than throwing, so callers must test the result before using it. For example, a
                ' flag of 1 with a history date and id that no row holds gives Nothing.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the schema and constraints but not the rows. It builds the
                ' copy through CreateInstance, which is why the cast to this type succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
                ' Without this call the copy's column fields would not refer to the copy's own
                ' columns, and any typed member that reads them would fail or touch the wrong
                ' table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The base class calls this when it needs a fresh table, for example from Clone,
                ' so copies keep this derived type instead of becoming a plain DataTable.
                Return New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable()
            End Function
            
            ''' <summary>
            ''' This is Friend, so only code in this assembly can call it. It must run after the
            ''' columns exist, because each name is looked up in the live Columns collection. The
            ''' DataColumnCollection string indexer returns Nothing for a name it cannot find, so a
            ''' renamed column leaves its field Nothing, and the failure appears later when that
            ''' field is used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The three key parts, used by FindByqMasterFlagHistoryDateqMasterID, are bound
                ' first. Their order here does not affect the ordinal order that the ItemArray
                ' assignment relies on.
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
                ' ExchgRate arrives as a Double through the add method while most amounts are
                ' Decimal, so the matching column's type decides what the ItemArray assignment
                ' accepts.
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
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                ' qIntSector is a Short. A value outside the Short range fails at the caller's
                ' conversion before it reaches the table.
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
                ' The names looked up here must match the table's column names exactly.
                ' DataColumnCollection matches names ignoring case only when no other column
                ' differs from the name just by case.
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
                ' DayCountBasis is stored as an Integer code. Nothing in this table checks which
                ' codes are allowed, so any range rule has to be enforced by whoever fills the
                ' row.
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
                Me.columnCapValue = MyBase.Columns("CapValue")
                ' SecondPrincipal is the last lookup, matching the last argument of the add
                ' method. A column added to the schema needs its own line here as well as its own
                ' argument in the matching position, or the two will fall out of step.
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
