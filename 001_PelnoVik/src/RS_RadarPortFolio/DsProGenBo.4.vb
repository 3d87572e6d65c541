' Defines a typed table inside the DsProGenBo dataset whose rows are unique by master flag,
' history date and master ID, with 72 typed columns that mix strings, dates, Decimal amounts,
' Double rates and Short codes. InitClass builds the columns in a fixed order and sets the
' composite primary key and the null and length rules. InitVars re-reads those same columns by
' name into the typed column fields, and Clone calls it so that a copied table gets fields of its
' own. The value-list overload of AddpLorvoVexPositionMstHstSelectPerfAttrDataRow depends on that
' column order because it fills ItemArray by position. FindByqMasterFlagHistoryDateqMasterID
' depends on the primary key that InitClass declares.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
            Inherits System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            
            ''' <summary>
            ''' Event for deletions of rows in this table. It is typed with the row-change handler
            ''' declared for this row class rather than the general DataRowChangeEventHandler.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pLorvoVexPositionMstHstSelectPerfAttrDataRowDeleted As pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller has already built and filled, which should come from this
            ''' table's NewRow. DataRowCollection.Add rejects a row that belongs to another table or
            ''' is already in this one, and it applies the constraints set in InitClass. A DBNull in
            ''' a required column or a duplicate key therefore makes the call throw, and the row
            ''' stays out of the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpLorvoVexPositionMstHstSelectPerfAttrDataRow(ByVal row As pLorvoVexPositionMstHstSelectPerfAttrDataRow)
                ' Adding puts the row in the Added state, so a data adapter update treats it as an
                ' insert until AcceptChanges is called.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking one argument per column. The
            ''' value-type parameters (Decimal, Double, Date, Integer, Short) cannot carry a null.
            ''' Of the six nullable columns, only the three strings qIndexBenchmark, qAssetClass and
            ''' qCompanyID can be left empty here, by passing Nothing, while AccruedInterest,
            ''' AmortAccreation and qKLSESector always receive a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddpLorvoVexPositionMstHstSelectPerfAttrDataRow( _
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
                        ByVal qIndexBenchmark As String,  _
                        ByVal qKLSESector As Short,  _
                        ByVal qAssetClass As String,  _
                        ByVal qCompanyID As String) As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                ' NewRow gives a row that carries this table's schema but is detached. It is not
                ' yet in Rows and no key check has run, and the cast returns it as the typed row
                ' class.
                Dim rowpLorvoVexPositionMstHstSelectPerfAttrDataRow As pLorvoVexPositionMstHstSelectPerfAttrDataRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectPerfAttrDataRow)
                ' The 72 entries must follow the column ordinals from InitClass exactly. Swapping
                ' two arguments of the same type, such as CostSC and CostFC, would silently store
                ' each in the other's column. Swapping values of different types would instead
                ' fail in the conversion when ItemArray is set.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, qIndexBenchmark, qKLSESector, qAssetClass, qCompanyID}
                ' Setting ItemArray converts each entry to its column's type and checks MaxLength
                ' on string columns. An entry of Nothing counts as no value and leaves that column
                ' at its default, which is DBNull because no default is set. For example, a Status
                ' of "AB" is refused here because Status allows one character, so the row never
                ' reaches the table.
                rowpLorvoVexPositionMstHstSelectPerfAttrDataRow.ItemArray = columnValuesArray
                ' Rows.Add runs the constraint checks. A DBNull in a column with AllowDBNull false
                ' throws NoNullAllowedException. A second row with the same flag, date and ID, say
                ' 1, the same date and "P001", throws ConstraintException. In both cases the row
                ' is not added.
                Me.Rows.Add(rowpLorvoVexPositionMstHstSelectPerfAttrDataRow)
                ' The added row is returned so the caller can read or change it without a Find.
                ' Edits made to it now apply to the row that is already in the table.
                Return rowpLorvoVexPositionMstHstSelectPerfAttrDataRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by the composite primary key declared in InitClass. It returns
            ''' Nothing when no row matches, so callers have to test the result before using it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                ' The key values must be listed in the key's column order: flag, date, ID. Dates
                ' must match exactly, time part included, so 1 March at 10:00 does not find a row
                ' stored at midnight. String matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pLorvoVexPositionMstHstSelectPerfAttrDataRow)
            End Function
            
            ''' <summary>
            ''' Returns a typed table with the same columns and constraints but without any of the
            ''' rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance, which is why the
                ' cast to this typed class succeeds. It then gives the new table its own copies of
                ' the columns and constraints.
                Dim cln As pLorvoVexPositionMstHstSelectPerfAttrDataDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
                ' The cloned columns are new objects owned by the copy. The typed column fields
                ' must therefore be re-read by name from the copy's own collection, or the clone's
                ' fields would not point at its columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations that create a new table of the same kind, such as
            ''' Clone, produce this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New pLorvoVexPositionMstHstSelectPerfAttrDataDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each typed column field to the column of the same name in this table. It only
            ''' reads Columns and changes no schema, so it works once the columns exist, whether
            ''' InitClass added them or Clone copied them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup by name returns Nothing when no column has that name. A name that differs
                ' from the one used in InitClass therefore leaves the field Nothing, and the
                ' failure only shows later where the field is used.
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
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqIndexBenchmark = MyBase.Columns("qIndexBenchmark")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                ' Adding a column means keeping four places in step: an assignment here, the
                ' column creation in InitClass, the parameter and array entry in the value-list
                ' Add overload at the matching position, and any rule in the constraint block.
                Me.columnqCompanyID = MyBase.Columns("qCompanyID")
            End Sub
            
            ''' <summary>
            ''' Creates the full schema: 72 columns, the primary key, and the null and length rules.
            ''' It adds to the column collection, so running it a second time on the same table
            ''' would fail with duplicate column names.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are appended in this order, and each Add fixes the column's ordinal.
                ' That ordinal is the position AddpLorvoVexPositionMstHstSelectPerfAttrDataRow relies
                ' on when it fills ItemArray. The Nothing argument means no expression, so each
                ' column stores its own value. MappingType.Element writes the value as an XML
                ' child element.
                Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' qMasterFlag takes ordinal 0, HistoryDate 1 and qMasterID 2. These three are the
                ' key columns, and FindByqMasterFlagHistoryDateqMasterID passes its values in the
                ' same order.
                MyBase.Columns.Add(Me.columnqMasterFlag)
                Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                ' Every Date column, including LCD, NCD and KeyInDate, is a value type in the Add
                ' overload. Passing Nothing there stores 1 January of year 1, which passes the
                ' non-null check, so an unknown date shows up as that value rather than as DBNull.
                Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueDate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                ' The cost, book, market value and gain amounts use Decimal, so adding or
                ' subtracting them gives exact decimal results without binary rounding.
                Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnDevCostFC = New System.Data.DataColumn("DevCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDevCostFC)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue)
                Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValue1Int)
                Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueSC)
                Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueFC)
                Me.columnRefMarketValueFC = New System.Data.DataColumn("RefMarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefMarketValueFC)
                Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                ' ExchgRate is a Double while the amounts are Decimal. In VB, a Decimal multiplied
                ' by a Double yields a Double, so an amount scaled by this rate loses Decimal
                ' exactness unless the rate is converted to Decimal first.
                Me.columnExchgRate = New System.Data.DataColumn("ExchgRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRate)
                Me.columnUnrealisedGainsStock = New System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                ' Debit and credit string columns follow the amounts they belong to. Each of them
                ' is required and capped at 30 characters in the rule block below.
                Me.columnDRGainsStock = New System.Data.DataColumn("DRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsStock)
                Me.columnCRGainsStock = New System.Data.DataColumn("CRGainsStock", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsStock)
                Me.columnUnrealisedGainsExchg = New System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnDRGainsExchg = New System.Data.DataColumn("DRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRGainsExchg)
                Me.columnCRGainsExchg = New System.Data.DataColumn("CRGainsExchg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRGainsExchg)
                Me.columnTIncome = New System.Data.DataColumn("TIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIncome)
                Me.columnTRealisedGain = New System.Data.DataColumn("TRealisedGain", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGain)
                Me.columnTRealisedGainFX = New System.Data.DataColumn("TRealisedGainFX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTRealisedGainFX)
                Me.columnTUnrealisedGainsStock = New System.Data.DataColumn("TUnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsStock)
                Me.columnTUnrealisedGainsExchg = New System.Data.DataColumn("TUnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTUnrealisedGainsExchg)
                Me.columnValGains = New System.Data.DataColumn("ValGains", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValGains)
                Me.columnCheckValReturn = New System.Data.DataColumn("CheckValReturn", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheckValReturn)
                Me.columnRatio = New System.Data.DataColumn("Ratio", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatio)
                Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnValueYTM = New System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueYTM)
                Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnDRAccruedInt = New System.Data.DataColumn("DRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAccruedInt)
                Me.columnCRAccruedInt = New System.Data.DataColumn("CRAccruedInt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAccruedInt)
                Me.columnAmortAccreation = New System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnDRAmortAccre = New System.Data.DataColumn("DRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRAmortAccre)
                Me.columnCRAmortAccre = New System.Data.DataColumn("CRAmortAccre", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRAmortAccre)
                Me.columnDiminution = New System.Data.DataColumn("Diminution", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDiminution)
                Me.columnDRDiminution = New System.Data.DataColumn("DRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDRDiminution)
                Me.columnCRDiminution = New System.Data.DataColumn("CRDiminution", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCRDiminution)
                Me.columnqBankAccNo = New System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' qIntSector is a Short, so it holds -32768 to 32767. A larger number placed in
                ' ItemArray fails in the conversion rather than being truncated.
                Me.columnqIntSector = New System.Data.DataColumn("qIntSector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIntSector)
                Me.columnqRank = New System.Data.DataColumn("qRank", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRank)
                Me.columnBoard = New System.Data.DataColumn("Board", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBoard)
                Me.columnCloseCycle = New System.Data.DataColumn("CloseCycle", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseCycle)
                Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnBndCalc_c = New System.Data.DataColumn("BndCalc_c", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBndCalc_c)
                Me.columnExFaceValue = New System.Data.DataColumn("ExFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExFaceValue)
                Me.columnExPreAcq = New System.Data.DataColumn("ExPreAcq", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcq)
                Me.columnExPreAcqSC = New System.Data.DataColumn("ExPreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExPreAcqSC)
                Me.columnPreAcqSC = New System.Data.DataColumn("PreAcqSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPreAcqSC)
                Me.columnTestValue = New System.Data.DataColumn("TestValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTestValue)
                Me.columnvaHedgeTagKey = New System.Data.DataColumn("vaHedgeTagKey", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaHedgeTagKey)
                Me.columniMultiEvtFlag = New System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniMultiEvtFlag)
                Me.columnfPriceMultiple = New System.Data.DataColumn("fPriceMultiple", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfPriceMultiple)
                Me.columnfRefPrice = New System.Data.DataColumn("fRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfRefPrice)
                Me.columniDelta = New System.Data.DataColumn("iDelta", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columniDelta)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqIndexBenchmark = New System.Data.DataColumn("qIndexBenchmark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqIndexBenchmark)
                ' qKLSESector is a Short like qIntSector but, unlike it, may hold DBNull, because
                ' the rule block sets no AllowDBNull on it.
                Me.columnqKLSESector = New System.Data.DataColumn("qKLSESector", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqKLSESector)
                Me.columnqAssetClass = New System.Data.DataColumn("qAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetClass)
                Me.columnqCompanyID = New System.Data.DataColumn("qCompanyID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCompanyID)
                ' Passing true makes this unique constraint the table's primary key, which
                ' Rows.Find relies on. It comes after the columns it names, since a constraint can
                ' only use columns already in the table. No two rows may then share all three of
                ' flag, date and ID, though they may share one or two of them, for example flag 1
                ' and ID "P001" on two different dates.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
                ' From here, each column set to AllowDBNull false rejects DBNull when a row is
                ' added. 66 of the 72 columns are set this way. AccruedInterest, AmortAccreation,
                ' qIndexBenchmark, qKLSESector, qAssetClass and qCompanyID are left nullable.
                Me.columnqMasterFlag.AllowDBNull = false
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength limits only string columns. A qMasterID of 101 characters is refused
                ' with an ArgumentException as soon as the value is set, before Add runs.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqProductType.AllowDBNull = false
                ' qProductType holds at most three characters, so a four-character product code is
                ' rejected when it is assigned.
                Me.columnqProductType.MaxLength = 3
                Me.columnPurchaseDate.AllowDBNull = false
                Me.columnMarketValueDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                ' These length limits apply alongside the non-null rule. An empty string passes
                ' both checks, while DBNull fails the non-null one.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnDevCostFC.AllowDBNull = false
                Me.columnStatus.AllowDBNull = false
                Me.columnStatus.MaxLength = 1
                Me.columnBookValue.AllowDBNull = false
                Me.columnBookValue1Int.AllowDBNull = false
                Me.columnMarketValueSC.AllowDBNull = false
                Me.columnMarketValueFC.AllowDBNull = false
                Me.columnRefMarketValueFC.AllowDBNull = false
                Me.columnLastMarketValue.AllowDBNull = false
                Me.columnExchgRate.AllowDBNull = false
                Me.columnUnrealisedGainsStock.AllowDBNull = false
                ' A Nothing passed for any of these required DR or CR strings in the Add overload
                ' leaves DBNull in place, and that makes Rows.Add throw.
                Me.columnDRGainsStock.AllowDBNull = false
                Me.columnDRGainsStock.MaxLength = 30
                Me.columnCRGainsStock.AllowDBNull = false
                Me.columnCRGainsStock.MaxLength = 30
                Me.columnUnrealisedGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.AllowDBNull = false
                Me.columnDRGainsExchg.MaxLength = 30
                Me.columnCRGainsExchg.AllowDBNull = false
                Me.columnCRGainsExchg.MaxLength = 30
                Me.columnTIncome.AllowDBNull = false
                Me.columnTRealisedGain.AllowDBNull = false
                Me.columnTRealisedGainFX.AllowDBNull = false
                Me.columnTUnrealisedGainsStock.AllowDBNull = false
                Me.columnTUnrealisedGainsExchg.AllowDBNull = false
                Me.columnValGains.AllowDBNull = false
                Me.columnCheckValReturn.AllowDBNull = false
                Me.columnRatio.AllowDBNull = false
                Me.columnPriceCurr.AllowDBNull = false
                Me.columnPurchaseYTM.AllowDBNull = false
                Me.columnValueYTM.AllowDBNull = false
                ' AccruedInterest, between ValueYTM and DRAccruedInt, gets no AllowDBNull rule.
                ' Unlike its DR and CR columns it may therefore be DBNull, so readers need to test
                ' for DBNull before using it.
                Me.columnDRAccruedInt.AllowDBNull = false
                Me.columnDRAccruedInt.MaxLength = 30
                Me.columnCRAccruedInt.AllowDBNull = false
                Me.columnCRAccruedInt.MaxLength = 30
                ' AmortAccreation is likewise left nullable, while DRAmortAccre and CRAmortAccre
                ' are required.
                Me.columnDRAmortAccre.AllowDBNull = false
                Me.columnDRAmortAccre.MaxLength = 30
                Me.columnCRAmortAccre.AllowDBNull = false
                Me.columnCRAmortAccre.MaxLength = 30
                Me.columnDiminution.AllowDBNull = false
                Me.columnDRDiminution.AllowDBNull = false
                Me.columnDRDiminution.MaxLength = 30
                Me.columnCRDiminution.AllowDBNull = false
                Me.columnCRDiminution.MaxLength = 30
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnqIntSector.AllowDBNull = false
                Me.columnqRank.AllowDBNull = false
                Me.columnBoard.AllowDBNull = false
                ' Board allows two characters. Like the other required strings, it still accepts
                ' an empty string.
                Me.columnBoard.MaxLength = 2
                Me.columnCloseCycle.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnBndCalc_c.AllowDBNull = false
                Me.columnExFaceValue.AllowDBNull = false
                Me.columnExPreAcq.AllowDBNull = false
                Me.columnExPreAcqSC.AllowDBNull = false
                Me.columnPreAcqSC.AllowDBNull = false
                Me.columnTestValue.AllowDBNull = false
                Me.columnvaHedgeTagKey.AllowDBNull = false
                Me.columnvaHedgeTagKey.MaxLength = 30
                Me.columniMultiEvtFlag.AllowDBNull = false
                Me.columnfPriceMultiple.AllowDBNull = false
                Me.columnfRefPrice.AllowDBNull = false
                Me.columniDelta.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                ' KeyInBy is the last column in the table that is both required and
                ' length-limited.
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                ' qIndexBenchmark, qAssetClass and qCompanyID get length limits only, so each may
                ' be DBNull. The Add overload leaves DBNull there when Nothing is passed.
                Me.columnqIndexBenchmark.MaxLength = 20
                Me.columnqAssetClass.MaxLength = 10
                ' qCompanyID accepts up to five characters, so a six-character ID such as "ABCDEF"
                ' is rejected when it is set.
                Me.columnqCompanyID.MaxLength = 5
            End Sub
            
        End Class
        
    End Class
    
End Namespace
