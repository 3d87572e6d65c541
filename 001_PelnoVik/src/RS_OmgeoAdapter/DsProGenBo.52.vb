' Holds part of a typed DataTable nested in the DsProGenBo DataSet, with ways to add position
' rows, find one by a three-part key, and copy the table. There are two ways to add a row: pass a
' finished row object, or pass one value per column and let the table build the row. Find and the
' typed columns rely on fields that InitVars binds by column name. Clone and CreateInstance make
' copies come back as this typed table, and Clone calls InitVars so the copy's fields point at its
' own columns. Option Strict Off lets this file use implicit narrowing conversions and late
' binding without compile errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            
            
            
            
            
            ''' <summary>
            ''' Adds a row the caller has already built and filled. The row should come from this
            ''' table's NewRow, because DataRowCollection.Add throws ArgumentException for a row
            ''' that belongs to another table or is already in a collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' Add puts the row in the Added state and runs the table's constraints, so a
                ' duplicate primary key throws ConstraintException and the row stays detached.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call, taking one argument per column. The arguments are
            ''' matched to columns by position, not by name. Date, Decimal, Double, Integer and
            ''' Short parameters are value types, so this overload cannot leave those columns
            ''' DBNull. To leave a column empty, use NewRow, set only the fields you need, and call
            ''' the row overload above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow returns a detached row with this table's schema and column defaults. The
                ' CType works only because this table produces its own typed row class; a plain
                ' DataRow would fail the cast.
                Dim rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' The array order must match the table's column order exactly. For example, the
                ' third element, qMasterID, lands in the third column. If a parameter or a column
                ' moves without the other, every later value shifts into the wrong column, and the
                ' error goes unnoticed wherever the types still convert.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, StockCurrency, qCPCode, qCurrencyPair, qDerType, UnderlyingAsset, DayCountBasis, ValCode, qCurrencyCode, qFloatCurrency, CapValue, SecondPrincipal}
                ' Setting ItemArray converts each value to its column's type. It throws if the
                ' array has more elements than the table has columns, or if a value cannot be
                ' converted, such as a non-date in a Date column.
                rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow.ItemArray = columnValuesArray
                ' The row is added only after all values are set, so the constraint check sees the
                ' full key and not a half-filled row.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
                ' Returns the same row object now held in the table, so later edits through it
                ' change the table's data.
                Return rowpvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its primary key values. It returns Nothing when no row matches
            ''' and does not throw for a missing row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                ' Rows.Find compares the values with the primary key columns in key order. It
                ' throws MissingPrimaryKeyException if the table has no key, and ArgumentException
                ' if the key does not have exactly three columns. The key must therefore list
                ' qMasterFlag, HistoryDate and qMasterID in that order.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema but no rows. The result is typed as DataTable, so callers cast it
            ''' back to this class to use the typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, which is why this
                ' cast to the typed class succeeds.
                Dim cln As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable)
                ' The cloned table has its own DataColumn objects, but its column fields are still
                ' unset. Without this call, the clone's typed accessors and column properties
                ' would work with Nothing instead of its own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' DataTable.Clone and Copy call this to create the empty table, so copies keep this
            ''' class instead of becoming a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstGetDCIHoldingForMaturityDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the DataColumn with the same name in this table. It must
            ''' run again whenever the column set is rebuilt or copied, as Clone does. Columns(name)
            ''' returns Nothing for an unknown name, so a renamed or missing column does not fail
            ''' here; it fails later, when code uses that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The first three fields are the columns that Find and the primary key use, in the
                ' same order as Find's arguments.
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
                ' ExchgRate, and the other Double columns such as Ratio and PurchaseYTM, are bound
                ' the same way as the Decimal columns. Their types come from the schema, not from
                ' this method.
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
                ' qIntSector and iDelta take Short values in the positional add. A larger number
                ' passed through those parameters overflows before it reaches the column.
                Me.columnqIntSector = MyBase.Columns("qIntSector")
                Me.columnqRank = MyBase.Columns("qRank")
                Me.columnBoard = MyBase.Columns("Board")
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                ' LCD and NCD are bound like the other date columns and take Date values in the
                ' positional add.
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
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
                Me.columnqDerType = MyBase.Columns("qDerType")
                Me.columnUnderlyingAsset = MyBase.Columns("UnderlyingAsset")
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
                Me.columnCapValue = MyBase.Columns("CapValue")
                ' SecondPrincipal is the last field here and also the last value in the positional
                ' add's array. Keep this list, that parameter list and the table's column order in
                ' step when adding or removing a column.
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
