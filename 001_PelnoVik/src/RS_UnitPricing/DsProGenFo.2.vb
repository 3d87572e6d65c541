' Defines part of the strongly typed DataSet DsProGenFo, made of two nested typed DataTable
' classes whose typed members wrap the plain DataTable API. The upper table builds its columns in
' a fixed order in InitClass. It adds rows by passing values by position and finds rows by the
' two-column key qBatchID plus TradeFeed_ID. It rebinds its column fields by name after cloning,
' and it raises typed row events. The lower table, FoCTMPositionTrnDataTable, holds one private
' DataColumn field per column, which its constructors fill through InitClass or InitVars. Those
' fields must be set before any column accessor or row method is used.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_UnitPricing
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet

    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)

        ''' <summary>
        ''' Builds a typed row from one argument per column. NewRow goes through NewRowFromBuilder,
        ''' so the new row is already a FoIntBloombergAIMTrnRow. The values are copied into it by
        ''' position, and Rows.Add then attaches it, at which point the table's rules apply:
        ''' non-null columns, string MaxLength and the unique key. Passing a qBatchID and
        ''' TradeFeed_ID pair that is already in the table makes the add throw, and nothing is
        ''' appended. The new row is returned in the Added state so the caller can keep a reference
        ''' to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overloads Function AddFoIntBloombergAIMTrnRow(ByVal qBatchID As String, ByVal TradeFeed_ID As String, ByVal TransactionNumber As String, ByVal SecurityProductKey As Integer, ByVal AsOfTradeDate As Date, ByVal RecordType As Integer, ByVal TraderAccountName As String, ByVal SecurityIdentifier As String, ByVal BuySellCoverShortFlag As String, ByVal TradeDate As Date, ByVal SettlementDate As Date, ByVal Price As Double, ByVal Yield As Double, ByVal TradeAmount As Decimal, ByVal CustomerAccountCounterParty As String, ByVal SettlementAmount As Decimal, ByVal AccruedInterestRepoInterest As Double, ByVal SettlementCurrencyRate As Double, ByVal SeriesExchangeCode As String, ByVal Ticker As String, ByVal CouponStrikePrice As Double, ByVal SettlementCurrencyISOCode As String, ByVal MaturityDateExpirationDate As Date, ByVal DaysToMaturity As Integer, ByVal PrincipalLoanAmount As Decimal, ByVal TransactionCosts_Id As String, ByVal Type As String, ByVal MasterTicketNumber As String, ByVal TransactionType As String, ByVal Remark As String, ByVal UploadTime As Date, ByVal SalespersonLogin As String, ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
            Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow(), FoIntBloombergAIMTrnRow)
            ' Array positions must follow the column order set up in InitClass: element 0 goes to
            ' qBatchID, element 1 to TradeFeed_ID, and so on through KeyInBy. Reordering either
            ' the parameters or the columns would silently shift values into the wrong columns, or
            ' make the ItemArray assignment throw when a value cannot be converted to the column's
            ' type.
            Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
            ' ItemArray sets all columns of the still-detached row in one step, so no partially
            ' filled row ever becomes visible in the table.
            rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
            ' Adding is the step that attaches the row and checks the primary-key constraint
            ' against rows already present.
            Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
            Return rowFoIntBloombergAIMTrnRow
        End Function

        ''' <summary>
        ''' Looks up a row through the table's primary key, which InitClass defines as qBatchID
        ''' followed by TradeFeed_ID. The key values must be passed in that same order. Rows.Find
        ''' returns Nothing when no row matches, so callers must test the result before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
            Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}), FoIntBloombergAIMTrnRow)
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the schema into a new instance made by CreateInstance, but it does
        ''' not set this class's private column fields. InitVars rebinds them by name on the copy,
        ''' so that the typed column accessors and the row members work on the clone. Without that
        ''' step those fields would stay Nothing on the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone, FoIntBloombergAIMTrnDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Base cloning and copying call this to get a new table, so returning the typed class
        ''' keeps the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoIntBloombergAIMTrnDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by looking the column up by name in the existing Columns
        ''' collection. It is used when columns already exist but the fields are unset, as after
        ''' Clone. A name that does not match any column leaves its field as Nothing, so these
        ''' strings must stay in step with the names given in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub InitVars()
            Me.columnqBatchID = MyBase.Columns("qBatchID")
            Me.columnTradeFeed_ID = MyBase.Columns("TradeFeed_ID")
            Me.columnTransactionNumber = MyBase.Columns("TransactionNumber")
            Me.columnSecurityProductKey = MyBase.Columns("SecurityProductKey")
            Me.columnAsOfTradeDate = MyBase.Columns("AsOfTradeDate")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnTraderAccountName = MyBase.Columns("TraderAccountName")
            Me.columnSecurityIdentifier = MyBase.Columns("SecurityIdentifier")
            Me.columnBuySellCoverShortFlag = MyBase.Columns("BuySellCoverShortFlag")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnSettlementDate = MyBase.Columns("SettlementDate")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnYield = MyBase.Columns("Yield")
            Me.columnTradeAmount = MyBase.Columns("TradeAmount")
            Me.columnCustomerAccountCounterParty = MyBase.Columns("CustomerAccountCounterParty")
            Me.columnSettlementAmount = MyBase.Columns("SettlementAmount")
            Me.columnAccruedInterestRepoInterest = MyBase.Columns("AccruedInterestRepoInterest")
            Me.columnSettlementCurrencyRate = MyBase.Columns("SettlementCurrencyRate")
            Me.columnSeriesExchangeCode = MyBase.Columns("SeriesExchangeCode")
            Me.columnTicker = MyBase.Columns("Ticker")
            Me.columnCouponStrikePrice = MyBase.Columns("CouponStrikePrice")
            Me.columnSettlementCurrencyISOCode = MyBase.Columns("SettlementCurrencyISOCode")
            Me.columnMaturityDateExpirationDate = MyBase.Columns("MaturityDateExpirationDate")
            Me.columnDaysToMaturity = MyBase.Columns("DaysToMaturity")
            Me.columnPrincipalLoanAmount = MyBase.Columns("PrincipalLoanAmount")
            Me.columnTransactionCosts_Id = MyBase.Columns("TransactionCosts_Id")
            Me.columnType = MyBase.Columns("Type")
            Me.columnMasterTicketNumber = MyBase.Columns("MasterTicketNumber")
            Me.columnTransactionType = MyBase.Columns("TransactionType")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnUploadTime = MyBase.Columns("UploadTime")
            Me.columnSalespersonLogin = MyBase.Columns("SalespersonLogin")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub

        ''' <summary>
        ''' Creates every column with its type and adds it to Columns. The order of the additions
        ''' fixes each column's ordinal and therefore the position each value takes in
        ''' AddFoIntBloombergAIMTrnRow. The constraints and column limits are set after all columns
        ''' exist, because they refer to the column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitClass()
            ' String, Integer, Date, Double and Decimal column types set here decide how assigned
            ' values are converted; for example, money amounts use Decimal while Price and Yield
            ' use Double.
            Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBatchID)
            Me.columnTradeFeed_ID = New Global.System.Data.DataColumn("TradeFeed_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeFeed_ID)
            Me.columnTransactionNumber = New Global.System.Data.DataColumn("TransactionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionNumber)
            Me.columnSecurityProductKey = New Global.System.Data.DataColumn("SecurityProductKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityProductKey)
            Me.columnAsOfTradeDate = New Global.System.Data.DataColumn("AsOfTradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsOfTradeDate)
            Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnTraderAccountName = New Global.System.Data.DataColumn("TraderAccountName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraderAccountName)
            Me.columnSecurityIdentifier = New Global.System.Data.DataColumn("SecurityIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityIdentifier)
            Me.columnBuySellCoverShortFlag = New Global.System.Data.DataColumn("BuySellCoverShortFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellCoverShortFlag)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettlementDate = New Global.System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementDate)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnYield = New Global.System.Data.DataColumn("Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYield)
            Me.columnTradeAmount = New Global.System.Data.DataColumn("TradeAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeAmount)
            Me.columnCustomerAccountCounterParty = New Global.System.Data.DataColumn("CustomerAccountCounterParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAccountCounterParty)
            Me.columnSettlementAmount = New Global.System.Data.DataColumn("SettlementAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementAmount)
            Me.columnAccruedInterestRepoInterest = New Global.System.Data.DataColumn("AccruedInterestRepoInterest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterestRepoInterest)
            Me.columnSettlementCurrencyRate = New Global.System.Data.DataColumn("SettlementCurrencyRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyRate)
            Me.columnSeriesExchangeCode = New Global.System.Data.DataColumn("SeriesExchangeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesExchangeCode)
            Me.columnTicker = New Global.System.Data.DataColumn("Ticker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicker)
            Me.columnCouponStrikePrice = New Global.System.Data.DataColumn("CouponStrikePrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponStrikePrice)
            Me.columnSettlementCurrencyISOCode = New Global.System.Data.DataColumn("SettlementCurrencyISOCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettlementCurrencyISOCode)
            Me.columnMaturityDateExpirationDate = New Global.System.Data.DataColumn("MaturityDateExpirationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDateExpirationDate)
            Me.columnDaysToMaturity = New Global.System.Data.DataColumn("DaysToMaturity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysToMaturity)
            Me.columnPrincipalLoanAmount = New Global.System.Data.DataColumn("PrincipalLoanAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalLoanAmount)
            Me.columnTransactionCosts_Id = New Global.System.Data.DataColumn("TransactionCosts_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionCosts_Id)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnMasterTicketNumber = New Global.System.Data.DataColumn("MasterTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterTicketNumber)
            Me.columnTransactionType = New Global.System.Data.DataColumn("TransactionType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransactionType)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnUploadTime = New Global.System.Data.DataColumn("UploadTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUploadTime)
            Me.columnSalespersonLogin = New Global.System.Data.DataColumn("SalespersonLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalespersonLogin)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing True makes this two-column unique constraint the table's primary key, which
            ' both Rows.Find and FindByqBatchIDTradeFeed_ID depend on. For example, adding a
            ' second row with qBatchID "B1" and TradeFeed_ID "T1" when one already exists is
            ' rejected. Whether "b1" counts as the same key follows the table's CaseSensitive
            ' setting.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, True))
            ' Every column is marked non-null, so a row cannot be added while any column still
            ' holds DBNull. MaxLength is set on the string columns only. For example,
            ' SettlementCurrencyISOCode allows 3 characters, so "USD" fits and a 4-character code
            ' is rejected, while qBatchID allows up to 19 characters.
            Me.columnqBatchID.AllowDBNull = False
            Me.columnqBatchID.MaxLength = 19
            Me.columnTradeFeed_ID.AllowDBNull = False
            Me.columnTradeFeed_ID.MaxLength = 50
            Me.columnTransactionNumber.AllowDBNull = False
            Me.columnTransactionNumber.MaxLength = 50
            Me.columnSecurityProductKey.AllowDBNull = False
            Me.columnAsOfTradeDate.AllowDBNull = False
            Me.columnRecordType.AllowDBNull = False
            Me.columnTraderAccountName.AllowDBNull = False
            Me.columnTraderAccountName.MaxLength = 50
            Me.columnSecurityIdentifier.AllowDBNull = False
            Me.columnSecurityIdentifier.MaxLength = 50
            Me.columnBuySellCoverShortFlag.AllowDBNull = False
            Me.columnBuySellCoverShortFlag.MaxLength = 50
            Me.columnTradeDate.AllowDBNull = False
            Me.columnSettlementDate.AllowDBNull = False
            Me.columnPrice.AllowDBNull = False
            Me.columnYield.AllowDBNull = False
            Me.columnTradeAmount.AllowDBNull = False
            Me.columnCustomerAccountCounterParty.AllowDBNull = False
            Me.columnCustomerAccountCounterParty.MaxLength = 20
            Me.columnSettlementAmount.AllowDBNull = False
            Me.columnAccruedInterestRepoInterest.AllowDBNull = False
            Me.columnSettlementCurrencyRate.AllowDBNull = False
            Me.columnSeriesExchangeCode.AllowDBNull = False
            Me.columnSeriesExchangeCode.MaxLength = 50
            Me.columnTicker.AllowDBNull = False
            Me.columnTicker.MaxLength = 50
            Me.columnCouponStrikePrice.AllowDBNull = False
            Me.columnSettlementCurrencyISOCode.AllowDBNull = False
            Me.columnSettlementCurrencyISOCode.MaxLength = 3
            Me.columnMaturityDateExpirationDate.AllowDBNull = False
            Me.columnDaysToMaturity.AllowDBNull = False
            Me.columnPrincipalLoanAmount.AllowDBNull = False
            Me.columnTransactionCosts_Id.AllowDBNull = False
            Me.columnTransactionCosts_Id.MaxLength = 50
            Me.columnType.AllowDBNull = False
            Me.columnType.MaxLength = 50
            Me.columnMasterTicketNumber.AllowDBNull = False
            Me.columnMasterTicketNumber.MaxLength = 50
            Me.columnTransactionType.AllowDBNull = False
            Me.columnTransactionType.MaxLength = 50
            Me.columnRemark.AllowDBNull = False
            Me.columnRemark.MaxLength = 50
            Me.columnUploadTime.AllowDBNull = False
            Me.columnSalespersonLogin.AllowDBNull = False
            Me.columnSalespersonLogin.MaxLength = 50
            Me.columnKeyInBy.AllowDBNull = False
            Me.columnKeyInBy.MaxLength = 50
        End Sub

        ''' <summary>
        ''' Returns an empty, detached typed row. Every column is non-null, so the caller must set
        ''' all of them before adding the row to Rows, or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
            Return CType(Me.NewRow, FoIntBloombergAIMTrnRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row this table creates is the typed row class; the casts in
        ''' NewFoIntBloombergAIMTrnRow and AddFoIntBloombergAIMTrnRow rely on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoIntBloombergAIMTrnRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the typed row type, so that row arrays it builds hold the typed row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoIntBloombergAIMTrnRow)
        End Function

        ''' <summary>
        ''' Runs the base handler first, so the DataTable's own RowChanged event fires before the
        ''' typed event. The typed event is raised only when its backing delegate has subscribers,
        ''' which saves allocating event arguments when nobody listens. The same pattern is repeated
        ''' in the three handlers below it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                ' e.Row is cast to the typed row, which holds because NewRowFromBuilder only
                ' creates that type; e.Action is passed through so handlers can tell add, change
                ' or commit apart.
                RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row, FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a change is applied, so subscribers see the row while it still has its
        ''' earlier values and state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row, FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires after a row has been marked deleted. Its current values can no longer be read
        ''' through the normal accessors at that point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row, FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Fires before a deletion takes effect, while the row's values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row, FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted. A
        ''' later database update therefore sees no deletion for that row; callers who need the
        ''' delete sent on must call Delete on the row instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. The type is
        ''' a sequence of any XSD-namespace content, zero or more times, followed by at least one
        ''' diffgram element. It also carries fixed attributes naming the DataSet namespace and the
        ''' table type. As a side effect it adds the whole DataSet schema to xs, unless a
        ''' byte-identical schema with the same target namespace is already in the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DsProGenFo is created only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded number of occurrences.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparing is needed only when xs already holds some schema for this target
            ' namespace; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once into s1; each candidate schema in the set is then written into
                    ' s2 for a byte comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write lets one stream be reused for each
                        ' candidate, without bytes from the previous candidate remaining.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first, since schemas of different length
                        ' cannot match and need no byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops at the first pair of bytes that
                            ' differ, or at the end of s1.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in xs. The type is returned without adding the
                            ' schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' No byte-identical schema was found, so the DataSet schema is added; the new schema
            ' is then available for later calls.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)

        ''' <summary>
        ''' Each private field holds one column of FoCTMPositionTrnDataTable. The fields are filled
        ''' either by InitClass, when the columns are built, or by InitVars, when existing columns
        ''' are looked up. Until then the matching column accessor returns Nothing.
        ''' </summary>
        Private columnqCTMID As Global.System.Data.DataColumn

        Private columnqBlockID As Global.System.Data.DataColumn

        Private columnqAllocationID As Global.System.Data.DataColumn

        Private columnBrokerBIC As Global.System.Data.DataColumn

        Private columnClientBIC As Global.System.Data.DataColumn

        Private columnqProductType As Global.System.Data.DataColumn

        Private columnqTrnCode As Global.System.Data.DataColumn

        Private columnTradeDate As Global.System.Data.DataColumn

        Private columnqStockCode As Global.System.Data.DataColumn

        Private columnDealPrice As Global.System.Data.DataColumn

        Private columnSettleDate As Global.System.Data.DataColumn

        Private columnSettCurrency As Global.System.Data.DataColumn

        Private columnBlock_Quantity As Global.System.Data.DataColumn

        Private columnBlock_GrossProceed As Global.System.Data.DataColumn

        Private columnBlock_Commission As Global.System.Data.DataColumn

        Private columnqFundCode As Global.System.Data.DataColumn

        Private columnAllocationQuantity As Global.System.Data.DataColumn

        Private columnAllocationGrossProceed As Global.System.Data.DataColumn

        Private columnAllocationNetProceed As Global.System.Data.DataColumn

        Private columnAllocationCommission As Global.System.Data.DataColumn

        Private columnClearingFee As Global.System.Data.DataColumn

        Private columnStampDuty As Global.System.Data.DataColumn

        Private columnGST As Global.System.Data.DataColumn

        Private columnAccInt As Global.System.Data.DataColumn

        Private columnOtherFee As Global.System.Data.DataColumn

        Private columnMatchStatus As Global.System.Data.DataColumn

        Private columnSource As Global.System.Data.DataColumn

        Private columnRemarks As Global.System.Data.DataColumn

        Private columnBrokerRefNo As Global.System.Data.DataColumn

        Private columnCycle As Global.System.Data.DataColumn

        Private columnValidated As Global.System.Data.DataColumn

        Private columnValidatedDate As Global.System.Data.DataColumn

        Private columnValidatedBy As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before building the columns. InitClass runs between BeginInit and
        ''' EndInit, so the table is not treated as fully initialized until the whole column set has
        ''' been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "FoCTMPositionTrn"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns, constraints or
        ''' rows. The source table must belong to a DataSet, because its settings are compared with
        ''' that DataSet's and a table without one would fail on the first comparison.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet's value. Otherwise they are left unset on this table, so they keep
            ' following whatever DataSet it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the columns from serialized data, but not this class's
        ''' field references, so InitVars must run afterwards to bind them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Typed access to the column objects, used to read column metadata or to index rows by
        ''' column. Each accessor returns Nothing if read before the fields are bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qCTMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCTMID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qBlockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBlockID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qAllocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAllocationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property BrokerBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerBIC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property


        ''' <summary>
        ''' Typed row events for this table. Subscribers receive handlers of the
        ''' FoCTMPositionTrnRowChangeEventHandler type, with the changing event fired before a
        ''' change and the changed event after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler

        ''' <summary>
        ''' The deleting and deleted pair mirrors the changing and changed pair, but for row
        ''' deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler

    End Class

End Class
End Namespace
