' Part of a typed DataSet that holds transaction rows in strongly typed tables: the first nested
' table is finished here with its row creation, key lookup, cloning, schema setup, typed events
' and XML schema provider, and a second table for position rows is started with its constructors,
' column accessors and events. In each table, InitClass builds the columns and constraints once in
' the public constructor, and InitVars later rebinds the private column fields by name after
' cloning or deserialization, since the typed accessors and rows read those fields. Rows flow in
' through the Add method or NewRow plus Rows.Add, pass the constraints set in InitClass, and each
' base row notification is re-raised as a typed event for any attached handler.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_Transaction
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoIntBloombergAIMTrnDataTable
        Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
        
        ''' <summary>
        ''' Builds and appends a complete row in one call; the parameter list mirrors the 33 columns
        ''' that InitClass creates, in the same order, so each argument lands in the column at the
        ''' same position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds;
            ' the row stays detached until Rows.Add below.
            Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            ' The order here must match the column order in InitClass, because ItemArray assigns
            ' by position; swapping two arguments of the same type, such as TradeDate and
            ' SettlementDate, would silently store each in the other's column.
            Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
            ' Assigning ItemArray converts each value to its column's type; a String longer than
            ' its MaxLength (for example a 4-character currency code against the 3-character
            ' limit) is rejected here.
            rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the unique key on qBatchID plus TradeFeed_ID and the non-null rule
            ' on every column, so a duplicate key pair or a null value throws and the row is not
            ' added.
            Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
            Return rowFoIntBloombergAIMTrnRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the composite primary key declared in InitClass; the two values must
        ''' be passed in key order, batch ID first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
            ' Rows.Find returns Nothing when no row has both values, so callers must test the
            ' result before using it.
            Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
        End Function
        
        ''' <summary>
        ''' Returns a schema-only copy of this table; rows are not copied by DataTable.Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone builds the new object through CreateInstance, which is why the cast
            ' to the typed table is valid.
            Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
            ' Rebinds the clone's column fields to the clone's own Columns entries by name, so its
            ' typed accessors and rows do not point at this table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class when it needs a fresh table of the same type, for example
        ''' during Clone, so copies keep the typed behaviour.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FoIntBloombergAIMTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Looks every column field up by its name in the existing Columns collection instead of
        ''' creating columns; used when the columns already exist, as after Clone or
        ''' deserialization. A renamed column would leave its field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Column names here must stay identical to those given in InitClass, or the lookup
            ' returns Nothing and the matching typed property fails at use.
            columnqBatchID = MyBase.Columns("qBatchID")
            columnTradeFeed_ID = MyBase.Columns("TradeFeed_ID")
            columnTransactionNumber = MyBase.Columns("TransactionNumber")
            columnSecurityProductKey = MyBase.Columns("SecurityProductKey")
            columnAsOfTradeDate = MyBase.Columns("AsOfTradeDate")
            columnRecordType = MyBase.Columns("RecordType")
            columnTraderAccountName = MyBase.Columns("TraderAccountName")
            columnSecurityIdentifier = MyBase.Columns("SecurityIdentifier")
            columnBuySellCoverShortFlag = MyBase.Columns("BuySellCoverShortFlag")
            columnTradeDate = MyBase.Columns("TradeDate")
            columnSettlementDate = MyBase.Columns("SettlementDate")
            columnPrice = MyBase.Columns("Price")
            columnYield = MyBase.Columns("Yield")
            columnTradeAmount = MyBase.Columns("TradeAmount")
            columnCustomerAccountCounterParty = MyBase.Columns("CustomerAccountCounterParty")
            columnSettlementAmount = MyBase.Columns("SettlementAmount")
            columnAccruedInterestRepoInterest = MyBase.Columns("AccruedInterestRepoInterest")
            columnSettlementCurrencyRate = MyBase.Columns("SettlementCurrencyRate")
            columnSeriesExchangeCode = MyBase.Columns("SeriesExchangeCode")
            columnTicker = MyBase.Columns("Ticker")
            columnCouponStrikePrice = MyBase.Columns("CouponStrikePrice")
            columnSettlementCurrencyISOCode = MyBase.Columns("SettlementCurrencyISOCode")
            columnMaturityDateExpirationDate = MyBase.Columns("MaturityDateExpirationDate")
            columnDaysToMaturity = MyBase.Columns("DaysToMaturity")
            columnPrincipalLoanAmount = MyBase.Columns("PrincipalLoanAmount")
            columnTransactionCosts_Id = MyBase.Columns("TransactionCosts_Id")
            columnType = MyBase.Columns("Type")
            columnMasterTicketNumber = MyBase.Columns("MasterTicketNumber")
            columnTransactionType = MyBase.Columns("TransactionType")
            columnRemark = MyBase.Columns("Remark")
            columnUploadTime = MyBase.Columns("UploadTime")
            columnSalespersonLogin = MyBase.Columns("SalespersonLogin")
            columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates all columns once, in the fixed order that the Add method's value array relies
        ''' on, then declares the primary key and per-column rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element in XML, not as an
            ' attribute.
            columnqBatchID = New DataColumn("qBatchID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnqBatchID)
            columnTradeFeed_ID = New DataColumn("TradeFeed_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTradeFeed_ID)
            columnTransactionNumber = New DataColumn("TransactionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTransactionNumber)
            columnSecurityProductKey = New DataColumn("SecurityProductKey", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSecurityProductKey)
            columnAsOfTradeDate = New DataColumn("AsOfTradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnAsOfTradeDate)
            columnRecordType = New DataColumn("RecordType", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnRecordType)
            columnTraderAccountName = New DataColumn("TraderAccountName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTraderAccountName)
            columnSecurityIdentifier = New DataColumn("SecurityIdentifier", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSecurityIdentifier)
            columnBuySellCoverShortFlag = New DataColumn("BuySellCoverShortFlag", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnBuySellCoverShortFlag)
            columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTradeDate)
            columnSettlementDate = New DataColumn("SettlementDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSettlementDate)
            columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPrice)
            columnYield = New DataColumn("Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnYield)
            columnTradeAmount = New DataColumn("TradeAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTradeAmount)
            columnCustomerAccountCounterParty = New DataColumn("CustomerAccountCounterParty", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCustomerAccountCounterParty)
            columnSettlementAmount = New DataColumn("SettlementAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSettlementAmount)
            columnAccruedInterestRepoInterest = New DataColumn("AccruedInterestRepoInterest", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnAccruedInterestRepoInterest)
            columnSettlementCurrencyRate = New DataColumn("SettlementCurrencyRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSettlementCurrencyRate)
            columnSeriesExchangeCode = New DataColumn("SeriesExchangeCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSeriesExchangeCode)
            columnTicker = New DataColumn("Ticker", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTicker)
            columnCouponStrikePrice = New DataColumn("CouponStrikePrice", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnCouponStrikePrice)
            columnSettlementCurrencyISOCode = New DataColumn("SettlementCurrencyISOCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSettlementCurrencyISOCode)
            columnMaturityDateExpirationDate = New DataColumn("MaturityDateExpirationDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnMaturityDateExpirationDate)
            columnDaysToMaturity = New DataColumn("DaysToMaturity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnDaysToMaturity)
            columnPrincipalLoanAmount = New DataColumn("PrincipalLoanAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnPrincipalLoanAmount)
            columnTransactionCosts_Id = New DataColumn("TransactionCosts_Id", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTransactionCosts_Id)
            columnType = New DataColumn("Type", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnType)
            columnMasterTicketNumber = New DataColumn("MasterTicketNumber", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnMasterTicketNumber)
            columnTransactionType = New DataColumn("TransactionType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTransactionType)
            columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnRemark)
            columnUploadTime = New DataColumn("UploadTime", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnUploadTime)
            columnSalespersonLogin = New DataColumn("SalespersonLogin", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnSalespersonLogin)
            columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(columnKeyInBy)
            ' The final True makes this unique constraint the table's primary key, which is what
            ' Rows.Find and the FindBy method search on; adding a second row with the same
            ' qBatchID and TradeFeed_ID pair raises a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {columnqBatchID, columnTradeFeed_ID}, true))
            ' Every column below is set to disallow nulls, so a row is only accepted once each
            ' column has a value.
            columnqBatchID.AllowDBNull = false
            ' MaxLength only applies to String columns; here a qBatchID of 20 characters is
            ' rejected while 19 passes.
            columnqBatchID.MaxLength = 19
            columnTradeFeed_ID.AllowDBNull = false
            columnTradeFeed_ID.MaxLength = 50
            columnTransactionNumber.AllowDBNull = false
            columnTransactionNumber.MaxLength = 50
            columnSecurityProductKey.AllowDBNull = false
            columnAsOfTradeDate.AllowDBNull = false
            columnRecordType.AllowDBNull = false
            columnTraderAccountName.AllowDBNull = false
            columnTraderAccountName.MaxLength = 50
            columnSecurityIdentifier.AllowDBNull = false
            columnSecurityIdentifier.MaxLength = 50
            columnBuySellCoverShortFlag.AllowDBNull = false
            columnBuySellCoverShortFlag.MaxLength = 50
            columnTradeDate.AllowDBNull = false
            columnSettlementDate.AllowDBNull = false
            columnPrice.AllowDBNull = false
            columnYield.AllowDBNull = false
            columnTradeAmount.AllowDBNull = false
            columnCustomerAccountCounterParty.AllowDBNull = false
            columnCustomerAccountCounterParty.MaxLength = 20
            columnSettlementAmount.AllowDBNull = false
            columnAccruedInterestRepoInterest.AllowDBNull = false
            columnSettlementCurrencyRate.AllowDBNull = false
            columnSeriesExchangeCode.AllowDBNull = false
            columnSeriesExchangeCode.MaxLength = 50
            columnTicker.AllowDBNull = false
            columnTicker.MaxLength = 50
            columnCouponStrikePrice.AllowDBNull = false
            columnSettlementCurrencyISOCode.AllowDBNull = false
            ' The three-character limit fits codes such as USD; anything longer fails on
            ' assignment.
            columnSettlementCurrencyISOCode.MaxLength = 3
            columnMaturityDateExpirationDate.AllowDBNull = false
            columnDaysToMaturity.AllowDBNull = false
            columnPrincipalLoanAmount.AllowDBNull = false
            columnTransactionCosts_Id.AllowDBNull = false
            columnTransactionCosts_Id.MaxLength = 50
            columnType.AllowDBNull = false
            columnType.MaxLength = 50
            columnMasterTicketNumber.AllowDBNull = false
            columnMasterTicketNumber.MaxLength = 50
            columnTransactionType.AllowDBNull = false
            columnTransactionType.MaxLength = 50
            columnRemark.AllowDBNull = false
            columnRemark.MaxLength = 50
            columnUploadTime.AllowDBNull = false
            columnSalespersonLogin.AllowDBNull = false
            columnSalespersonLogin.MaxLength = 50
            columnKeyInBy.AllowDBNull = false
            columnKeyInBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached typed row with the table's schema; the caller fills it and must
        ''' call Rows.Add before it counts as part of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
            Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this from NewRow, which is how every row created by this table
        ''' becomes the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New FoIntBloombergAIMTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces, used when it creates row
        ''' arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoIntBloombergAIMTrnRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first so the untyped RowChanged event and internal bookkeeping
        ''' run before the typed event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is subscribed, so the typed event
            ' object is only built when someone listens.
            If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                ' The cast is safe because NewRowFromBuilder makes every row in this table the
                ' typed row; e.Action passes through unchanged, for example Add or Change.
                RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged but fires before the change is committed, so a handler that
        ''' throws can stop the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted; the row's current values are no longer readable at
        ''' this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection and leaves it detached, unlike calling
        ''' Delete on the row, so no delete is recorded for a later update to a database.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema for this table when it is serialized through XmlSerializer, as
        ''' named by the XmlSchemaProviderAttribute; it returns a wrapper type and makes sure the
        ''' whole dataset's schema sits in the given set exactly once.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The wrapper type is a sequence of two wildcard elements, an inline schema followed
            ' by diffgram content, plus two fixed attributes naming the namespace and table type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A full dataset instance is built only to read its namespace and serializable schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            ' First wildcard accepts any number of elements, zero or more, from the XML Schema
            ' namespace, with lax validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            ' Second wildcard requires at least one element from the diffgram namespace; its
            ' MaxOccurs keeps the default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute ties the wrapper to the dataset's own namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The set may already hold a schema for the same target namespace, for example when
            ' several typed tables of this dataset are serialized together; the check below avoids
            ' adding an identical copy twice.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Only when the namespace is already present is a byte comparison needed; otherwise
            ' the schema is added straight away below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' Serializes the dataset schema once into s1 so each candidate in the set can
                    ' be compared against the same bytes.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated before writing the
                        ' next schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Cheap length check first; schemas of different length cannot be equal,
                        ' so they skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams one byte at a time and stops at the first
                            ' differing byte or at the end of s1; for two 500-byte streams that
                            ' differ at byte 10, the loop stops with s1.Position at 11.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end means every byte matched, so the schema is already
                            ' registered and the wrapper type is returned without adding a copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally so they are released even on the early
                    ' Return inside the loop or on an exception while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found in the namespace, or the namespace was
            ' absent, so the dataset schema is added once.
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
        ''' Builds the table from scratch: sets its name, then creates its columns and constraints
        ''' in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoCTMPositionTrn"
            ' BeginInit and EndInit bracket the setup in InitClass so the table is treated as
            ' under initialization until all columns and constraints exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates a typed table shell from an existing untyped table, copying its name and
        ''' settings but no columns or rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive, Locale and Namespace only where the source table overrides its
            ' DataSet's value; where they match, the new table keeps inheriting from whatever
            ' DataSet it joins. The source table must belong to a DataSet, since table.DataSet is
            ' read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two equal cultures created separately
            ' still count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because the DataSet does not
            ' supply them to its tables.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is rebuilt from serialized data; the base constructor restores the
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitClass is not called here because the columns already exist after
            ' deserialization; InitVars only binds the fields to them by name.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars set, so it is Nothing
        ''' until one of them has run; the properties below follow the same pattern for their own
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qCTMIDColumn() As DataColumn
            Get
                Return Me.columnqCTMID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qBlockIDColumn() As DataColumn
            Get
                Return Me.columnqBlockID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qAllocationIDColumn() As DataColumn
            Get
                Return Me.columnqAllocationID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BrokerBICColumn() As DataColumn
            Get
                Return Me.columnBrokerBIC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClientBICColumn() As DataColumn
            Get
                Return Me.columnClientBIC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TradeDateColumn() As DataColumn
            Get
                Return Me.columnTradeDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DealPriceColumn() As DataColumn
            Get
                Return Me.columnDealPrice
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettCurrencyColumn() As DataColumn
            Get
                Return Me.columnSettCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' Four typed row events share one handler type; Changing and Deleting occur before the row
        ''' change is applied, Changed and Deleted after, in line with the matching DataTable
        ''' events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
