' Defines part of a typed DataSet: a complete 33-column table class keyed by the pair qBatchID and
' TradeFeed_ID, and the start of a second table class that exposes its column fields. Each table
' builds its columns and constraints once in InitClass. InitVars re-binds the column fields by
' name when the column set came from elsewhere, as after Clone or deserialization. Rows come from
' NewRow, which the NewRowFromBuilder override turns into the typed row class; they are filled
' positionally through ItemArray and then added, so the add method's argument order must track the
' column order in InitClass. Base row notifications are forwarded as typed events, and
' GetTypedTableSchema supplies the XML schema for serializing a table on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' Builds and appends a fully populated row in one call. Every one of the 33 columns is
            ''' non-nullable, so each argument is required. A Nothing string leaves that column
            ''' empty, and the add then fails. A string longer than its column's MaxLength is
            ''' rejected while the values are assigned. A second row with the same qBatchID and
            ''' TradeFeed_ID pair as an existing row breaks the primary key, and Rows.Add throws
            ''' before the row joins the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function AddFoIntBloombergAIMTrnRow( _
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
                ' NewRow goes through the NewRowFromBuilder override, so the cast to the typed row
                ' cannot fail. The row is detached at this point and does not count against
                ' constraints until it is added.
                Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
                ' The array is positional. Element n lands in the nth column added by InitClass,
                ' so inserting, removing or reordering a column there means reordering this list
                ' too, or values shift into the wrong columns. Value types are boxed here, and
                ' each element is converted to its column's DataType on assignment.
                Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
                ' Assigning ItemArray sets all columns at once and applies type conversion and
                ' MaxLength checks per column. A value that cannot be converted, such as a
                ' non-numeric string for an Integer column, throws here before the row is added.
                rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
                ' Adding the row enforces AllowDBNull and the unique primary-key constraint, and
                ' raises the changing and changed notifications that the OnRowChanging and
                ' OnRowChanged overrides forward as typed events.
                Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
                ' The caller gets back the same instance that is now in Rows, so later edits to it
                ' change the table's data directly.
                Return rowFoIntBloombergAIMTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the two-part primary key declared in InitClass. The arguments must
            ''' be in key order: qBatchID first, then TradeFeed_ID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
                ' Rows.Find uses the table's primary key index and returns Nothing when no row
                ' matches. For example, with a single row keyed ("B1", "F1"), Find("B1", "F1")
                ' returns that row, while Find("F1", "B1") returns Nothing. Find throws if the
                ' table has no primary key, which the constraint built in InitClass provides.
                Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Produces a table with the same schema and no rows, typed as this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone creates the new instance through CreateInstance and copies the
                ' schema onto it.
                Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
                ' Re-reads every column field by name from the clone's own column collection. The
                ' fields then point at columns owned by the clone rather than at any other table's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base table when it needs a fresh empty instance, for example inside
            ''' Clone. Returning this class keeps the copy strongly typed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' The parameterless constructor runs InitClass, so the returned table already has
                ' all columns and the primary key.
                Return New FoIntBloombergAIMTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the existing column of the same name in the table's
            ''' collection. A name that is not present yields Nothing, and the matching column
            ''' property then returns Nothing. It runs after Clone and after deserialization,
            ''' whenever columns were restored rather than built by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ''' Creates the schema in a fixed order: columns first, then the primary-key constraint
            ''' over columns already added, then nullability and length limits. The order of the
            ''' Columns.Add calls is the column order that ItemArray and the add method depend on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child XML element of the
                ' row rather than as an attribute.
                Me.columnqBatchID = New System.Data.DataColumn("qBatchID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnTradeFeed_ID = New System.Data.DataColumn("TradeFeed_ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeFeed_ID)
                Me.columnTransactionNumber = New System.Data.DataColumn("TransactionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionNumber)
                Me.columnSecurityProductKey = New System.Data.DataColumn("SecurityProductKey", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityProductKey)
                Me.columnAsOfTradeDate = New System.Data.DataColumn("AsOfTradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAsOfTradeDate)
                Me.columnRecordType = New System.Data.DataColumn("RecordType", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecordType)
                Me.columnTraderAccountName = New System.Data.DataColumn("TraderAccountName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTraderAccountName)
                Me.columnSecurityIdentifier = New System.Data.DataColumn("SecurityIdentifier", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityIdentifier)
                Me.columnBuySellCoverShortFlag = New System.Data.DataColumn("BuySellCoverShortFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuySellCoverShortFlag)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettlementDate = New System.Data.DataColumn("SettlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementDate)
                Me.columnPrice = New System.Data.DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnYield = New System.Data.DataColumn("Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYield)
                Me.columnTradeAmount = New System.Data.DataColumn("TradeAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeAmount)
                Me.columnCustomerAccountCounterParty = New System.Data.DataColumn("CustomerAccountCounterParty", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustomerAccountCounterParty)
                Me.columnSettlementAmount = New System.Data.DataColumn("SettlementAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementAmount)
                Me.columnAccruedInterestRepoInterest = New System.Data.DataColumn("AccruedInterestRepoInterest", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestRepoInterest)
                Me.columnSettlementCurrencyRate = New System.Data.DataColumn("SettlementCurrencyRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementCurrencyRate)
                Me.columnSeriesExchangeCode = New System.Data.DataColumn("SeriesExchangeCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSeriesExchangeCode)
                Me.columnTicker = New System.Data.DataColumn("Ticker", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTicker)
                Me.columnCouponStrikePrice = New System.Data.DataColumn("CouponStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponStrikePrice)
                Me.columnSettlementCurrencyISOCode = New System.Data.DataColumn("SettlementCurrencyISOCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementCurrencyISOCode)
                Me.columnMaturityDateExpirationDate = New System.Data.DataColumn("MaturityDateExpirationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDateExpirationDate)
                Me.columnDaysToMaturity = New System.Data.DataColumn("DaysToMaturity", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDaysToMaturity)
                Me.columnPrincipalLoanAmount = New System.Data.DataColumn("PrincipalLoanAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipalLoanAmount)
                Me.columnTransactionCosts_Id = New System.Data.DataColumn("TransactionCosts_Id", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionCosts_Id)
                Me.columnType = New System.Data.DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnMasterTicketNumber = New System.Data.DataColumn("MasterTicketNumber", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterTicketNumber)
                Me.columnTransactionType = New System.Data.DataColumn("TransactionType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionType)
                Me.columnRemark = New System.Data.DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnUploadTime = New System.Data.DataColumn("UploadTime", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadTime)
                Me.columnSalespersonLogin = New System.Data.DataColumn("SalespersonLogin", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalespersonLogin)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True marks this unique constraint as the primary key, which also sets
                ' the table's PrimaryKey to (qBatchID, TradeFeed_ID). Both Find and the duplicate
                ' check on Rows.Add rely on it. Together with AllowDBNull False on both columns,
                ' each row needs a distinct, fully present pair.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
                ' Each of the 33 columns is set non-nullable below, so a new row cannot be added
                ' until every column holds a value.
                Me.columnqBatchID.AllowDBNull = false
                ' MaxLength applies only to String columns and is checked when a value is
                ' assigned. A 20-character qBatchID is rejected here because the limit is 19
                ' characters.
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
                ' This column's limit is 3 characters, the tightest below. A longer value throws
                ' when assigned, even when it fits every other rule.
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
            ''' Returns a detached typed row with every column empty. The caller must set all 33
            ''' columns before adding it to Rows, because none of them accepts a missing value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
                Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is why every row this table creates is an instance
            ''' of the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New FoIntBloombergAIMTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it allocates row arrays, keeping
            ''' them consistent with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Runs the base notification first, so base RowChanged handlers fire before the typed
            ''' event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the typed event is Nothing while no handler is
                ' attached. This check skips allocating the typed event arguments in that case.
                If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                    ' The cast is sound because every row in this table comes from
                    ' NewRowFromBuilder. e.Action passes through unchanged, for example Add after
                    ' Rows.Add or Change after a value edit.
                    RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwarded before the change is committed, so a typed handler that throws stops the
            ''' change, just as a base RowChanging handler would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been marked deleted, so its current values can no longer be
            ''' read through the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before deletion, while the row's current values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row immediately instead of leaving it in a Deleted state. A
            ''' change-tracking consumer of this table will therefore not see the removal as a
            ''' pending delete. Passing a row that is not in this table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns an XML schema type describing this table for serialization. It also makes
            ''' sure the full DataSet schema is in the supplied schema set, adding it unless an
            ''' equal copy is already present. The returned type is a sequence of any XML Schema
            ''' content followed by one diffgram element, plus two fixed attributes that name the
            ''' DataSet namespace and this table's type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance supplies the namespace and the schema text; none of
                ' its data is used.
                Dim ds As DsProGenFo = New DsProGenFo()
                ' This wildcard accepts zero or more elements from the XML Schema namespace with
                ' lax validation, leaving room for an inline schema ahead of the data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' This wildcard requires one element from the diffgram namespace, which carries
                ' the rows and their change state. MinOccurs 1 means a table payload without it
                ' does not match the type.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Pins the namespace attribute to the DataSet's own namespace, so a reader can
                ' tell which DataSet the table belongs to.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' Pins tableTypeName to this class's name, which lets a reader rebuild the payload
                ' as this typed table.
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet's schema is compared against schemas already registered under the
                ' same target namespace, to avoid adding it twice.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set has nothing under this namespace, the comparison is skipped and the
                ' schema is simply added below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the serialized DataSet schema and s2 is reused for each candidate,
                    ' so a comparison costs one write per candidate.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each write stops a longer, earlier candidate
                            ' from leaving trailing bytes that would distort the length test.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of unequal length are treated as different without reading
                            ' any bytes. For example, 1200 against 1180 bytes moves straight on to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams are read in step, one byte each per pass. The loop
                                ' stops at the end of s1 or as soon as the two bytes read differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 ends the search and returns type without
                                ' adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every exit path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate stopped the search, so the DataSet schema joins the
                ' set before the table type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class FoCTMPositionTrnDataTable
            Inherits TypedTableBase(Of FoCTMPositionTrnRow)
            
            ''' <summary>
            ''' Builds a standalone empty table. BeginInit and EndInit bracket InitClass, so columns
            ''' and constraints are added as one batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before any columns exist. It is the name this table is
                ' looked up by in the DataSet and the element name used in XML.
                Me.TableName = "FoCTMPositionTrn"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying its columns or
            ''' rows. table.DataSet must not be Nothing, because each comparison reads a DataSet
            ''' property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when it differs from the source DataSet's setting;
                ' otherwise this table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through their string names, so two culture objects with the
                ' same name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Only a namespace that differs from the DataSet's is copied, matching the
                ' treatment of CaseSensitive and Locale above.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, because they are not
                ' compared with DataSet-level values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is read back. The base constructor restores the columns
            ''' from the serialized data, so InitClass is not called here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Points the column fields at the restored columns by name. Without this step
                ' every column property would return Nothing after deserialization.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars last set. These
            ''' properties give callers direct column references, for example for Select expressions
            ''' or for binding, without looking columns up by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCTMIDColumn() As DataColumn
                Get
                    Return Me.columnqCTMID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBlockIDColumn() As DataColumn
                Get
                    Return Me.columnqBlockID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAllocationIDColumn() As DataColumn
                Get
                    Return Me.columnqAllocationID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BrokerBICColumn() As DataColumn
                Get
                    Return Me.columnBrokerBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientBICColumn() As DataColumn
                Get
                    Return Me.columnClientBIC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As DataColumn
                Get
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DealPriceColumn() As DataColumn
                Get
                    Return Me.columnDealPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from the row-changing notification with a typed row, so handlers can inspect
            ''' or reject a change before it is committed.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change is committed; e.Action tells an added row from an edited
            ''' one.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted, while its current values can still be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row is marked deleted; reading its current values from the handler
            ''' throws.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
