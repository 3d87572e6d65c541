' Defines a typed, in-memory table of transaction history records inside the DsProGenFo DataSet,
' with 52 typed columns keyed by the pair HistoryDate and qTempTrnID. InitClass builds the
' columns, the key and the null and length rules. InitVars binds the column fields to those
' columns by name, and Clone calls it again so that a copy's fields point at the copy's own
' columns. Rows are created detached, filled, and then attached through one of the Add overloads,
' which is where the key, null and length rules take effect. The overridden row hooks pass each
' change and delete on to typed events, and GetTypedTableSchema describes the table for XML schema
' export, adding the DataSet schema to the caller's schema set only when no matching schema is
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOTransactionTrnHstDataTable
        Inherits TypedTableBase(Of FoDORDAVIOTransactionTrnHstRow)
        
        ''' <summary>
        ''' Raised after a row of this table is deleted, including by
        ''' RemoveFoDORDAVIOTransactionTrnHstRow. Handlers get the typed row and the action, but by
        ''' then the row is deleted or detached, so its current values may no longer be readable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOTransactionTrnHstRowDeleted As FoDORDAVIOTransactionTrnHstRowChangeEventHandler
        
        ''' <summary>
        ''' Use this overload when the caller filled a row field by field. If Rows.Add throws, the
        ''' row does not join the table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOTransactionTrnHstRow(ByVal row As FoDORDAVIOTransactionTrnHstRow)
            ' The row must come from NewFoDORDAVIOTransactionTrnHstRow of this table and must not
            ' already belong to a table. The key and null rules are enforced here.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Each argument maps to one of the 52
        ''' columns in InitClass order, and since no column takes DBNull, every argument must carry
        ''' a real value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow comes back detached and typed, because NewRowFromBuilder creates the typed
            ' row class, so the cast cannot fail.
            Dim rowFoDORDAVIOTransactionTrnHstRow As FoDORDAVIOTransactionTrnHstRow = CType(Me.NewRow,FoDORDAVIOTransactionTrnHstRow)
            ' The array has exactly 52 entries, one per column. Moving an argument here without
            ' moving its column in InitClass would put values into the wrong columns or fail type
            ' conversion. A Nothing element leaves that column at its default, DBNull, which the
            ' Add below then rejects.
            Dim columnValuesArray() As Object = New Object() {HistoryDate, qTempTrnID, qBatchID, qFundCode, qStockCode, qTrnCode, qTranMethod, qProductType, qCPCode, qUniqueRef, AccDate, TradeDate, SettleDate, MaturityDate, SettCurrency, UnitFaceValue, TranPrice, ExchgRateSF, GrossProceed, NetProceed, NetProceedFC, SaleCostFC, SaleCostSC, BuyParcelID, YieldRate, AccInt, InterestToMaturity, RolloverFlag, IslamicFlag, ExpBrokerageFee, ExpClearingFee, ExpStampDuty, ExpTax, ExpOtherFee, CorpExIncome, CorpExTax, CorpExFee, CorpExSettCurrency, OtherRef, ExercisePrice, ExerciseDate, CallDate, LCD, NCD, NewStockCode, CurrencyPair, UploadFlag, ErrDesc, ValidationResult, FileCategory, RecordSeq, qAssetAccType}
            ' Assigning ItemArray converts each element to its column's type while the row is
            ' still detached, so no key check has run yet.
            rowFoDORDAVIOTransactionTrnHstRow.ItemArray = columnValuesArray
            ' Rows.Add is where the composite key and the null rules are enforced. For example, a
            ' second row with the same HistoryDate and qTempTrnID as an existing row throws a
            ' ConstraintException and is not added.
            Me.Rows.Add(rowFoDORDAVIOTransactionTrnHstRow)
            ' The returned row is now attached, so later edits to it go through OnRowChanging and
            ' OnRowChanged.
            Return rowFoDORDAVIOTransactionTrnHstRow
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByHistoryDateqTempTrnID(ByVal HistoryDate As Date, ByVal qTempTrnID As String) As FoDORDAVIOTransactionTrnHstRow
            Return CType(Me.Rows.Find(New Object() {HistoryDate, qTempTrnID}),FoDORDAVIOTransactionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' Copies the schema but no rows. The base Clone builds the new object through
        ''' CreateInstance, so the cast to the typed table holds.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As FoDORDAVIOTransactionTrnHstDataTable = CType(MyBase.Clone,FoDORDAVIOTransactionTrnHstDataTable)
            ' Repoints every column field at the clone's own DataColumn objects, so that typed
            ' access on the clone reads the clone's columns rather than the source's.
            cln.InitVars
            Return cln
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy call this to get an instance of this typed class, so the result can
            ' be cast back to FoDORDAVIOTransactionTrnHstDataTable.
            Return New FoDORDAVIOTransactionTrnHstDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in this table's Columns collection. A name that does not
        ''' match one used in InitClass leaves that field as Nothing, so a column renamed in one
        ''' place must be renamed in the other.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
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
        ''' Runs once per fresh table to define its schema. InitVars relies on the exact names given
        ''' here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order columns are added here sets the ItemArray order used by
            ' AddFoDORDAVIOTransactionTrnHstRow and the element order in the serialised XML.
            Me.columnHistoryDate = New DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            ' Each column is added right after it is created, so its index equals its place in
            ' this list: HistoryDate is 0, qTempTrnID is 1, and qAssetAccType is 51.
            MyBase.Columns.Add(Me.columnHistoryDate)
            ' MappingType.Element makes each column a child element of the row element in XML, not
            ' an attribute.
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
            ' qTranMethod, RolloverFlag and IslamicFlag are Short columns, so a value outside the
            ' Short range fails conversion when it is assigned.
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
            ' Money amounts here are stored as Decimal and keep exact decimal digits, while
            ' TranPrice, ExchgRateSF, YieldRate and ExercisePrice below are Double.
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
            ' RecordSeq is an Integer column with no length limit, since MaxLength applies only to
            ' string columns.
            Me.columnRecordSeq = New DataColumn("RecordSeq", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSeq)
            Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            ' Passing True makes this unique constraint the table's PrimaryKey, which Rows.Find in
            ' FindByHistoryDateqTempTrnID needs. The same qTempTrnID may occur under two different
            ' HistoryDate values, but the same pair may occur only once.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnHistoryDate, Me.columnqTempTrnID}, true))
            ' No column in this table accepts DBNull, and none is given a default value. A row
            ' from NewFoDORDAVIOTransactionTrnHstRow must have every column set before it can be added.
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqTempTrnID.AllowDBNull = false
            ' Key part qTempTrnID and qBatchID accept at most 19 characters; a longer string is
            ' rejected by the column.
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = false
            Me.columnqBatchID.MaxLength = 19
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            ' qTrnCode holds at most 2 characters: "AB" fits, "ABC" is rejected.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = false
            Me.columnqProductType.AllowDBNull = false
            ' qProductType is capped at 3 characters, the same cap as SettCurrency,
            ' CorpExSettCurrency and qAssetAccType.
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
            ' 2147483647 is Integer.MaxValue, so OtherRef, like ErrDesc below, has no practical
            ' length cap.
            Me.columnOtherRef.MaxLength = 2147483647
            Me.columnExercisePrice.AllowDBNull = false
            Me.columnExerciseDate.AllowDBNull = false
            Me.columnCallDate.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnNewStockCode.AllowDBNull = false
            Me.columnNewStockCode.MaxLength = 50
            Me.columnCurrencyPair.AllowDBNull = false
            ' CurrencyPair accepts at most 7 characters.
            Me.columnCurrencyPair.MaxLength = 7
            Me.columnUploadFlag.AllowDBNull = false
            Me.columnUploadFlag.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = false
            Me.columnErrDesc.MaxLength = 2147483647
            Me.columnValidationResult.AllowDBNull = false
            ' ValidationResult is capped at 100 characters, and FileCategory below at 50.
            Me.columnValidationResult.MaxLength = 100
            Me.columnFileCategory.AllowDBNull = false
            Me.columnFileCategory.MaxLength = 50
            Me.columnRecordSeq.AllowDBNull = false
            Me.columnqAssetAccType.AllowDBNull = false
            Me.columnqAssetAccType.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Typed alternative to NewRow, so callers get FoDORDAVIOTransactionTrnHstRow without
        ''' casting.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOTransactionTrnHstRow() As FoDORDAVIOTransactionTrnHstRow
            ' The row is detached, so it is not checked against the constraint or the null rules
            ' until it is passed to AddFoDORDAVIOTransactionTrnHstRow.
            Return CType(Me.NewRow,FoDORDAVIOTransactionTrnHstRow)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Creating the typed row here is what makes the CType casts to
            ' FoDORDAVIOTransactionTrnHstRow in this class succeed for every row in the table.
            Return New FoDORDAVIOTransactionTrnHstRow(builder)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the DataTable which row class it holds, so typed row arrays come out as
            ' FoDORDAVIOTransactionTrnHstRow.
            Return GetType(FoDORDAVIOTransactionTrnHstRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so the DataTable's own RowChanged handlers run before the
        ''' typed event.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden ...Event field backing the event is Nothing while no handler is attached,
            ' which skips building the typed event arguments.
            If (Not (Me.FoDORDAVIOTransactionTrnHstRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOTransactionTrnHstRowChanged(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before an add or edit is applied, so handlers see the action that is about to
        ''' happen.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOTransactionTrnHstRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOTransactionTrnHstRowChanging(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows a delete, so the row passed to handlers is already marked deleted.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOTransactionTrnHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOTransactionTrnHstRowDeleted(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the delete is applied, so handlers can still read the row's current values
        ''' here, unlike in the Deleted event.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOTransactionTrnHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOTransactionTrnHstRowDeleting(Me, New FoDORDAVIOTransactionTrnHstRowChangeEvent(CType(e.Row,FoDORDAVIOTransactionTrnHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it deleted, so no
        ''' deleted row is left behind for a later update to see. Both delete events still fire.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOTransactionTrnHstRow(ByVal row As FoDORDAVIOTransactionTrnHstRow)
            ' The row must belong to this table's Rows collection.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema type for this table and makes sure the DataSet's own schema is in
        ''' the caller's schema set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new DsProGenFo is built only to read its Namespace and its serialisable schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard admits zero or more elements from the XML Schema namespace; a
            ' MaxOccurs of Decimal.MaxValue means unbounded.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DiffGram namespace, the
            ' format in which a DataSet writes rows with their change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so a reader of the schema can tell which
            ' namespace and which table type the element stands for.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOTransactionTrnHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is the one that must end up in xs, shared by every table type in
            ' it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are candidates for matching. If none
            ' exist, the code falls through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once to s1, and each candidate is written in
                    ' turn to s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate, so leftover bytes from the last
                        ' one cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose written length differs are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read in step while their bytes agree; the loop
                            ' stops at the first differing byte or at the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Once s1 has been read to its end, the schema counts as already
                            ' present, and the method returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no existing schema in the namespace matched, so the DataSet schema is
            ' added to the caller's set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
