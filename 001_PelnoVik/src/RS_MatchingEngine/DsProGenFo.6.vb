' Defines two strongly typed in-memory tables nested in the DsProGenFo dataset: one holds trade
' rows keyed by the qBatchID and TradeFeed_ID pair, the other holds position rows. For the first
' table, InitClass builds its 33 columns and their rules, and InitVars rebinds the column fields
' by name after cloning. Rows come from NewRow, which the base class routes through
' NewRowFromBuilder, so every row is the typed row class. The add, find and remove methods all
' work on the base Rows collection, and the row-event overrides re-raise base events as typed
' events. GetTypedTableSchema supplies the XML schema for serialization and adds the dataset
' schema to the caller's set only when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' Builds and attaches a fully populated row in one call. Each argument is placed by
            ''' position, so the parameter order must stay the same as the column order created in
            ''' InitClass. Because every column is non-nullable, there are no optional arguments.
            ''' The returned row is already in the table, so callers should not add it again.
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
                ' NewRow comes from the base class and calls NewRowFromBuilder, so the cast to the
                ' typed row always succeeds. The row is still detached here, so no key or
                ' uniqueness check has run yet.
                Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
                ' The 33 values line up one-to-one with the 33 columns added in InitClass, from
                ' qBatchID to KeyInBy. For example, the fourth value (SecurityProductKey) lands in
                ' the fourth column, which is typed Integer. Reordering either list would put
                ' values into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
                ' Assigning ItemArray converts each value to its column's type and applies the
                ' MaxLength limits. A Nothing string becomes DBNull, which the AllowDBNull=False
                ' rules set in InitClass do not permit.
                rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
                ' Adding checks the composite primary key built in InitClass. A second row with
                ' the same qBatchID and TradeFeed_ID pair raises a ConstraintException, and that
                ' row is not added.
                Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
                ' The same instance that is now attached is returned, so edits to it change the
                ' table directly.
                Return rowFoIntBloombergAIMTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the composite primary key that InitClass sets on qBatchID and
            ''' TradeFeed_ID. The key values must be given in that column order. It returns Nothing
            ''' when no attached row matches, and it never finds detached rows made by the NewRow
            ''' method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
                ' Rows.Find works only because the constraint in InitClass was created as a
                ' primary key. The cast is safe because every row in this table is created as the
                ' typed row class.
                Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table's structure without its data. The base Clone produces a new
            ''' instance of this class through CreateInstance, and InitVars then points the typed
            ''' column fields at the clone's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
                ' Without this step, the clone's column properties could refer to columns that do
                ' not belong to the clone.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class create a new instance of this typed class, rather than a plain
            ''' DataTable, whenever it needs a fresh table such as during Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoIntBloombergAIMTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-fetches each column field by name from the existing Columns collection instead of
            ''' creating columns. It suits tables whose columns already exist, such as clones. Each
            ''' name here must match the name given in InitClass exactly. If a name differed, the
            ''' lookup would return Nothing and the matching column property would return Nothing.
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
            ''' Creates the table's schema in a fixed order: it adds all columns, then the composite
            ''' primary key, then the null and length rules. The order in which columns are added
            ''' defines the positional layout that the add method's value array and ItemArray depend
            ''' on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Every column is mapped as an XML element and has no expression, so each value is
                ' stored in the row rather than computed.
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
                ' The final argument True makes this unique constraint the table's primary key,
                ' over qBatchID and TradeFeed_ID together. One value may repeat as long as the
                ' pair is unique. For example, rows ("B1","F1") and ("B1","F2") can coexist, but a
                ' second ("B1","F1") is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
                ' All 33 columns are non-nullable, so a row is valid only when every field holds a
                ' value.
                Me.columnqBatchID.AllowDBNull = false
                ' qBatchID accepts at most 19 characters. A 20-character batch ID is rejected when
                ' assigned.
                Me.columnqBatchID.MaxLength = 19
                Me.columnTradeFeed_ID.AllowDBNull = false
                ' Most string columns, including TradeFeed_ID, are capped at 50 characters. The
                ' exceptions are qBatchID (19), CustomerAccountCounterParty (20) and
                ' SettlementCurrencyISOCode (3).
                Me.columnTradeFeed_ID.MaxLength = 50
                Me.columnTransactionNumber.AllowDBNull = false
                Me.columnTransactionNumber.MaxLength = 50
                Me.columnSecurityProductKey.AllowDBNull = false
                ' Date, numeric and decimal columns get only the non-null rule here, since
                ' MaxLength applies only to string columns.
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
                ' CustomerAccountCounterParty is capped at 20 characters, much tighter than most
                ' other text columns.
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
                ' The three-character limit fits a code such as "USD". A four-character value is
                ' rejected when assigned.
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
            ''' Returns a new typed row that is not yet in the table. The caller must set every
            ''' non-nullable column and then add it to Rows before the find method can see it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
                Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, this is what makes every row this table creates an
            ''' instance of the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoIntBloombergAIMTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base class, so arrays and collections of rows it
            ''' builds use that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, then raises the typed event with the row cast to its
            ''' typed class and the original action. The event is raised only when at least one
            ''' handler is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing while no handler is subscribed, so checking it
                ' skips building the event arguments when no one is listening.
                If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is committed, so the typed Changing handlers see the row while
            ''' the change is still pending.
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
            ''' Raised after a row is deleted, passing the same typed row and action that the base
            ''' event carried.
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
            ''' Raised before deletion takes effect, following the same order as the other
            ''' overrides: base first, typed event second.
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
            ''' Rows.Remove takes the row out of the collection outright rather than marking it
            ''' Deleted. The removed row therefore leaves no pending deletion in the table's change
            ''' tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type for this table during serialization. The type is a
            ''' sequence of any number of XML Schema elements followed by one required diffgram
            ''' element, plus fixed attributes naming the dataset namespace and table type. As a
            ''' side effect, it ensures the dataset's own schema is in the caller's set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and
                ' serializable schema.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first wildcard allows zero to unbounded elements from the XML Schema
                ' namespace, validated laxly, so inline schema content can come before the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data together with its change state.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Both attributes have fixed values. The first carries the dataset namespace and
                ' the second the table class name, so a reader can tell which typed table the
                ' content belongs to.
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
                ' If the set already holds schemas for the dataset's target namespace, each one is
                ' serialized and compared byte for byte with the dataset schema before anything is
                ' added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1, and each candidate is
                        ' rewritten into s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated first to keep
                            ' bytes from the previous candidate from affecting the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be equal, so the byte
                            ' scan runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams together and stops at the first
                                ' differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already present. The method returns without adding a
                                ' duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The streams are closed in Finally, so they are released on the early
                        ' return and on exceptions alike.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched byte for byte. In
                ' the second case, the set ends up holding more than one schema for that
                ' namespace.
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
            ''' Each private column field backs one of the read-only Column properties below. It
            ''' holds a reference into this table's Columns collection once the table is
            ''' initialized.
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
            ''' TableName is set before InitClass builds the columns. BeginInit and EndInit bracket
            ''' the setup so the schema is applied as one initialization step.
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
            ''' Creates an empty typed table that copies another table's name and table-level
            ''' settings, but no columns or rows. The source table must belong to a DataSet, because
            ''' its DataSet is read for the comparisons below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value. Otherwise they stay unset here and can follow
                ' whichever dataset this table later joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names. For example, "en-US" on both the
                ' table and its DataSet counts as equal, so Locale is left untouched.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, whatever the DataSet holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during binary deserialization: the base constructor restores the table from the
            ''' serialized data, and InitVars then binds the column fields to the restored columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Exposes the underlying column object, for use in Select filters, sorting or Find
            ''' calls. It returns Nothing until the column fields have been bound.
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
            ''' Raised while a position row is being changed. Handlers receive the sender table and
            ''' a typed event argument for the affected row.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a position row change completes. It uses the same handler type as the
            ''' Changing event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
