' Holds part of a typed DataSet with two nested typed tables: one for trade transaction rows keyed
' on the (qBatchID, TradeFeed_ID) pair, and the first members of a second table for position rows.
' For the trade table, InitClass builds the 33 columns, the two-column primary key and the null
' and length rules, and InitVars rebinds the column fields to existing columns by name after
' Clone. Rows come from NewRow, which the base table routes through NewRowFromBuilder to get the
' typed row class; AddFoIntBloombergAIMTrnRow fills one positionally and adds it. The OnRow
' overrides re-raise base change and delete notifications as typed events. GetTypedTableSchema
' builds the XML schema type for serialization and adds the dataset schema to the caller's set
' unless an existing schema passes a byte comparison.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' Creates a typed row, fills all 33 columns from the arguments and appends it,
            ''' returning the attached row. Rows.Add enforces the primary key and the non-null rules
            ''' set in InitClass, so a second call with the same qBatchID and TradeFeed_ID pair
            ''' throws and adds nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFoIntBloombergAIMTrnRow(ByVal qBatchID As String, ByVal TradeFeed_ID As String, ByVal TransactionNumber As String, ByVal SecurityProductKey As Integer, ByVal AsOfTradeDate As Date, ByVal RecordType As Integer, ByVal TraderAccountName As String, ByVal SecurityIdentifier As String, ByVal BuySellCoverShortFlag As String, ByVal TradeDate As Date, ByVal SettlementDate As Date, ByVal Price As Double, ByVal Yield As Double, ByVal TradeAmount As Decimal, ByVal CustomerAccountCounterParty As String, ByVal SettlementAmount As Decimal, ByVal AccruedInterestRepoInterest As Double, ByVal SettlementCurrencyRate As Double, ByVal SeriesExchangeCode As String, ByVal Ticker As String, ByVal CouponStrikePrice As Double, ByVal SettlementCurrencyISOCode As String, ByVal MaturityDateExpirationDate As Date, ByVal DaysToMaturity As Integer, ByVal PrincipalLoanAmount As Decimal, ByVal TransactionCosts_Id As String, ByVal Type As String, ByVal MasterTicketNumber As String, ByVal TransactionType As String, ByVal Remark As String, ByVal UploadTime As Date, ByVal SalespersonLogin As String, ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
                ' The cast holds because NewRow obtains its row from NewRowFromBuilder, which
                ' always builds the typed row class.
                Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
                ' Values are placed by position, so this order must match the column order in
                ' InitClass exactly. Inserting a column there without changing this array shifts
                ' every later value into the wrong column or fails the type conversion.
                Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
                ' Each value is converted to its column's type as it is assigned. A string longer
                ' than its column's MaxLength, such as a 20-character qBatchID against the limit
                ' of 19, is rejected at this point, before the row joins the table.
                rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
                ' Adding the row runs the constraint checks and fires the changing and changed
                ' notifications that the OnRowChanging and OnRowChanged overrides turn into typed
                ' events.
                Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
                Return rowFoIntBloombergAIMTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key declared in InitClass, with the values in key
            ''' column order. Returns Nothing when no row holds that pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
                Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema, but the typed column fields on the new
                ' instance may not refer to its actual columns. InitVars rebinds them by name;
                ' without it the typed accessors would read columns that are not part of the
                ' clone.
                Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a fresh empty table of the same kind,
                ' for example inside Clone, so the result is this typed class and not a plain
                ' DataTable.
                Return New FoIntBloombergAIMTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Points every cached column field at the column with the same name in the current
            ''' Columns collection. It builds nothing, so it only fits when the columns already
            ''' exist, as after Clone; a name that is not found leaves its field Nothing.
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
            ''' Builds the full schema of a new table. The order in which columns are added sets
            ''' their positions, and the ItemArray in AddFoIntBloombergAIMTrnRow depends on those
            ''' positions. MappingType.Element makes each column an element when the table is
            ''' written as XML.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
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
                ' The final argument marks this unique constraint as the primary key. Rows.Find in
                ' FindByqBatchIDTradeFeed_ID needs that key, and duplicate pairs are refused on
                ' add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
                ' From here on, every one of the 33 columns refuses DBNull. A row taken from
                ' NewFoIntBloombergAIMTrnRow therefore needs a value in every column before it can
                ' be added.
                Me.columnqBatchID.AllowDBNull = false
                ' Strings longer than their column's MaxLength are rejected on assignment. Here
                ' the batch ID allows 19 characters, while most text columns below allow 50.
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
                ' The counterparty column is narrower than the other text columns, at 20
                ' characters.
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
                ' The currency code is limited to 3 characters; a longer value is rejected when it
                ' is assigned.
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
            ''' Returns a detached typed row with the table's schema. It does not join Rows until a
            ''' caller adds it, and because every column is non-nullable, all of them must be set
            ''' first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
                Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this each time it needs a row. Returning the typed row here is
            ''' what makes the casts in the add, new-row and event members valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoIntBloombergAIMTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class its rows have, matching what NewRowFromBuilder
            ''' produces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class raise its untyped RowChanged first, then re-raises it as the
            ''' typed event carrying the same action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' In Visual Basic the hidden Event field is Nothing while no handler is attached,
                ' so this check avoids building event arguments nobody receives.
                If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. The base notification goes out first, and typed
            ''' subscribers get the same row and action afterwards.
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
            ''' Raised after a row has been deleted; the row passed along is the typed row that was
            ''' deleted.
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
            ''' Raised before a deletion takes effect, mirroring OnRowDeleted, so typed subscribers
            ''' can inspect the row while it still holds its values.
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
            ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete,
            ''' which only marks it as deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table. The type is a sequence of any number of
            ''' XML Schema elements followed by one diffgram element, tagged with fixed namespace
            ''' and tableTypeName attributes. As a side effect it registers the dataset's schema in
            ''' xs, once per matching copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and serializable
                ' schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model expresses an unbounded maximum
                ' occurrence count.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is expected
                ' after the optional schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values let a reader match this type to this dataset's namespace and to
                ' this exact table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema with the same target namespace may already be registered. Each such
                ' schema is serialized and compared with this one byte by byte, so equal content
                ' is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for each candidate, so it is truncated before the next
                            ' schema is written into it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot match, so they skip
                            ' the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams together and the loop stops at
                                ' the first unequal pair. For example, with two 500-byte streams
                                ' that differ at the 120th byte, it stops with Position 120, which
                                ' is not 500, so the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position reaching Length is taken as a match: the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on the early return and on any
                        ' exception from writing the schemas.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this namespace was present or no candidate matched,
                ' so the dataset schema is added before the type is returned.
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
            ''' Builds an empty table with its fixed name. BeginInit and EndInit bracket InitClass
            ''' so the column and constraint setup is treated as one initialization step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "FoCTMPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without creating any columns. The
            ''' comparisons read table.DataSet, so the source table must belong to a DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only when the source overrides its DataSet's value, so
                ' inherited values stay inherited instead of being fixed on the new table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whether or not they differ from the
                ' DataSet's values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor: the base restores the columns from the serialized data,
            ''' and InitVars then binds the typed column fields to them by name instead of building
            ''' new ones.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached field, which stays Nothing until InitClass
            ''' or InitVars has set it.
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
            
            ''' <summary>
            ''' The broker and client BIC columns are exposed the same way as the other columns,
            ''' through fields set during initialization.
            ''' </summary>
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
            
            ''' <summary>
            ''' TradeDateColumn belongs to the position table and is a separate column from the
            ''' trade table's TradeDate column.
            ''' </summary>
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
            
            ''' <summary>
            ''' As with the other accessors, reading this property before initialization returns
            ''' Nothing rather than throwing.
            ''' </summary>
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
