' Part of the typed DataSet DsProGenFo, holding two nested strongly typed tables whose rows are
' addressed by column fields instead of string names. The first table builds every column and a
' composite primary key on (qBatchID, TradeFeed_ID) in InitClass, and InitVars points its column
' fields back at the columns by name after a clone or deserialization. Rows are added positionally
' through ItemArray, found by the two-part key, and every base row event is re-raised as a typed
' event. GetTypedTableSchema gives XML serialization a schema type for the table and adds the
' DataSet's schema to the caller's schema set unless it is already there. The second table has
' constructors that set its name or copy settings from an existing table, and read-only properties
' that expose its column fields.
Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
        

		''' <summary>
		''' Builds a complete row from one argument per column and adds it to the table. The row is
		''' returned already attached, so callers must not add it again. Every argument is required,
		''' because InitClass sets AllowDBNull to false on each column.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoIntBloombergAIMTrnRow( _
                    ByVal qBatchID As String,  _
                    ByVal TradeFeed_ID As String,  _
                    ByVal TransactionNumber As String,  _
                    ByVal SecurityProductKey As Integer,  _
                    ByVal AsOfTradeDate As Date,  _
                    ByVal RecordType As Integer,  _
                    ByVal TraderAccountName As String,  _
                    ByVal SecurityIdentifier As String,  _
                    ByVal BuySellCoverShortFlag As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettlementDate As Date,  _
                    ByVal Price As Double,  _
                    ByVal Yield As Double,  _
                    ByVal TradeAmount As Decimal,  _
                    ByVal CustomerAccountCounterParty As String,  _
                    ByVal SettlementAmount As Decimal,  _
                    ByVal AccruedInterestRepoInterest As Double,  _
                    ByVal SettlementCurrencyRate As Double,  _
                    ByVal SeriesExchangeCode As String,  _
                    ByVal Ticker As String,  _
                    ByVal CouponStrikePrice As Double,  _
                    ByVal SettlementCurrencyISOCode As String,  _
                    ByVal MaturityDateExpirationDate As Date,  _
                    ByVal DaysToMaturity As Integer,  _
                    ByVal PrincipalLoanAmount As Decimal,  _
                    ByVal TransactionCosts_Id As String,  _
                    ByVal Type As String,  _
                    ByVal MasterTicketNumber As String,  _
                    ByVal TransactionType As String,  _
                    ByVal Remark As String,  _
                    ByVal UploadTime As Date,  _
                    ByVal SalespersonLogin As String,  _
                    ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            ' The new row is detached until Rows.Add.
            Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            ' ItemArray is matched to columns by position only, so this list must keep the exact
            ' column order used in InitClass. For example, the third value, TransactionNumber,
            ' lands in column index 2. Reordering either side silently shifts values into the
            ' wrong columns, or fails when a value cannot convert to the column's type.
            Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
            ' Each value is checked against its column when it is assigned. A string longer than
            ' the column's MaxLength throws here, before the row reaches the table, so a
            ' 20-character qBatchID fails against its limit of 19.
            rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
            ' Adding enforces the table's constraints. A second row with the same qBatchID and
            ' TradeFeed_ID pair throws a ConstraintException, and that row is not added.
            Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
            Return rowFoIntBloombergAIMTrnRow
        End Function
        
		''' <summary>
		''' Looks up a row by the composite primary key declared in InitClass and returns Nothing
		''' when no row matches.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
            ' Rows.Find matches key values by position against the primary key columns, so the
            ' order here must stay qBatchID then TradeFeed_ID, the same order as in the
            ' constraint.
            Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
        End Function
        
		''' <summary>
		''' The base Clone creates a new instance through CreateInstance and copies the schema into
		''' it, but no rows.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
            ' After the schema copy, the clone's typed column fields must be pointed at the
            ' clone's own columns. Without this, the column properties on the copy would return
            ' Nothing or columns that belong to another table.
            cln.InitVars
            Return cln
        End Function
        
		''' <summary>
		''' Called by the base class whenever it needs an empty table of this exact type, for
		''' example during Clone, so copies stay typed.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FoIntBloombergAIMTrnDataTable()
        End Function
        
		''' <summary>
		''' Looks up every column field by name in the table's existing column collection, without
		''' creating anything. It is used when the columns already exist, such as after a clone. The
		''' indexer returns Nothing for a name that is not found, so renaming a column in InitClass
		''' without renaming it here leaves that field as Nothing.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
		''' Creates the table's schema from scratch: it adds each column in a fixed order, declares
		''' the composite key, then sets nullability and string lengths. The column order here sets
		''' the positions that AddFoIntBloombergAIMTrnRow relies on.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize to XML as a child element rather than
            ' as an attribute. Every column in this table uses it.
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
            ' The last argument, true, makes this unique constraint the table's primary key, which
            ' FindByqBatchIDTradeFeed_ID and Rows.Find need. It goes after all the columns are
            ' added because the constraint refers to both key column objects.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
            ' No column in this table accepts DBNull, so a row that leaves any value unset cannot
            ' be added.
            Me.columnqBatchID.AllowDBNull = false
            ' MaxLength applies to string columns only, and the numeric and date columns get no
            ' limit. For qBatchID, 19 characters are accepted and a 20th makes the assignment
            ' throw.
            Me.columnqBatchID.MaxLength = 19
            Me.columnTradeFeed_ID.AllowDBNull = false
            Me.columnTradeFeed_ID.MaxLength = 50
            Me.columnTransactionNumber.AllowDBNull = false
            Me.columnTransactionNumber.MaxLength = 50
            Me.columnSecurityProductKey.AllowDBNull = false
            Me.columnAsOfTradeDate.AllowDBNull = false
            Me.columnRecordType.AllowDBNull = false
            Me.columnTraderAccountName.AllowDBNull = false
            Me.columnTraderAccountName.MaxLength = 50
            Me.columnSecurityIdentifier.AllowDBNull = false
            Me.columnSecurityIdentifier.MaxLength = 50
            Me.columnBuySellCoverShortFlag.AllowDBNull = false
            Me.columnBuySellCoverShortFlag.MaxLength = 50
            Me.columnTradeDate.AllowDBNull = false
            Me.columnSettlementDate.AllowDBNull = false
            Me.columnPrice.AllowDBNull = false
            Me.columnYield.AllowDBNull = false
            Me.columnTradeAmount.AllowDBNull = false
            Me.columnCustomerAccountCounterParty.AllowDBNull = false
            ' The counterparty column has a tighter limit of 20, unlike the 50 used for most text
            ' columns, so longer account identifiers are rejected.
            Me.columnCustomerAccountCounterParty.MaxLength = 20
            Me.columnSettlementAmount.AllowDBNull = false
            Me.columnAccruedInterestRepoInterest.AllowDBNull = false
            Me.columnSettlementCurrencyRate.AllowDBNull = false
            Me.columnSeriesExchangeCode.AllowDBNull = false
            Me.columnSeriesExchangeCode.MaxLength = 50
            Me.columnTicker.AllowDBNull = false
            Me.columnTicker.MaxLength = 50
            Me.columnCouponStrikePrice.AllowDBNull = false
            Me.columnSettlementCurrencyISOCode.AllowDBNull = false
            ' Three characters is the limit for the ISO currency code, so "EUR" fits while "EURO"
            ' throws on assignment.
            Me.columnSettlementCurrencyISOCode.MaxLength = 3
            Me.columnMaturityDateExpirationDate.AllowDBNull = false
            Me.columnDaysToMaturity.AllowDBNull = false
            Me.columnPrincipalLoanAmount.AllowDBNull = false
            Me.columnTransactionCosts_Id.AllowDBNull = false
            Me.columnTransactionCosts_Id.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnMasterTicketNumber.AllowDBNull = false
            Me.columnMasterTicketNumber.MaxLength = 50
            Me.columnTransactionType.AllowDBNull = false
            Me.columnTransactionType.MaxLength = 50
            Me.columnRemark.AllowDBNull = false
            Me.columnRemark.MaxLength = 50
            Me.columnUploadTime.AllowDBNull = false
            Me.columnSalespersonLogin.AllowDBNull = false
            Me.columnSalespersonLogin.MaxLength = 50
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
		''' <summary>
		''' Returns a detached, typed row that has the table's schema but is not in Rows. The caller
		''' must fill every non-null column and then add it through Rows.Add.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
            Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
        End Function
        
		''' <summary>
		''' The base NewRow calls this factory, which is why every row this table creates is a
		''' FoIntBloombergAIMTrnRow.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FoIntBloombergAIMTrnRow(builder)
        End Function
        
		''' <summary>
		''' Tells the base class the row type, which it uses when it creates row arrays, so they
		''' hold the typed row.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FoIntBloombergAIMTrnRow)
        End Function
        
		''' <summary>
		''' The base handlers run first so that untyped subscribers are notified before the typed
		''' event.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The typed event args are only allocated when there is at least one handler. In the
            ' four row event overrides, the row is cast to the typed row, which holds because
            ' NewRowFromBuilder only produces that type.
            If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
		''' <summary>
		''' RowChanging is raised before the change is committed, so an exception thrown by a
		''' handler propagates out of the operation that triggered it.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
		''' <summary>
		''' Raised after a row has been marked deleted; the typed event carries the same row and
		''' action as the base args.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
		''' <summary>
		''' Raised before a delete is applied, in the same order as OnRowChanging: base handlers
		''' first, then the typed event.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
		''' <summary>
		''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted.
		''' A later update through a data adapter therefore sees no delete for it, so use row.Delete
		''' when the removal must reach the database.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
		''' <summary>
		''' Gives XML serialization a complex type for this table and makes sure the owning
		''' DataSet's schema is in the supplied set. The type is returned whether or not the schema
		''' was added.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard admits any number of elements from the XML Schema namespace, with
            ' a lower bound of zero. Setting the upper bound to Decimal.MaxValue is how the
            ' unbounded maximum is expressed.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the table's rows and change state. Lax processing validates the content only
            ' where a matching schema is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed attributes record the DataSet's namespace and the table type name so the
            ' serialized form can be tied back to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is what the wildcard content refers to, so it must be
            ' present in the set before the type is returned.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A set can hold several schemas for the same target namespace, so a matching
            ' namespace is not enough. The existing entries are compared against this schema by
            ' serializing both to memory.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The buffer is reused for each candidate, so it is truncated before each
                        ' write to keep earlier output out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ cannot match, so the byte scan
                        ' is skipped for them. Both streams are rewound because the writes left
                        ' them positioned at the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the first pair
                            ' that differs or when s1 runs out. The empty body is intended,
                            ' because all the work is done in the condition.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the scan found no earlier difference,
                            ' so the existing schema is reused. Returning here skips xs.Add and
                            ' avoids a second copy in the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with the target namespace exists, or none of those present
            ' compared equal. The DataSet's schema is then added so later calls find it.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoCTMPositionTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of FoCTMPositionTrnRow)
        
        ''' <summary>
        ''' Creates an empty table named FoCTMPositionTrn and builds its schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCTMPositionTrn"
            ' InitClass runs between BeginInit and EndInit, so the table is marked as initializing
            ' while its schema is being built.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
		''' <summary>
		''' Copies table-level settings from an existing table without copying columns or rows.
		''' table.DataSet is read directly, so the source table must belong to a DataSet, or this
		''' throws a NullReferenceException.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting the value from whatever
            ' DataSet it joins, instead of fixing a copy of it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects, so two equal
            ' cultures count as the same and the table's locale is not overridden.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, because they are not inherited from
            ' the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
		''' <summary>
		''' Deserialization constructor: the base class restores the table's schema and data from
		''' the serialization info.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The column fields are not part of the restored state, so they are looked up again by
            ' name against the restored columns before the table is used.
            Me.InitVars
        End Sub
        
		''' <summary>
		''' Each Column property returns the stored DataColumn reference, so callers can refer to a
		''' column without using a string name. qCTMIDColumn is the first of these properties, and
		''' all of them work the same way.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCTMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCTMID
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBlockIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBlockID
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAllocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAllocationID
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerBIC
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientBICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
