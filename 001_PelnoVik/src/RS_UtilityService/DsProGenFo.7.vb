' Holds part of a typed DataSet with two strongly typed tables that store trade and position
' records in memory. For the first table, InitClass creates 33 columns in a fixed order. It also
' makes qBatchID plus TradeFeed_ID the primary key and sets non-null and length rules, so
' AddFoIntBloombergAIMTrnRow, FindByqBatchIDTradeFeed_ID and the row events all depend on that
' layout. InitVars re-reads the column fields by name whenever the columns come from the base
' class instead of InitClass, as after Clone. GetTypedTableSchema supplies the XML schema for
' serialization and adds the dataset schema to a schema set only once. The second table's part
' sets up its name, constructors, column fields, column accessors and typed row events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' Builds a typed row from 33 values, appends it to the table and returns it. The
            ''' values are matched to columns by position, not by name, so the parameter order must
            ''' follow the order in which InitClass adds the columns. Row-level rules are checked
            ''' during the steps below. A value longer than a column's MaxLength fails when the
            ''' values are assigned. A second row with the same qBatchID and TradeFeed_ID pair, or a
            ''' required column left null, fails when the row is added. If a step fails, the row is
            ''' not added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddFoIntBloombergAIMTrnRow(ByVal qBatchID As String, ByVal TradeFeed_ID As String, ByVal TransactionNumber As String, ByVal SecurityProductKey As Integer, ByVal AsOfTradeDate As Date, ByVal RecordType As Integer, ByVal TraderAccountName As String, ByVal SecurityIdentifier As String, ByVal BuySellCoverShortFlag As String, ByVal TradeDate As Date, ByVal SettlementDate As Date, ByVal Price As Double, ByVal Yield As Double, ByVal TradeAmount As Decimal, ByVal CustomerAccountCounterParty As String, ByVal SettlementAmount As Decimal, ByVal AccruedInterestRepoInterest As Double, ByVal SettlementCurrencyRate As Double, ByVal SeriesExchangeCode As String, ByVal Ticker As String, ByVal CouponStrikePrice As Double, ByVal SettlementCurrencyISOCode As String, ByVal MaturityDateExpirationDate As Date, ByVal DaysToMaturity As Integer, ByVal PrincipalLoanAmount As Decimal, ByVal TransactionCosts_Id As String, ByVal Type As String, ByVal MasterTicketNumber As String, ByVal TransactionType As String, ByVal Remark As String, ByVal UploadTime As Date, ByVal SalespersonLogin As String, ByVal KeyInBy As String) As FoIntBloombergAIMTrnRow
                ' NewRow creates the row through NewRowFromBuilder, so it is already a typed row
                ' and the cast cannot fail. At this point the row is detached and holds no values
                ' yet.
                Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
                ' Contains exactly one element per column, 33 in all, in InitClass order. Index 0
                ' goes to qBatchID, 1 to TradeFeed_ID, 2 to TransactionNumber, and so on to index
                ' 32 for KeyInBy. If a column is ever inserted into InitClass, this array and the
                ' parameter list must change in the same position.
                Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
                ' Sets all column values in one assignment. Each element is converted to its
                ' column's type, and string lengths are checked against MaxLength. For example, a
                ' currency code "ABCD" (4 characters) is rejected because
                ' SettlementCurrencyISOCode allows 3.
                rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
                ' Enforces the primary-key and non-null constraints. For example, if a row with
                ' qBatchID "B1" and TradeFeed_ID "F1" already exists, adding another "B1"/"F1" row
                ' raises a constraint error and leaves the table unchanged.
                Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
                Return rowFoIntBloombergAIMTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its two-part primary key and returns Nothing when no row matches.
            ''' The lookup works only because InitClass registers qBatchID and TradeFeed_ID as the
            ''' primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
                ' The key values must be passed in primary-key order, qBatchID first. For example,
                ' Find({"B1","F1"}) matches the row whose qBatchID is "B1" and whose TradeFeed_ID
                ' is "F1", while {"F1","B1"} matches only a row holding those values the other way
                ' round.
                Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Returns a schema-only copy of the table as the typed class. The base Clone builds
            ''' the copy through CreateInstance and copies the columns and constraints without
            ''' copying any rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The cast succeeds because CreateInstance returns this typed class rather than a
                ' plain DataTable.
                Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
                ' The copy's columns are created by the base class, not by InitClass. Its column
                ' fields therefore have to be re-read by name here, or the typed accessors on the
                ' clone would not point at the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a new empty table of the same kind, as
            ''' in Clone. This keeps copies typed instead of becoming plain DataTable objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoIntBloombergAIMTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name already in the table, for
            ''' cases such as Clone where the columns were created elsewhere. A column name that is
            ''' absent leaves its field as Nothing. Renaming a column in InitClass therefore needs
            ''' the same change here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string lookup uses the exact column names given in InitClass.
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
            ''' Creates the table schema: 33 columns added in a fixed order, then the primary key,
            ''' then the non-null and length rules. The add order sets each column's position, and
            ''' AddFoIntBloombergAIMTrnRow relies on those positions through ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element writes the column as a child element, not an attribute, when
                ' the table is serialized to XML. The same mapping is used for every column below.
                Me.columnqBatchID = New Global.System.Data.DataColumn("qBatchID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnTradeFeed_ID = New Global.System.Data.DataColumn("TradeFeed_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeFeed_ID)
                Me.columnTransactionNumber = New Global.System.Data.DataColumn("TransactionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionNumber)
                ' Integer, Date, Double and Decimal columns such as this one convert the assigned
                ' values to that type when a row is filled.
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
                ' Decimal is used for the amount columns TradeAmount, SettlementAmount and
                ' PrincipalLoanAmount. Double is used for the rate and price columns.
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
                ' The final argument True makes this unique constraint the table's primary key as
                ' well. This is what lets Rows.Find in FindByqBatchIDTradeFeed_ID work with a
                ' two-value key. Uniqueness applies to the pair, so two rows may share a qBatchID
                ' as long as their TradeFeed_ID differs.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
                ' AllowDBNull is set to False on every column below, so each of the 33 columns
                ' needs a value before a row can be added. The MaxLength values limit string
                ' length: 19 characters for qBatchID, 20 for CustomerAccountCounterParty, 3 for
                ' SettlementCurrencyISOCode, and 50 for the other string columns.
                Me.columnqBatchID.AllowDBNull = false
                ' A qBatchID of 19 characters is accepted, and one of 20 characters is rejected
                ' when assigned.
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
                ' Non-null numeric columns such as Price still accept zero. Only a missing value
                ' is rejected.
                Me.columnPrice.AllowDBNull = false
                Me.columnYield.AllowDBNull = false
                Me.columnTradeAmount.AllowDBNull = false
                Me.columnCustomerAccountCounterParty.AllowDBNull = false
                ' This is a tighter limit than the 50 characters most string columns allow. For
                ' example, a 21-character counterparty value fails here even though it would fit
                ' any other string column.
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
                ' Three characters fits a three-letter currency code. Longer values are rejected
                ' when assigned.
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
            ''' Returns an empty typed row that is not yet part of the table. The caller must fill
            ''' every non-null column and then add the row to Rows. Otherwise the row never appears
            ''' in the table and key lookups cannot find it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
                Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Every row the table creates, including those from NewRow, goes through this factory.
            ''' That is why casting a new row to the typed row class is always valid here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoIntBloombergAIMTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row class this table holds, so rows it creates internally
            ''' match the class this factory produces.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class run its own change handling first, then raises the typed event
            ''' with the row already cast. The event is raised only when at least one handler is
            ''' attached. e.Action passes along what kind of change happened, such as add or change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached. Checking it
                ' avoids building an event object that nobody would receive.
                If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed, so handlers see the row before the update
            ''' finishes. The base call runs first, as in OnRowChanged.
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
            ''' Raised after a row has been deleted. The same subscriber check keeps unhandled
            ''' deletions from allocating event objects.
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
            ''' Raised before a deletion takes effect, after the base class's own handling.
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
            ''' Removes the row from the collection entirely instead of marking it deleted. A
            ''' removed row therefore leaves no pending deletion behind for a later save to act on.
            ''' Passing a row that belongs to another table raises an error from Rows.Remove.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type used when this table is serialized on its own. The type
            ''' holds a sequence of two wildcard elements plus two fixed attributes naming the
            ''' dataset namespace and the table type. As a side effect, the whole dataset schema is
            ''' added to the given schema set unless an identical copy is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is used only to read its namespace and produce its
                ' schema. No rows are ever placed in it.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard accepts inline schema elements and is optional.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded occurrence count, so any number of
                ' inline schema elements may appear.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates wildcard content only when a matching schema is
                ' available, and skips it otherwise.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard, in the DiffGram namespace, must appear at least once. That
                ' element carries the table's row data.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader tie the XML to this dataset's namespace
                ' and to this exact table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Produces the full dataset schema. The code below adds it to the set only once.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set can already hold schemas under this target namespace, for example
                ' when several typed tables from the same dataset are serialized together. Each of
                ' those schemas is compared byte for byte with this one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is serialized once into s1. Each schema already in
                        ' the set is then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears s2 before each schema is written, so a shorter schema cannot
                            ' leave trailing bytes from an earlier one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different byte lengths cannot be identical, so only
                            ' equal-length pairs are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, since writing left them at their end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances through both streams together and stops at the first
                                ' differing byte or at the end of s1. For example, with s1 =
                                ' 10,20,30 and s2 = 10,25,30, the loop stops with s1.Position at
                                ' 2, which is short of the length 3, so the schemas are not
                                ' treated as equal.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The identical
                                ' schema is already present, so the type is returned without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return as well as on normal exit, so both memory
                        ' streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in the set matched, or when the set held nothing under
                ' this namespace. The dataset schema is added once, and then the type is returned.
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
            ''' Each field below holds one column of this table and is returned unchanged by the
            ''' matching column property. A field stays Nothing until the table's columns are set
            ''' up.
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
            ''' Creates the table under the name FoCTMPositionTrn. The name is set before the
            ''' columns, and BeginInit and EndInit wrap InitClass so the table is treated as being
            ''' initialized until all columns and rules are in place.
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
            ''' Builds an empty typed table that copies settings from an existing table. The calls
            ''' below read table.DataSet, so they expect a table that belongs to a dataset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table overrides its dataset's
                ' value. Otherwise the new table keeps inheriting it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared through their string names, and an explicit locale is
                ' copied only when the source table differs from its dataset.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace is copied under the same rule: only when it differs from the
                ' dataset's own value.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, with no comparison.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Rebuilds the table from serialized data. The base constructor restores the columns,
            ''' and InitVars then re-reads the column fields by name, since InitClass is not run on
            ''' this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the column object itself, not a row value, for use in expressions, lookups
            ''' or binding. Every column property below follows the same pattern.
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
            
            ''' <summary>
            ''' The four events pass the changed row as the typed row class. Changing and Deleting
            ''' are named for the moment before an edit, and Changed and Deleted for the moment
            ''' after it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
