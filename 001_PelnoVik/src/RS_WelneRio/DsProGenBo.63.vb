' Rebinds the cached column fields of a typed position-holding table to the columns actually
' present in its Columns collection, and lets the table produce new instances of its own type.
' CreateInstance supplies an empty table of the derived class whenever the base DataTable needs a
' fresh copy. InitVars then looks up each column by its string name and stores that reference in
' the matching field. The names used here must match the names the columns were created with.
' Option Strict Off permits implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>Represents the strongly named DataTable class.</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Overriding CreateInstance makes DataTable operations such as Clone and Copy produce
            ''' this derived table rather than a plain DataTable, so the result keeps the typed row
            ''' class and the typed enumeration that TypedTableBase provides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returns a separate, newly constructed table that holds none of this table's
                ' rows; Clone copies the schema onto it and Copy then adds the rows.
                Return New pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Each assignment replaces a cached field with whatever the Columns collection holds
            ''' under that name, so the fields point at this table's own DataColumn objects and not
            ''' at those of a table it was copied from. The string indexer of DataColumnCollection
            ''' returns Nothing for a name it does not contain, so a misspelt or dropped name leaves
            ''' its field as Nothing and raises no error here. Friend scope lets other code in the
            ''' assembly call this after the column set changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is independent, so the order of these assignments has no effect. A
                ' column added to the table later gets no cached reference until InitVars runs
                ' again.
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
                ' Near-identical names such as CostSC and CostFC are separate lookups. Renaming
                ' one column in the schema affects only the field bound to that exact string.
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
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqBndLink = MyBase.Columns("qBndLink")
                Me.columnISINCode = MyBase.Columns("ISINCode")
                Me.columnqAssetClass = MyBase.Columns("qAssetClass")
                Me.columnStockName = MyBase.Columns("StockName")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
                Me.columnIssuedSize = MyBase.Columns("IssuedSize")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnInactive = MyBase.Columns("Inactive")
                Me.columnStockCycle = MyBase.Columns("StockCycle")
                Me.columnLowCostMV = MyBase.Columns("LowCostMV")
                Me.columnListedFlag = MyBase.Columns("ListedFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnBndSecqRank = MyBase.Columns("BndSecqRank")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSingleIssue = MyBase.Columns("SingleIssue")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnCoupon = MyBase.Columns("Coupon")
                ' BndSecMaturityDate is looked up separately from MaturityDate, which is bound
                ' earlier. Both names must exist in the collection, and one lookup never falls
                ' back to the other.
                Me.columnBndSecMaturityDate = MyBase.Columns("BndSecMaturityDate")
                Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
                Me.columnHolBasis = MyBase.Columns("HolBasis")
                Me.columnSpread = MyBase.Columns("Spread")
                Me.columnLCDAdj = MyBase.Columns("LCDAdj")
                Me.columnNCDAdj = MyBase.Columns("NCDAdj")
                Me.columnBndSecLCD = MyBase.Columns("BndSecLCD")
                Me.columnBndSecNCD = MyBase.Columns("BndSecNCD")
                ' MaturityDate4NCD, NCD and BndSecNCD are three distinct columns. Each must keep
                ' its exact spelling, or its field silently becomes Nothing.
                Me.columnMaturityDate4NCD = MyBase.Columns("MaturityDate4NCD")
                Me.columnqBondType = MyBase.Columns("qBondType")
                Me.columnSpecialValuation = MyBase.Columns("SpecialValuation")
                Me.columnCreditScore = MyBase.Columns("CreditScore")
                Me.columnBndCustodian = MyBase.Columns("BndCustodian")
                Me.columnSecuredFlag = MyBase.Columns("SecuredFlag")
                Me.columnForeignStock = MyBase.Columns("ForeignStock")
                Me.columnCallableDate = MyBase.Columns("CallableDate")
                Me.columnBndTypeDesc = MyBase.Columns("BndTypeDesc")
                Me.columnTerm = MyBase.Columns("Term")
                Me.columnClass = MyBase.Columns("Class")
                ' PayCoupon is the last field bound. Any column in the table that is not named in
                ' this method stays reachable through Columns but has no cached field.
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
