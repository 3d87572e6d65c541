' Defines a typed DataTable for equity holding rows, including a bulk row-building method and the
' plumbing that keeps the table's cached column references valid. Rows enter the table in one of
' two ways: callers either add a prebuilt typed row or pass every column value positionally, and
' the method packs those values into a new row. Clone and CreateInstance make sure that copies of
' the table are of this typed class and not a plain DataTable. InitVars is what reconnects each
' per-column field to the live DataColumn of the same name. It must run after any step that
' produces a new instance with its own column collection, as Clone does.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
            
            ''' <summary>
            ''' Adds a row that the caller has already built, usually one from NewRow with its
            ''' fields set. Values the caller left unset keep their column defaults or DBNull. That
            ''' makes this overload the way to insert a row with some columns left empty, which the
            ''' positional overload below cannot do.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' DataRowCollection.Add throws if the row is already in this table or belongs to
                ' another table. It also throws when the row breaks a constraint on this table,
                ' such as a unique key or a column that disallows nulls. On success the row's
                ' state becomes Added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and inserts a row from one argument per column and returns it. The parameter
            ''' list is positional and mirrors the table's column order, including the duplicated
            ''' names with a trailing 1. Reordering columns in the schema without reordering these
            ''' parameters and the array below would silently put values into the wrong columns. A
            ''' type mismatch in such a case would surface as an exception instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstGetEqtHoldingSelectRow( _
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
                        ByVal qInvType As String,  _
                        ByVal BCC As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal qStockCode1 As String,  _
                        ByVal qEqtLink As String,  _
                        ByVal qBndLink As String,  _
                        ByVal qCshLink As String,  _
                        ByVal qDerLink As String,  _
                        ByVal ISINCode As String,  _
                        ByVal qAssetClass As String,  _
                        ByVal ComplianceAssetClass As String,  _
                        ByVal StockName As String,  _
                        ByVal Description As String,  _
                        ByVal qProductType1 As String,  _
                        ByVal IssuedSize As Double,  _
                        ByVal qIssuerCode As String,  _
                        ByVal qKLSESector As Short,  _
                        ByVal qIntSector1 As Short,  _
                        ByVal qAssetAccType As String,  _
                        ByVal StockCurrency As String,  _
                        ByVal qCountryID As String,  _
                        ByVal Inactive As Short,  _
                        ByVal StockCycle As Integer,  _
                        ByVal LowCostMV As Integer,  _
                        ByVal ListedFlag As Short,  _
                        ByVal IslamicFlag As Short,  _
                        ByVal KeyInDate1 As Date,  _
                        ByVal KeyInBy1 As String,  _
                        ByVal RebatableFlag As Boolean,  _
                        ByVal RebateFeeRate As Decimal,  _
                        ByVal IDSource As Integer,  _
                        ByVal qEqtLink1 As String,  _
                        ByVal PaidUpCapital As Double,  _
                        ByVal UnitTrust As String,  _
                        ByVal qStockType As String,  _
                        ByVal Board1 As String,  _
                        ByVal TranCall As Short,  _
                        ByVal Exchange As String,  _
                        ByVal OtherCode1 As String,  _
                        ByVal OtherCode2 As String,  _
                        ByVal ForeignStock As Short,  _
                        ByVal ExercisePrice As Double,  _
                        ByVal ExerciseDate As Date,  _
                        ByVal ParVal As Double,  _
                        ByVal MaturityDate1 As Date,  _
                        ByVal EqtCustAddDesc As String) As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                ' NewRow gives a detached row carrying this table's schema and column defaults.
                ' CType throws InvalidCastException if NewRow returns a row that is not of the
                ' typed row class. The row is not yet in Rows, so nothing is validated until the
                ' Add below.
                Dim rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow = CType(Me.NewRow,pvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The array's order, not the parameter names, decides which column each value
                ' lands in, because ItemArray assigns by index. With Option Strict Off, value-type
                ' arguments are boxed here without checks. A Date or Decimal reaches its column as
                ' passed, and conversion to the column's DataType happens only when ItemArray is
                ' set.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, ValFlag, Duration, MaturityProfit, qInvType, BCC, KeyInDate, KeyInBy, qStockCode1, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType1, IssuedSize, qIssuerCode, qKLSESector, qIntSector1, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate1, KeyInBy1, RebatableFlag, RebateFeeRate, IDSource, qEqtLink1, PaidUpCapital, UnitTrust, qStockType, Board1, TranCall, Exchange, OtherCode1, OtherCode2, ForeignStock, ExercisePrice, ExerciseDate, ParVal, MaturityDate1, EqtCustAddDesc}
                ' Setting ItemArray writes every element into the column at the same index,
                ' converting it to that column's DataType. It throws ArgumentException if the
                ' array has more elements than the table has columns, or if a value cannot be
                ' converted. Because every parameter is a value or a string, a Nothing string is
                ' the only way an argument here can leave a column without a value.
                rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow.ItemArray = columnValuesArray
                ' The row is added only after all values are in place. As a result, constraints
                ' are checked once against the complete row and not against a half-filled one. If
                ' Add throws, the row stays detached and the table is unchanged.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow)
                ' The same typed row instance is returned, so the caller can read its values back
                ' or attach it to related rows without searching the table.
                Return rowpvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            End Function
            
            ''' <summary>
            ''' Copies the schema without the data. It returns the result as DataTable to satisfy
            ''' the override, but the object is really of this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance, which is why the
                ' cast to this class succeeds. The new instance comes back with its own DataColumn
                ' objects, and at this point its cached column fields have not been set for them.
                Dim cln As pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
                ' Without this call, every cached column field on the clone stays unset. Any typed
                ' property or lookup that goes through those fields on the copy would then fail,
                ' even though the columns themselves exist.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable calls this factory whenever it needs a fresh table of the same kind,
                ' for example from Clone. Returning this class instead of a plain DataTable keeps
                ' copies strongly typed. The new instance's column fields are not bound here;
                ' callers such as Clone bind them through InitVars.
                Return New pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field to the DataColumn of the same name in this
            ''' instance's Columns collection. The string indexer returns Nothing for a name that is
            ''' not present. A column renamed in the schema but not here therefore leaves its field
            ''' as Nothing rather than raising an error at this point. The fault then shows up
            ''' later, when code uses that field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups run by name, so their order here does not matter. The field values
                ' are only correct once this instance's columns exist, which is why the method is
                ' called after cloning and not before.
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
                ' Cost and value amounts come in pairs with SC and FC suffixes. Each member of a
                ' pair is a distinct column with its own field, so both lines of every pair must
                ' be kept when the schema changes.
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
                ' Ratio, PriceCurr and the YTM columns are bound the same way as the Decimal
                ' amounts above. The positional Add overload, though, passes them as Double, so
                ' the column types and parameter types must be kept in step.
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
                ' The lowercase v, i and f prefixes are part of the column names as they stand.
                ' The lookup string must match the schema's name exactly as given here.
                Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
                Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
                Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columniDelta = MyBase.Columns("iDelta")
                Me.columnValFlag = MyBase.Columns("ValFlag")
                Me.columnDuration = MyBase.Columns("Duration")
                Me.columnMaturityProfit = MyBase.Columns("MaturityProfit")
                Me.columnqInvType = MyBase.Columns("qInvType")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                ' Columns with a trailing 1, such as qStockCode1, are separate columns from their
                ' unsuffixed twins such as qStockCode, and each has its own field. Binding a
                ' suffixed field to the unsuffixed name would make two typed accessors read and
                ' write the same column.
                Me.columnqStockCode1 = MyBase.Columns("qStockCode1")
                Me.columnqEqtLink = MyBase.Columns("qEqtLink")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnqCshLink = MyBase.Columns("qCshLink")
                Me.columnqDerLink = MyBase.Columns("qDerLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqProductType1 = MyBase.Columns("qProductType1")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnqKLSESector = MyBase.Columns("qKLSESector")
                ' qIntSector1 is bound separately from qIntSector, so the two can hold different
                ' values in the same row.
                Me.columnqIntSector1 = MyBase.Columns("qIntSector1")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                ' KeyInDate1 and KeyInBy1 are distinct from KeyInDate and KeyInBy, which are bound
                ' earlier. The positional Add overload likewise fills them from their own
                ' parameters.
                Me.columnKeyInDate1 = MyBase.Columns("KeyInDate1")
                Me.columnKeyInBy1 = MyBase.Columns("KeyInBy1")
                Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
                Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
                Me.columnIDSource = MyBase.Columns("IDSource")
                Me.columnqEqtLink1 = MyBase.Columns("qEqtLink1")
                Me.columnPaidUpCapital = MyBase.Columns("PaidUpCapital")
                Me.columnUnitTrust = MyBase.Columns("UnitTrust")
                Me.columnqStockType = MyBase.Columns("qStockType")
                ' Board1 is its own column and is not an alias of Board.
                Me.columnBoard1 = MyBase.Columns("Board1")
                Me.columnTranCall = MyBase.Columns("TranCall")
                Me.columnExchange = MyBase.Columns("Exchange")
                Me.columnOtherCode1 = MyBase.Columns("OtherCode1")
                Me.columnOtherCode2 = MyBase.Columns("OtherCode2")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
                Me.columnExerciseDate = MyBase.Columns("ExerciseDate")
                Me.columnParVal = MyBase.Columns("ParVal")
                ' MaturityDate1 is separate from MaturityDate, which is bound near the top, so
                ' each maturity date has its own field.
                Me.columnMaturityDate1 = MyBase.Columns("MaturityDate1")
                ' EqtCustAddDesc is the last column, matching the last element of the positional
                ' array in the Add overload. Appending a new column to the schema means adding a
                ' line after this one, a parameter after EqtCustAddDesc, and an array element at
                ' the end.
                Me.columnEqtCustAddDesc = MyBase.Columns("EqtCustAddDesc")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
