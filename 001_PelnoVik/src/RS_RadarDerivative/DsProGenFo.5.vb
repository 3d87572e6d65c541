' Defines the typed table that holds transaction history rows: 52 columns keyed by the pair
' HistoryDate and qTempTrnID. InitClass builds the column set, the primary key, the non-null rules
' and the length limits once, and InitVars later binds the column fields to those columns by name.
' Because NewRowFromBuilder makes every row a FoDORDAVIOTransactionTrnHstRow, the typed casts used
' by the add, find and event methods hold. The four row events from the base table are raised
' again as typed events, and a shared helper produces the XML schema type used to serialize the
' table.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOTransactionTrnHstDataTable
            Inherits TypedTableBase(Of FoDORDAVIOTransactionTrnHstRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is already marked deleted, so a handler that
            ''' reads the row's current values gets a DeletedRowInaccessibleException; it has to
            ''' read with DataRowVersion.Original instead.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOTransactionTrnHstRowDeleted As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller built with NewFoDORDAVIOTransactionTrnHstRow and filled.
            ''' Rows.Add throws if the row belongs to another table or is already in this one, if
            ''' any column is still DBNull, or if its HistoryDate and qTempTrnID pair matches a row
            ''' already in the table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOTransactionTrnHstRow(ByVal row As FoDORDAVIOTransactionTrnHstRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; the parameters follow the column order set
            ''' in InitClass, so the value in each position lands in the column at that index.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOTransactionTrnHstRow( _
                        ByVal HistoryDate As Date,  _
                        ByVal qTempTrnID As String,  _
                        ByVal qBatchID As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal qTranMethod As Short,  _
                        ByVal qProductType As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qUniqueRef As String,  _
                        ByVal AccDate As Date,  _
                        ByVal TradeDate As Date,  _
                        ByVal SettleDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal SettCurrency As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal TranPrice As Double,  _
                        ByVal ExchgRateSF As Double,  _
                        ByVal GrossProceed As Decimal,  _
                        ByVal NetProceed As Decimal,  _
                        ByVal NetProceedFC As Decimal,  _
                        ByVal SaleCostFC As Decimal,  _
                        ByVal SaleCostSC As Decimal,  _
                        ByVal BuyParcelID As String,  _
                        ByVal YieldRate As Double,  _
                        ByVal AccInt As Decimal,  _
                        ByVal InterestToMaturity As Decimal,  _
                        ByVal RolloverFlag As Short,  _
                        ByVal IslamicFlag As Short,  _
                        ByVal ExpBrokerageFee As Decimal,  _
                        ByVal ExpClearingFee As Decimal,  _
                        ByVal ExpStampDuty As Decimal,  _
                        ByVal ExpTax As Decimal,  _
                        ByVal ExpOtherFee As Decimal,  _
                        ByVal CorpExIncome As Decimal,  _
                        ByVal CorpExTax As Decimal,  _
                        ByVal CorpExFee As Decimal,  _
                        ByVal CorpExSettCurrency As String,  _
                        ByVal OtherRef As String,  _
                        ByVal ExercisePrice As Double,  _
                        ByVal ExerciseDate As Date,  _
                        ByVal CallDate As Date,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal NewStockCode As String,  _
                        ByVal CurrencyPair As String,  _
                        ByVal UploadFlag As String,  _
                        ByVal ErrDesc As String,  _
                        ByVal ValidationResult As String,  _
                        ByVal FileCategory As String,  _
                        ByVal RecordSeq As Integer,  _
                        ByVal qAssetAccType As String) As FoDORDAVIOTransactionTrnHstRow
                ' This cast works only because NewRowFromBuilder makes NewRow build
                ' FoDORDAVIOTransactionTrnHstRow instances.
                Dim rowFoDORDAVIOTransactionTrnHstRow As FoDORDAVIOTransactionTrnHstRow = CType(Me.NewRow,FoDORDAVIOTransactionTrnHstRow)
                ' The array is matched to the columns by position only, not by name. Moving a
                ' parameter without moving its column silently puts values in the wrong column, or
                ' fails the type conversion, for example when a String lands in a Date column.
                ' Each parameter type already matches its column's type, so no conversion happens
                ' in the normal case.
                Dim columnValuesArray() As Object = New Object() {HistoryDate, qTempTrnID, qBatchID, qFundCode, qStockCode, qTrnCode, qTranMethod, qProductType, qCPCode, qUniqueRef, AccDate, TradeDate, SettleDate, MaturityDate, SettCurrency, UnitFaceValue, TranPrice, ExchgRateSF, GrossProceed, NetProceed, NetProceedFC, SaleCostFC, SaleCostSC, BuyParcelID, YieldRate, AccInt, InterestToMaturity, RolloverFlag, IslamicFlag, ExpBrokerageFee, ExpClearingFee, ExpStampDuty, ExpTax, ExpOtherFee, CorpExIncome, CorpExTax, CorpExFee, CorpExSettCurrency, OtherRef, ExercisePrice, ExerciseDate, CallDate, LCD, NCD, NewStockCode, CurrencyPair, UploadFlag, ErrDesc, ValidationResult, FileCategory, RecordSeq, qAssetAccType}
                ' The values are checked as they are assigned, while the row is still detached. A
                ' string over its column's MaxLength throws here, before the table is touched; for
                ' example "ABC" for qTrnCode, whose limit is 2. A Nothing string leaves its column
                ' without a value, and Rows.Add then rejects the row.
                rowFoDORDAVIOTransactionTrnHstRow.ItemArray = columnValuesArray
                ' This is where the null rules and the primary key are enforced. If a row with the
                ' same HistoryDate and qTempTrnID already exists, a ConstraintException is thrown
                ' and the new row stays detached. A successful add raises the Changing and Changed
                ' events with the Add action.
                Me.Rows.Add(rowFoDORDAVIOTransactionTrnHstRow)
                ' The caller gets back the same instance that is now in the table. Its RowState is
                ' Added until AcceptChanges is called on the row, the table or the data set.
                Return rowFoDORDAVIOTransactionTrnHstRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-column primary key declared in InitClass. Both values are
            ''' needed: rows (d1, "T1") and (d2, "T1") can both exist, and only the date tells them
            ''' apart.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByHistoryDateqTempTrnID(ByVal HistoryDate As Date, ByVal qTempTrnID As String) As FoDORDAVIOTransactionTrnHstRow
                ' Rows.Find relies on the table's primary key and returns Nothing when no row has
                ' the pair, so callers must check the result before using it. The order of the key
                ' values must match the key's column order: HistoryDate first, then qTempTrnID.
                Return CType(Me.Rows.Find(New Object() {HistoryDate, qTempTrnID}),FoDORDAVIOTransactionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure, meaning its columns and constraints, but not its rows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone gets its new table from CreateInstance, which is why the result can
                ' be cast to this typed class rather than to a plain DataTable.
                Dim cln As FoDORDAVIOTransactionTrnHstDataTable = CType(MyBase.Clone,FoDORDAVIOTransactionTrnHstDataTable)
                ' Rebinds the clone's column fields to the clone's own columns; otherwise they
                ' would not point at the columns the clone actually holds.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base DataTable whenever it needs a fresh table of the same type, as
            ''' Clone does above.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoDORDAVIOTransactionTrnHstDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every column field from the columns currently in the table, by name. It
            ''' has to run after the column set has been filled by any means other than InitClass,
            ''' for example after cloning.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The string lookup returns Nothing when no column has that name, and the field is
                ' then Nothing too. A column renamed in InitClass has to be renamed here as well,
                ' or its field ends up empty.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqBatchID = MyBase.Columns("qBatchID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqTranMethod = MyBase.Columns("qTranMethod")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqUniqueRef = MyBase.Columns("qUniqueRef")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnExchgRateSF = MyBase.Columns("ExchgRateSF")
                Me.columnGrossProceed = MyBase.Columns("GrossProceed")
                Me.columnNetProceed = MyBase.Columns("NetProceed")
                Me.columnNetProceedFC = MyBase.Columns("NetProceedFC")
                Me.columnSaleCostFC = MyBase.Columns("SaleCostFC")
                Me.columnSaleCostSC = MyBase.Columns("SaleCostSC")
                Me.columnBuyParcelID = MyBase.Columns("BuyParcelID")
                Me.columnYieldRate = MyBase.Columns("YieldRate")
                Me.columnAccInt = MyBase.Columns("AccInt")
                Me.columnInterestToMaturity = MyBase.Columns("InterestToMaturity")
                Me.columnRolloverFlag = MyBase.Columns("RolloverFlag")
                Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
                Me.columnExpBrokerageFee = MyBase.Columns("ExpBrokerageFee")
                Me.columnExpClearingFee = MyBase.Columns("ExpClearingFee")
                Me.columnExpStampDuty = MyBase.Columns("ExpStampDuty")
                Me.columnExpTax = MyBase.Columns("ExpTax")
                Me.columnExpOtherFee = MyBase.Columns("ExpOtherFee")
                Me.columnCorpExIncome = MyBase.Columns("CorpExIncome")
                Me.columnCorpExTax = MyBase.Columns("CorpExTax")
                Me.columnCorpExFee = MyBase.Columns("CorpExFee")
                Me.columnCorpExSettCurrency = MyBase.Columns("CorpExSettCurrency")
                Me.columnOtherRef = MyBase.Columns("OtherRef")
                Me.columnExercisePrice = MyBase.Columns("ExercisePrice")
                Me.columnExerciseDate = MyBase.Columns("ExerciseDate")
                Me.columnCallDate = MyBase.Columns("CallDate")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnNewStockCode = MyBase.Columns("NewStockCode")
                Me.columnCurrencyPair = MyBase.Columns("CurrencyPair")
                Me.columnUploadFlag = MyBase.Columns("UploadFlag")
                Me.columnErrDesc = MyBase.Columns("ErrDesc")
                Me.columnValidationResult = MyBase.Columns("ValidationResult")
                Me.columnFileCategory = MyBase.Columns("FileCategory")
                Me.columnRecordSeq = MyBase.Columns("RecordSeq")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            End Sub
            
            ''' <summary>
            ''' Creates the 52 columns, the primary key and the per-column rules. Each DataColumn
            ''' gets a name, a .NET type, no expression (so its values are stored, not computed) and
            ''' Element mapping, so in XML every value is written as a child element of the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order AddFoDORDAVIOTransactionTrnHstRow expects its values.
                ' Changing this order means changing that array as well.
                Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHistoryDate)
                Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqBatchID = New DataColumn("qBatchID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqTranMethod = New DataColumn("qTranMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTranMethod)
                Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqUniqueRef = New DataColumn("qUniqueRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUniqueRef)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnExchgRateSF = New DataColumn("ExchgRateSF", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchgRateSF)
                Me.columnGrossProceed = New DataColumn("GrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGrossProceed)
                Me.columnNetProceed = New DataColumn("NetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceed)
                Me.columnNetProceedFC = New DataColumn("NetProceedFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNetProceedFC)
                Me.columnSaleCostFC = New DataColumn("SaleCostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSaleCostFC)
                Me.columnSaleCostSC = New DataColumn("SaleCostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSaleCostSC)
                Me.columnBuyParcelID = New DataColumn("BuyParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyParcelID)
                Me.columnYieldRate = New DataColumn("YieldRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYieldRate)
                Me.columnAccInt = New DataColumn("AccInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccInt)
                Me.columnInterestToMaturity = New DataColumn("InterestToMaturity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInterestToMaturity)
                Me.columnRolloverFlag = New DataColumn("RolloverFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRolloverFlag)
                Me.columnIslamicFlag = New DataColumn("IslamicFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamicFlag)
                Me.columnExpBrokerageFee = New DataColumn("ExpBrokerageFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpBrokerageFee)
                Me.columnExpClearingFee = New DataColumn("ExpClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpClearingFee)
                Me.columnExpStampDuty = New DataColumn("ExpStampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpStampDuty)
                Me.columnExpTax = New DataColumn("ExpTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpTax)
                Me.columnExpOtherFee = New DataColumn("ExpOtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExpOtherFee)
                Me.columnCorpExIncome = New DataColumn("CorpExIncome", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorpExIncome)
                Me.columnCorpExTax = New DataColumn("CorpExTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorpExTax)
                Me.columnCorpExFee = New DataColumn("CorpExFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorpExFee)
                Me.columnCorpExSettCurrency = New DataColumn("CorpExSettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCorpExSettCurrency)
                Me.columnOtherRef = New DataColumn("OtherRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherRef)
                Me.columnExercisePrice = New DataColumn("ExercisePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExercisePrice)
                Me.columnExerciseDate = New DataColumn("ExerciseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExerciseDate)
                Me.columnCallDate = New DataColumn("CallDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCallDate)
                Me.columnLCD = New DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCD)
                Me.columnNCD = New DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNCD)
                Me.columnNewStockCode = New DataColumn("NewStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewStockCode)
                Me.columnCurrencyPair = New DataColumn("CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCurrencyPair)
                Me.columnUploadFlag = New DataColumn("UploadFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFlag)
                Me.columnErrDesc = New DataColumn("ErrDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrDesc)
                Me.columnValidationResult = New DataColumn("ValidationResult", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValidationResult)
                Me.columnFileCategory = New DataColumn("FileCategory", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileCategory)
                Me.columnRecordSeq = New DataColumn("RecordSeq", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecordSeq)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                ' The final true makes this unique constraint the table's primary key on
                ' (HistoryDate, qTempTrnID). That key is what Rows.Find in
                ' FindByHistoryDateqTempTrnID searches on, and it is what makes Rows.Add reject a
                ' duplicate pair.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqTempTrnID}, true))
                ' Every column below is set to disallow DBNull. A row added without a value in any
                ' one of them throws when it is added to the table, so a row from
                ' NewFoDORDAVIOTransactionTrnHstRow needs all 52 columns filled first.
                Me.columnHistoryDate.AllowDBNull = false
                Me.columnqTempTrnID.AllowDBNull = false
                ' MaxLength on a String column counts characters and is checked whenever a value
                ' is set. A 20-character qTempTrnID throws, while 19 characters are accepted.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqBatchID.AllowDBNull = false
                Me.columnqBatchID.MaxLength = 19
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode accepts at most two characters; "AB" passes and "ABC" throws at
                ' assignment.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnqTranMethod.AllowDBNull = false
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqUniqueRef.AllowDBNull = false
                Me.columnqUniqueRef.MaxLength = 50
                Me.columnAccDate.AllowDBNull = false
                Me.columnTradeDate.AllowDBNull = false
                Me.columnSettleDate.AllowDBNull = false
                Me.columnMaturityDate.AllowDBNull = false
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnExchgRateSF.AllowDBNull = false
                Me.columnGrossProceed.AllowDBNull = false
                Me.columnNetProceed.AllowDBNull = false
                Me.columnNetProceedFC.AllowDBNull = false
                Me.columnSaleCostFC.AllowDBNull = false
                Me.columnSaleCostSC.AllowDBNull = false
                Me.columnBuyParcelID.AllowDBNull = false
                Me.columnBuyParcelID.MaxLength = 50
                Me.columnYieldRate.AllowDBNull = false
                Me.columnAccInt.AllowDBNull = false
                Me.columnInterestToMaturity.AllowDBNull = false
                Me.columnRolloverFlag.AllowDBNull = false
                Me.columnIslamicFlag.AllowDBNull = false
                Me.columnExpBrokerageFee.AllowDBNull = false
                Me.columnExpClearingFee.AllowDBNull = false
                Me.columnExpStampDuty.AllowDBNull = false
                Me.columnExpTax.AllowDBNull = false
                Me.columnExpOtherFee.AllowDBNull = false
                Me.columnCorpExIncome.AllowDBNull = false
                Me.columnCorpExTax.AllowDBNull = false
                Me.columnCorpExFee.AllowDBNull = false
                Me.columnCorpExSettCurrency.AllowDBNull = false
                Me.columnCorpExSettCurrency.MaxLength = 3
                Me.columnOtherRef.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so OtherRef has no practical length limit; only
                ' the non-null rule applies to it.
                Me.columnOtherRef.MaxLength = 2147483647
                Me.columnExercisePrice.AllowDBNull = false
                Me.columnExerciseDate.AllowDBNull = false
                Me.columnCallDate.AllowDBNull = false
                Me.columnLCD.AllowDBNull = false
                Me.columnNCD.AllowDBNull = false
                Me.columnNewStockCode.AllowDBNull = false
                Me.columnNewStockCode.MaxLength = 50
                Me.columnCurrencyPair.AllowDBNull = false
                ' CurrencyPair allows up to seven characters, so any longer string is rejected
                ' when the value is set.
                Me.columnCurrencyPair.MaxLength = 7
                Me.columnUploadFlag.AllowDBNull = false
                Me.columnUploadFlag.MaxLength = 2
                Me.columnErrDesc.AllowDBNull = false
                ' As with OtherRef, ErrDesc has the Integer.MaxValue limit and only the non-null
                ' rule restricts it.
                Me.columnErrDesc.MaxLength = 2147483647
                Me.columnValidationResult.AllowDBNull = false
                Me.columnValidationResult.MaxLength = 100
                Me.columnFileCategory.AllowDBNull = false
                Me.columnFileCategory.MaxLength = 50
                Me.columnRecordSeq.AllowDBNull = false
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOTransactionTrnHstRow() As FoDORDAVIOTransactionTrnHstRow
                ' The returned row is not yet in the table and must be passed to
                ' AddFoDORDAVIOTransactionTrnHstRow after every non-null column has been set.
                Return CType(Me.NewRow,FoDORDAVIOTransactionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Overrides the base hook that creates row objects. The builder argument comes from
            ''' the table itself, so this is the only place where the row type is chosen.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Makes every row created by this table, including rows created while reading XML,
                ' a FoDORDAVIOTransactionTrnHstRow, so the typed casts in this class hold.
                Return New FoDORDAVIOTransactionTrnHstRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates arrays of rows, so those
            ''' arrays hold FoDORDAVIOTransactionTrnHstRow elements rather than plain DataRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOTransactionTrnHstRow)
            End Function
            
            ''' <summary>
            ''' Every row event override follows the same pattern: call the base handler first, so
            ''' handlers on the untyped DataTable events run before the typed handlers, then raise
            ''' the typed event.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event arguments are only built when at least one handler is attached. The
                ' cast of e.Row cannot fail, because NewRowFromBuilder creates every row in this
                ' table.
                If (Not (Me.FoDORDAVIOTransactionTrnHstRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOTransactionTrnHstRowChanged(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing handlers run before the change is applied. An exception thrown by one
                ' of them propagates out of the call that made the change, such as Rows.Add.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOTransactionTrnHstRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOTransactionTrnHstRowChanging(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Runs after the row is marked deleted. e.Action is Delete, and the row remains in
                ' Rows until the change is accepted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOTransactionTrnHstRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOTransactionTrnHstRowDeleted(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
                End If
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the delete takes effect, so handlers here can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOTransactionTrnHstRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOTransactionTrnHstRowDeleting(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows outright. Rows.Remove acts like Delete followed by
            ''' AcceptChanges, so the row is not left in the table with a Deleted state to be picked
            ''' up later as a pending deletion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOTransactionTrnHstRow(ByVal row As FoDORDAVIOTransactionTrnHstRow)
                ' Raises the Deleting and Deleted events on the way out, just like a Delete call
                ' would.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns an XML schema complex type describing this table for XML serialization. As a
            ''' side effect, it registers the data set's schema in xs unless a matching one is
            ''' already there.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenFo is created only to read its Namespace and serialized schema;
                ' it holds no rows and is not kept.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard admits zero or more elements from the XML Schema namespace.
                ' Lax processing validates them only when a matching declaration is known.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the DataSet diffgram
                ' namespace. MaxOccurs is left at its default of one.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The two attributes fix the data set namespace and the table type name, which
                ' lets a reader of the schema tell which typed table the content belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOTransactionTrnHstDataTable"
                type.Attributes.Add(attribute2)
                ' The complex type is complete at this point. The rest of the method only decides
                ' whether dsSchema must also be added to xs.
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The duplicate check only starts when xs already has a schema for the same target
                ' namespace. When it has none, control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' dsSchema is serialized once into s1, and each candidate schema is then
                        ' written into s2 to be compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Resets s2 before each candidate so that bytes from an earlier
                            ' candidate cannot remain in the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A candidate whose serialized length differs is skipped without
                            ' reading any bytes; for example, a 4,096-byte s1 against a 4,100-byte
                            ' s2 moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first differing pair
                                ' of bytes or when s1 is exhausted. The loop body is empty because
                                ' the condition itself does the reading.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and the method returns
                                ' the type without adding dsSchema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed in every case, including when a schema
                        ' Write throws or the method returns early from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Runs when xs had no schema for the namespace or when no candidate matched;
                ' xs.Add can still throw if the schema set rejects the schema.
                xs.Add(dsSchema)
                ' The same complex type is returned on both paths, so callers cannot tell whether
                ' the schema was added.
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
