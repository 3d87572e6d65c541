' Defines a strongly typed table inside the DsProGenBo data set whose rows are
' pvLorvoVexPositionMstHstGetBndHoldingSelectRow objects, and holds one DataColumn reference per
' column in a private field. InitVars fills those fields by looking each column up by name in the
' table's own Columns collection, so the references are only usable once the columns exist there.
' CreateInstance lets the base DataTable copying logic produce a fresh table of this same derived
' type. The column fields are the state the members share: after InitVars they mirror what the
' Columns collection held at that moment, and nothing here refreshes them automatically.
Imports System
Imports System.Data
Imports System.Diagnostics

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstGetBndHoldingSelectRow)
            
            ''' <summary>
            ''' Each field caches the DataColumn found under the matching name, so code holding the
            ''' field can read or write row values through the column object without repeating a
            ''' string lookup per access.
            ''' </summary>
            Private columnqMasterFlag As DataColumn
            
            ''' <summary>
            ''' The fields stay Nothing until InitVars runs, and stay Nothing after it if the
            ''' collection has no column of that name.
            ''' </summary>
            Private columnHistoryDate As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnPurchaseDate As DataColumn
            
            Private columnMarketValueDate As DataColumn
            
            Private columnMaturityDate As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnParcelID As DataColumn
            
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
            
            Private columnDRGainsStock As DataColumn
            
            Private columnCRGainsStock As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnDRGainsExchg As DataColumn
            
            Private columnCRGainsExchg As DataColumn
            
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
            
            Private columnqBankAccNo As DataColumn
            
            Private columnqIntSector As DataColumn
            
            Private columnqRank As DataColumn
            
            Private columnBoard As DataColumn
            
            Private columnCloseCycle As DataColumn
            
            ''' <summary>
            ''' LCD and NCD here are separate columns from BndSecLCD and BndSecNCD further down; the
            ''' field names only keep them apart because the lookup strings differ.
            ''' </summary>
            Private columnLCD As DataColumn
            
            Private columnNCD As DataColumn
            
            Private columnBndCalc_c As DataColumn
            
            Private columnExFaceValue As DataColumn
            
            Private columnExPreAcq As DataColumn
            
            Private columnExPreAcqSC As DataColumn
            
            Private columnPreAcqSC As DataColumn
            
            Private columnTestValue As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            Private columnqBndLink As DataColumn
            
            Private columnISINCode As DataColumn
            
            Private columnqAssetClass As DataColumn
            
            Private columnStockName As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnqIssuerCode As DataColumn
            
            Private columnIssuedSize As DataColumn
            
            Private columnqAssetAccType As DataColumn
            
            Private columnStockCurrency As DataColumn
            
            Private columnqCountryID As DataColumn
            
            Private columnInactive As DataColumn
            
            Private columnStockCycle As DataColumn
            
            Private columnLowCostMV As DataColumn
            
            Private columnListedFlag As DataColumn
            
            Private columnIslamicFlag As DataColumn
            
            ''' <summary>
            ''' BndSecqRank is a different column from qRank above, bound through its own lookup
            ''' string.
            ''' </summary>
            Private columnBndSecqRank As DataColumn
            
            Private columnRatingAgency As DataColumn
            
            Private columnSingleIssue As DataColumn
            
            Private columnFrequency As DataColumn
            
            Private columnCoupon As DataColumn
            
            Private columnBndSecMaturityDate As DataColumn
            
            Private columnExcelBasis As DataColumn
            
            Private columnHolBasis As DataColumn
            
            Private columnSpread As DataColumn
            
            Private columnLCDAdj As DataColumn
            
            Private columnNCDAdj As DataColumn
            
            Private columnBndSecLCD As DataColumn
            
            Private columnBndSecNCD As DataColumn
            
            Private columnMaturityDate4NCD As DataColumn
            
            Private columnqBondType As DataColumn
            
            Private columnSpecialValuation As DataColumn
            
            Private columnCreditScore As DataColumn
            
            Private columnBndCustodian As DataColumn
            
            Private columnSecuredFlag As DataColumn
            
            Private columnForeignStock As DataColumn
            
            Private columnCallableDate As DataColumn
            
            Private columnBndTypeDesc As DataColumn
            
            Private columnTerm As DataColumn
            
            ''' <summary>
            ''' Holding this column as columnClass avoids any clash with the Visual Basic keyword;
            ''' only the string in InitVars ties it to the column named Class.
            ''' </summary>
            Private columnClass As DataColumn
            
            Private columnPayCoupon As DataColumn
            
            ''' <summary>
            ''' Overriding this factory is what keeps copies of the table strongly typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable.Clone and Copy create their new table through this call and then copy
                ' the schema into it, so returning the derived type means a clone is again this
                ' class with its row type; a plain DataTable here would lose both.
                Return New pvLorvoVexPositionMstHstGetBndHoldingSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Binds every cached column field to the column of the same name currently in the
            ''' table, one assignment per field and in the same order the fields are declared.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The DataColumnCollection indexer returns Nothing rather than throwing when no
                ' column has the given name, so a misspelled or absent name silently leaves its
                ' field Nothing and the failure only surfaces later as a null reference when that
                ' field is used.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' The lookup tries an exact-case match first and falls back to a case-insensitive
                ' one, so a column whose name differs only in letter case from the string here is
                ' still found.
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
                ' BookValue and BookValue1Int are looked up independently; the shared prefix does
                ' not link them in any way.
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
                ' The string must stay spelled exactly as the column is named, including
                ' AmortAccreation; correcting the spelling here alone would stop the column from
                ' being found.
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
                ' The underscore is part of the column name, so the string has to keep it to
                ' match.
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
                ' Calling InitVars again after columns are added, removed or replaced rebinds
                ' every field to whatever the collection holds at that time, which is the only way
                ' the cached references track schema changes.
                Me.columnBndSecqRank = MyBase.Columns("BndSecqRank")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSingleIssue = MyBase.Columns("SingleIssue")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnCoupon = MyBase.Columns("Coupon")
                ' MaturityDate, BndSecMaturityDate and MaturityDate4NCD are three distinct
                ' lookups, so each field follows its own column even though the names overlap.
                Me.columnBndSecMaturityDate = MyBase.Columns("BndSecMaturityDate")
                Me.columnExcelBasis = MyBase.Columns("ExcelBasis")
                Me.columnHolBasis = MyBase.Columns("HolBasis")
                Me.columnSpread = MyBase.Columns("Spread")
                Me.columnLCDAdj = MyBase.Columns("LCDAdj")
                Me.columnNCDAdj = MyBase.Columns("NCDAdj")
                Me.columnBndSecLCD = MyBase.Columns("BndSecLCD")
                Me.columnBndSecNCD = MyBase.Columns("BndSecNCD")
                ' The digit is part of the name, so the string must match it character for
                ' character.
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
                ' Renaming a column requires changing both this string and any code that reads the
                ' field; changing only the field name leaves the lookup intact.
                Me.columnClass = MyBase.Columns("Class")
                ' Last binding; a column added to the table later gets no cached field from this
                ' method unless a matching field and assignment are added here too.
                Me.columnPayCoupon = MyBase.Columns("PayCoupon")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
