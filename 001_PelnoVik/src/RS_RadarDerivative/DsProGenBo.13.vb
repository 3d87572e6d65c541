' Holds one typed in-memory table of position records, with 76 columns cached in fields and rows
' looked up by a flag, a history date and an ID. InitVars binds each field to the base column
' collection by name. Clone calls InitVars again, so a copied table's fields point at its own
' columns. Rows enter either as ready-made row objects or through the long Add overload, which
' builds a row, fills it by position through ItemArray and appends it. Lookup by the three key
' values goes through Rows.Find, so a primary key must be defined on the table before
' FindByqMasterFlagHistoryDateqMasterID is used.
Imports System
Imports System.Data

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            ''' <summary>
            ''' Column fields get values only from InitVars, and each stays Nothing until it runs. A
            ''' name missing from Columns also leaves its field Nothing, because the string indexer
            ''' of a DataColumnCollection returns Nothing rather than throwing.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' HistoryDate sits between qMasterFlag and qMasterID, matching the order in which
            ''' FindByqMasterFlagHistoryDateqMasterID passes those three values to Rows.Find.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            ''' <summary>
            ''' PurchaseDate, MarketValueDate and MaturityDate are Date parameters in the Add
            ''' overload, a value type, so rows built there always carry a date in these columns
            ''' rather than DBNull.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
            ''' <summary>
            ''' Amount columns from here on are Decimal parameters in the Add overload. Rates,
            ''' ratios and prices such as ExchgRate, CheckValReturn and PriceCurr are Double. Each
            ''' value must suit its column's DataType when ItemArray is assigned, or the assignment
            ''' throws.
            ''' </summary>
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnDevCostFC As DataColumn
            
            Private columnStatus As DataColumn
            
            Private columnBookValue As DataColumn
            
            Private columnBookValue1Int As DataColumn
            
            Private columnMarketValueSC As DataColumn
            
            Private columnMarketValueFC As DataColumn
            
            Private columnRefMarketValueFC As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnExchgRate As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            ''' <summary>
            ''' Each DR and CR field sits next to its amount column and takes a String, not a
            ''' number, in the Add overload.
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
            
            ''' <summary>
            ''' qIntSector and iDelta are the only Short parameters among the columns, so callers
            ''' holding wider integers must narrow them before calling Add.
            ''' </summary>
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            ''' <summary>
            ''' LCD and NCD are further Date parameters, so like the other dates they cannot be
            ''' passed as Nothing through the Add overload.
            ''' </summary>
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
            
            Private columniDelta As DataColumn
            
            Private columnValFlag As DataColumn
            
            Private columnDuration As DataColumn
            
            Private columnMaturityProfit As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnTranPrice As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnWSPrice As DataColumn
            
            Private columnValCode As DataColumn
            
            ''' <summary>
            ''' ContractNote is the last field and the last value in the Add array. Its position,
            ''' index 75, must stay last for ItemArray to line up with the columns.
            ''' </summary>
            Private columnContractNote As DataColumn
            
            ''' <summary>
            ''' The four row events share one handler type. This part of the class only declares
            ''' them, and subscribers attach through the event names.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row that already exists. Rows.Add throws ArgumentException if the row
            ''' belongs to another table or is already in this one. With constraints enforced, a
            ''' duplicate primary key raises ConstraintException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and appends a row in one call and returns it already attached to the table.
            ''' Every parameter is either a value type or a String, so only String arguments can be
            ''' passed as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow produces a detached row carrying this table's schema and column defaults.
                ' The CType throws InvalidCastException if the row object is not of this row type.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' Array order must follow column ordinal order: qMasterFlag lands at index 0,
                ' HistoryDate at 1, and ContractNote at 75, giving 76 values for the 76 cached
                ' columns. Reordering parameters or columns without doing the same to the other
                ' shifts every later value into the wrong column or fails its type conversion.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, KeyInDate, KeyInBy, TranPrice, SettCurrency, WSPrice, ValCode, ContractNote}
                ' Assigning ItemArray writes all values in one step. A value that cannot be
                ' converted to its column's type throws here, before the row joins the table. An
                ' array longer than the column count throws ArgumentException.
                rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow.ItemArray = columnValuesArray
                ' Only at this point does the row join Rows, so constraint checks and row events
                ' see it fully filled. If the three lookup columns form the primary key, a
                ' duplicate qMasterFlag, HistoryDate, qMasterID triple fails here.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
                ' The returned reference is the same attached row, so later edits through it
                ' change the table's data directly.
                Return rowpvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its three key values. For example, (1, a history date, "M01")
            ''' returns the matching row, or Nothing when no row holds that triple.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                ' Rows.Find matches the array against the table's PrimaryKey columns in their
                ' defined order, so the key must be qMasterFlag, HistoryDate, qMasterID in that
                ' sequence. With no primary key set, Find throws MissingPrimaryKeyException. On a
                ' miss, Find returns Nothing and the CType passes that through.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the structure without rows. The base Clone copies columns and
            ''' constraints into a fresh instance but no data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates its new object through CreateInstance, which is why the
                ' cast to this table type holds.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable)
                ' Rebinding after the base copy makes the clone's column fields refer to the
                ' clone's own DataColumn objects. Without this step, typed access on the clone
                ' would not reflect its copied columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Supplies a fresh, empty table of this exact type whenever the base class needs one,
            ''' as Clone does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable()
            End Function
            
            ''' <summary>
            ''' Declared Friend, so it can be called from within the assembly but not from outside
            ''' it. Each call overwrites every field from the current Columns collection, so it can
            ''' safely run more than once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Binding is by column name, not ordinal. Renaming a column in the schema without
                ' changing the string here leaves the matching field Nothing.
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
                ' These bindings look columns up by name, so their order here does not matter,
                ' unlike the positional array in the Add overload.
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
                ' A new column needs a field, a binding line here and a value at the matching
                ' position in the Add overload's array.
                Me.columnContractNote = MyBase.Columns("ContractNote")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
