' Defines the schema and typed access for a table of transaction rows. InitClass builds 51 columns
' in a fixed order, makes qTempTrnID the primary key, forbids null in every column and caps string
' lengths. Rows are created through NewRow, which hands out the typed row class, then filled and
' added to Rows, either by the caller or in one step by the long AddFoDORDAVIOTransactionTrnRow
' overload. After that they can be found by qTempTrnID or removed. Each row change or delete
' raises the base event first and then a typed event. Clone and InitVars keep the column fields
' pointing at the columns of whichever table instance owns them.
Imports System.Data.SqlClient
Imports FendarenCommonLib.Common
Imports FendarenCommonLib.Common.SQLHelper

Namespace RS_UnitPricing


Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet

    Partial Public Class FoDORDAVIOTransactionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTransactionTrnRow)

        ''' <summary>
        ''' These typed events are raised by the overrides below after the matching base events. The
        ''' event arguments carry the row already cast to FoDORDAVIOTransactionTrnRow, together with the
        ''' action taken.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoDORDAVIOTransactionTrnRowChanged As FoDORDAVIOTransactionTrnRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting, before the row is marked deleted. Handlers can still read
        ''' every column of the row at that point.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoDORDAVIOTransactionTrnRowDeleting As FoDORDAVIOTransactionTrnRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted, when the row's state is already Deleted. Reading its current
        ''' column values then throws, so handlers that need the data should take it in the Deleting
        ''' event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event FoDORDAVIOTransactionTrnRowDeleted As FoDORDAVIOTransactionTrnRowChangeEventHandler

        ''' <summary>
        ''' Adds a row the caller made with NewFoDORDAVIOTransactionTrnRow on this table and then
        ''' filled in. The collection refuses a row that belongs to another table or is already
        ''' added. A null in any column, or a qTempTrnID that is already present, fails the rules
        ''' set in InitClass, and the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Sub AddFoDORDAVIOTransactionTrnRow(ByVal row As FoDORDAVIOTransactionTrnRow)
            ' Adding raises RowChanging and RowChanged with action Add. These reach the typed
            ' events through the overrides further down.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns the attached row. Each parameter
        ''' maps to a column by position, so the parameter list, the array below and the order of
        ''' Columns.Add in InitClass must stay in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Function AddFoDORDAVIOTransactionTrnRow(ByVal qTempTrnID As String, ByVal qBatchID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qTrnCode As String, ByVal qTranMethod As Short, ByVal qProductType As String, ByVal qCPCode As String, ByVal qUniqueRef As String, ByVal AccDate As Date, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal MaturityDate As Date, ByVal SettCurrency As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal ExchgRateSF As Double, ByVal GrossProceed As Decimal, ByVal NetProceed As Decimal, ByVal NetProceedFC As Decimal, ByVal SaleCostFC As Decimal, ByVal SaleCostSC As Decimal, ByVal BuyParcelID As String, ByVal YieldRate As Double, ByVal AccInt As Decimal, ByVal InterestToMaturity As Decimal, ByVal RolloverFlag As Short, ByVal IslamicFlag As Short, ByVal ExpBrokerageFee As Decimal, ByVal ExpClearingFee As Decimal, ByVal ExpStampDuty As Decimal, ByVal ExpTax As Decimal, ByVal ExpOtherFee As Decimal, ByVal CorpExIncome As Decimal, ByVal CorpExTax As Decimal, ByVal CorpExFee As Decimal, ByVal CorpExSettCurrency As String, ByVal OtherRef As String, ByVal ExercisePrice As Double, ByVal ExerciseDate As Date, ByVal CallDate As Date, ByVal LCD As Date, ByVal NCD As Date, ByVal NewStockCode As String, ByVal CurrencyPair As String, ByVal UploadFlag As String, ByVal ErrDesc As String, ByVal ValidationResult As String, ByVal FileCategory As String, ByVal RecordSeq As Integer, ByVal qAssetAccType As String) As FoDORDAVIOTransactionTrnRow
            ' The new row has this table's columns but is not yet in Rows, so nothing here is
            ' checked against the key or the null rules.
            Dim rowFoDORDAVIOTransactionTrnRow As FoDORDAVIOTransactionTrnRow = CType(Me.NewRow, FoDORDAVIOTransactionTrnRow)
            ' Holds 51 values in the same order the columns are added in InitClass: qTempTrnID
            ' goes to index 0, qBatchID to index 1, and qAssetAccType to index 50. Swapping two
            ' parameters of the same type, such as TradeDate and SettleDate, raises no error; each
            ' date is simply stored in the other's column.
            Dim columnValuesArray() As Object = New Object() {qTempTrnID, qBatchID, qFundCode, qStockCode, qTrnCode, qTranMethod, qProductType, qCPCode, qUniqueRef, AccDate, TradeDate, SettleDate, MaturityDate, SettCurrency, UnitFaceValue, TranPrice, ExchgRateSF, GrossProceed, NetProceed, NetProceedFC, SaleCostFC, SaleCostSC, BuyParcelID, YieldRate, AccInt, InterestToMaturity, RolloverFlag, IslamicFlag, ExpBrokerageFee, ExpClearingFee, ExpStampDuty, ExpTax, ExpOtherFee, CorpExIncome, CorpExTax, CorpExFee, CorpExSettCurrency, OtherRef, ExercisePrice, ExerciseDate, CallDate, LCD, NCD, NewStockCode, CurrencyPair, UploadFlag, ErrDesc, ValidationResult, FileCategory, RecordSeq, qAssetAccType}
            ' ItemArray sets all columns in one step and converts each value to its column's
            ' DataType. A value that cannot be converted throws here, before Add, so the table is
            ' left unchanged.
            rowFoDORDAVIOTransactionTrnRow.ItemArray = columnValuesArray
            ' The constraints are checked at this point. Every column forbids null and qTempTrnID
            ' is the primary key, so a second row with an existing qTempTrnID throws
            ' ConstraintException and this row stays out of the table.
            Me.Rows.Add(rowFoDORDAVIOTransactionTrnRow)
            ' The returned row is the same object now held in Rows. Later edits to it change the
            ' table and raise the change events.
            Return rowFoDORDAVIOTransactionTrnRow
        End Function

        ''' <summary>
        ''' Looks up a row through the primary key that Constraint1 sets in InitClass. The
        ''' one-element array matches the single key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As FoDORDAVIOTransactionTrnRow
            ' Rows.Find returns Nothing when no row has that qTempTrnID, and the cast passes
            ' Nothing through, so callers must check the result before using it.
            Return CType(Me.Rows.Find(New Object() {qTempTrnID}), FoDORDAVIOTransactionTrnRow)
        End Function

        ''' <summary>
        ''' Copies the schema, meaning columns and constraints, without the rows. The base copy is
        ''' made through CreateInstance, so it is this typed class and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoDORDAVIOTransactionTrnDataTable = CType(MyBase.Clone, FoDORDAVIOTransactionTrnDataTable)
            ' Re-points the clone's column fields, by name, at the clone's own DataColumn objects.
            ' This makes typed access on the clone read the clone rather than stale or empty
            ' fields.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, as Clone
        ''' does above. Returning this class rather than a plain DataTable is what lets Clone's cast
        ''' succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoDORDAVIOTransactionTrnDataTable()
        End Function

        ''' <summary>
        ''' Sets each column field from the Columns collection by name; it only reads columns and
        ''' creates none. The name lookup gives Nothing for a name that is not present, so a column
        ''' renamed in InitClass must be renamed here too, or its field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub InitVars()
            ' Names here must match the names given in InitClass exactly, column for column.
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
        ''' Builds the schema in three steps: it creates the 51 columns, adds the key constraint,
        ''' then sets the null and length rules. The order of the Columns.Add calls fixes each
        ''' column's index, and the ItemArray assignment in AddFoDORDAVIOTransactionTrnRow depends
        ''' on that index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitClass()
            ' Column index 0. Every column is created with no expression and maps to an XML
            ' element when the data set is written or read as XML.
            Me.columnqTempTrnID = New Global.System.Data.DataColumn("qTempTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTempTrnID)
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            ' qTranMethod, RolloverFlag and IslamicFlag are 16-bit Short columns. A value outside
            ' -32768 to 32767 cannot be stored in them.
            Me.columnqTranMethod = New Global.System.Data.DataColumn("qTranMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTranMethod)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqUniqueRef = New Global.System.Data.DataColumn("qUniqueRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUniqueRef)
            ' AccDate and the other Date columns also forbid null. A row needs a real date in each
            ' of them even where the date does not apply to that transaction.
            Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccDate)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnSettCurrency = New Global.System.Data.DataColumn("SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettCurrency)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            ' TranPrice, ExchgRateSF, YieldRate and ExercisePrice are Double, while the amounts
            ' are Decimal. In VB, arithmetic that mixes them yields a Double, and a Double such as
            ' 0.1 is held only approximately.
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnExchgRateSF = New Global.System.Data.DataColumn("ExchgRateSF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchgRateSF)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetProceedFC = New Global.System.Data.DataColumn("NetProceedFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceedFC)
            Me.columnSaleCostFC = New Global.System.Data.DataColumn("SaleCostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCostFC)
            Me.columnSaleCostSC = New Global.System.Data.DataColumn("SaleCostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleCostSC)
            Me.columnBuyParcelID = New Global.System.Data.DataColumn("BuyParcelID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyParcelID)
            Me.columnYieldRate = New Global.System.Data.DataColumn("YieldRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYieldRate)
            Me.columnAccInt = New Global.System.Data.DataColumn("AccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccInt)
            Me.columnInterestToMaturity = New Global.System.Data.DataColumn("InterestToMaturity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInterestToMaturity)
            Me.columnRolloverFlag = New Global.System.Data.DataColumn("RolloverFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRolloverFlag)
            Me.columnIslamicFlag = New Global.System.Data.DataColumn("IslamicFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamicFlag)
            Me.columnExpBrokerageFee = New Global.System.Data.DataColumn("ExpBrokerageFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpBrokerageFee)
            Me.columnExpClearingFee = New Global.System.Data.DataColumn("ExpClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpClearingFee)
            Me.columnExpStampDuty = New Global.System.Data.DataColumn("ExpStampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpStampDuty)
            Me.columnExpTax = New Global.System.Data.DataColumn("ExpTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpTax)
            Me.columnExpOtherFee = New Global.System.Data.DataColumn("ExpOtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpOtherFee)
            Me.columnCorpExIncome = New Global.System.Data.DataColumn("CorpExIncome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExIncome)
            Me.columnCorpExTax = New Global.System.Data.DataColumn("CorpExTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExTax)
            Me.columnCorpExFee = New Global.System.Data.DataColumn("CorpExFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExFee)
            Me.columnCorpExSettCurrency = New Global.System.Data.DataColumn("CorpExSettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorpExSettCurrency)
            Me.columnOtherRef = New Global.System.Data.DataColumn("OtherRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherRef)
            Me.columnExercisePrice = New Global.System.Data.DataColumn("ExercisePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExercisePrice)
            Me.columnExerciseDate = New Global.System.Data.DataColumn("ExerciseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExerciseDate)
            Me.columnCallDate = New Global.System.Data.DataColumn("CallDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallDate)
            Me.columnLCD = New Global.System.Data.DataColumn("LCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New Global.System.Data.DataColumn("NCD", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnNewStockCode = New Global.System.Data.DataColumn("NewStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewStockCode)
            Me.columnCurrencyPair = New Global.System.Data.DataColumn("CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyPair)
            Me.columnUploadFlag = New Global.System.Data.DataColumn("UploadFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadFlag)
            Me.columnErrDesc = New Global.System.Data.DataColumn("ErrDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrDesc)
            Me.columnValidationResult = New Global.System.Data.DataColumn("ValidationResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidationResult)
            Me.columnFileCategory = New Global.System.Data.DataColumn("FileCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileCategory)
            ' RecordSeq is the only Integer column, so ItemArray converts the value it receives
            ' for this column to a 32-bit integer.
            Me.columnRecordSeq = New Global.System.Data.DataColumn("RecordSeq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordSeq)
            Me.columnqAssetAccType = New Global.System.Data.DataColumn("qAssetAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAssetAccType)
            ' The True argument makes this unique constraint the table's primary key, which
            ' FindByqTempTrnID relies on. A repeated qTempTrnID is rejected whether it arrives on
            ' add or through a later edit of the key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTempTrnID}, True))
            Me.columnqTempTrnID.AllowDBNull = False
            ' Keeps the column marked unique; the primary-key constraint above already makes it
            ' so.
            Me.columnqTempTrnID.Unique = True
            ' MaxLength caps string length. qTempTrnID and qBatchID accept at most 19 characters,
            ' so an identifier of 20 characters is refused.
            Me.columnqTempTrnID.MaxLength = 19
            Me.columnqBatchID.AllowDBNull = False
            Me.columnqBatchID.MaxLength = 19
            Me.columnqFundCode.AllowDBNull = False
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = False
            Me.columnqStockCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = False
            ' qTrnCode and UploadFlag take at most 2 characters. qProductType, SettCurrency,
            ' CorpExSettCurrency and qAssetAccType take at most 3.
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqTranMethod.AllowDBNull = False
            Me.columnqProductType.AllowDBNull = False
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = False
            Me.columnqCPCode.MaxLength = 20
            Me.columnqUniqueRef.AllowDBNull = False
            Me.columnqUniqueRef.MaxLength = 50
            Me.columnAccDate.AllowDBNull = False
            Me.columnTradeDate.AllowDBNull = False
            Me.columnSettleDate.AllowDBNull = False
            Me.columnMaturityDate.AllowDBNull = False
            Me.columnSettCurrency.AllowDBNull = False
            Me.columnSettCurrency.MaxLength = 3
            Me.columnUnitFaceValue.AllowDBNull = False
            Me.columnTranPrice.AllowDBNull = False
            Me.columnExchgRateSF.AllowDBNull = False
            Me.columnGrossProceed.AllowDBNull = False
            Me.columnNetProceed.AllowDBNull = False
            Me.columnNetProceedFC.AllowDBNull = False
            Me.columnSaleCostFC.AllowDBNull = False
            Me.columnSaleCostSC.AllowDBNull = False
            Me.columnBuyParcelID.AllowDBNull = False
            Me.columnBuyParcelID.MaxLength = 50
            Me.columnYieldRate.AllowDBNull = False
            Me.columnAccInt.AllowDBNull = False
            Me.columnInterestToMaturity.AllowDBNull = False
            Me.columnRolloverFlag.AllowDBNull = False
            Me.columnIslamicFlag.AllowDBNull = False
            Me.columnExpBrokerageFee.AllowDBNull = False
            Me.columnExpClearingFee.AllowDBNull = False
            Me.columnExpStampDuty.AllowDBNull = False
            Me.columnExpTax.AllowDBNull = False
            Me.columnExpOtherFee.AllowDBNull = False
            Me.columnCorpExIncome.AllowDBNull = False
            Me.columnCorpExTax.AllowDBNull = False
            Me.columnCorpExFee.AllowDBNull = False
            Me.columnCorpExSettCurrency.AllowDBNull = False
            Me.columnCorpExSettCurrency.MaxLength = 3
            Me.columnOtherRef.AllowDBNull = False
            ' Integer.MaxValue puts no practical limit on OtherRef; ErrDesc below is set the same
            ' way.
            Me.columnOtherRef.MaxLength = Integer.MaxValue
            Me.columnExercisePrice.AllowDBNull = False
            Me.columnExerciseDate.AllowDBNull = False
            Me.columnCallDate.AllowDBNull = False
            Me.columnLCD.AllowDBNull = False
            Me.columnNCD.AllowDBNull = False
            Me.columnNewStockCode.AllowDBNull = False
            Me.columnNewStockCode.MaxLength = 50
            Me.columnCurrencyPair.AllowDBNull = False
            ' CurrencyPair takes at most 7 characters.
            Me.columnCurrencyPair.MaxLength = 7
            Me.columnUploadFlag.AllowDBNull = False
            Me.columnUploadFlag.MaxLength = 2
            Me.columnErrDesc.AllowDBNull = False
            Me.columnErrDesc.MaxLength = Integer.MaxValue
            Me.columnValidationResult.AllowDBNull = False
            Me.columnValidationResult.MaxLength = 100
            Me.columnFileCategory.AllowDBNull = False
            Me.columnFileCategory.MaxLength = 50
            ' RecordSeq, like the other non-string columns, gets no MaxLength, because MaxLength
            ' applies only to string columns.
            Me.columnRecordSeq.AllowDBNull = False
            Me.columnqAssetAccType.AllowDBNull = False
            Me.columnqAssetAccType.MaxLength = 3
        End Sub

        ''' <summary>
        ''' A new row's columns hold no values at first. Since every column forbids null, all 51
        ''' must be set before the row can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function NewFoDORDAVIOTransactionTrnRow() As FoDORDAVIOTransactionTrnRow
            ' The returned row is detached. It is not in the table, and Find cannot return it,
            ' until it is passed to AddFoDORDAVIOTransactionTrnRow.
            Return CType(Me.NewRow, FoDORDAVIOTransactionTrnRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This makes NewRow hand out the typed row class. The casts in
            ' AddFoDORDAVIOTransactionTrnRow, NewFoDORDAVIOTransactionTrnRow, FindByqTempTrnID and the event
            ' overrides all rely on it.
            Return New FoDORDAVIOTransactionTrnRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class belongs to this table. Arrays of rows that the base
        ''' builds, such as the result of Select, use this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoDORDAVIOTransactionTrnRow)
        End Function

        ''' <summary>
        ''' Each of the four event overrides runs the base handler first, so the untyped event fires
        ''' before the typed one. The cast of e.Row holds because every row this table creates comes
        ''' from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' e.Action tells handlers what happened, for example Add after Rows.Add, Change after
            ' an edit, or Commit after AcceptChanges.
            RaiseEvent FoDORDAVIOTransactionTrnRowChanged(Me, New FoDORDAVIOTransactionTrnRowChangeEvent(CType(e.Row, FoDORDAVIOTransactionTrnRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging is raised before a change is applied. An exception thrown by a handler of
        ''' either the base or the typed event stops that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FoDORDAVIOTransactionTrnRowChanging(Me, New FoDORDAVIOTransactionTrnRowChangeEvent(CType(e.Row, FoDORDAVIOTransactionTrnRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove and a row's Delete both lead here after the row has been marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FoDORDAVIOTransactionTrnRowDeleted(Me, New FoDORDAVIOTransactionTrnRowChangeEvent(CType(e.Row, FoDORDAVIOTransactionTrnRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the row is marked deleted, so both the base handlers and the typed handlers
        ''' still see its values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FoDORDAVIOTransactionTrnRowDeleting(Me, New FoDORDAVIOTransactionTrnRowChangeEvent(CType(e.Row, FoDORDAVIOTransactionTrnRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once. The row leaves the table
        ''' entirely, and no pending delete remains for a later database update. To keep a delete
        ''' that an adapter can send, call Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Sub RemoveFoDORDAVIOTransactionTrnRow(ByVal row As FoDORDAVIOTransactionTrnRow)
            ' Removing a row that is not in this table throws. The Deleting and Deleted events,
            ' both base and typed, are raised during this call.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class

End Namespace
