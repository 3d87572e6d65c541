' Defines part of a typed ADO.NET DataSet: one table that holds trade-feed transactions and one
' that holds position transactions, each exposing typed rows, typed column accessors and typed row
' events. For the first table, InitClass builds the columns, the two-column primary key and the
' null and length rules. InitVars rebinds the column fields after cloning, and NewRowFromBuilder
' makes NewRow return typed rows that AddFoIntBloombergAIMTrnRow fills and
' FindByqBatchIDTradeFeed_ID looks up. GetTypedTableSchema supplies the XML schema when the table
' is serialized and registers the owning data set's schema in the caller's schema set without
' repeating an identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoIntBloombergAIMTrnDataTable
            Inherits TypedTableBase(Of FoIntBloombergAIMTrnRow)
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call. The 33 parameters are copied
            ''' positionally into ItemArray, so their order must stay identical to the order in
            ''' which InitClass adds the columns. Adding, removing or reordering a column means
            ''' changing both places together, or values land in the wrong column or fail type
            ''' conversion. The appended row is returned so the caller can keep working with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail
                ' for rows created by this table.
                Dim rowFoIntBloombergAIMTrnRow As FoIntBloombergAIMTrnRow = CType(Me.NewRow,FoIntBloombergAIMTrnRow)
                ' The boxed values are converted to each column's DataType on assignment. A string
                ' longer than a column's MaxLength is rejected with an exception at this point,
                ' before the row is added.
                Dim columnValuesArray() As Object = New Object() {qBatchID, TradeFeed_ID, TransactionNumber, SecurityProductKey, AsOfTradeDate, RecordType, TraderAccountName, SecurityIdentifier, BuySellCoverShortFlag, TradeDate, SettlementDate, Price, Yield, TradeAmount, CustomerAccountCounterParty, SettlementAmount, AccruedInterestRepoInterest, SettlementCurrencyRate, SeriesExchangeCode, Ticker, CouponStrikePrice, SettlementCurrencyISOCode, MaturityDateExpirationDate, DaysToMaturity, PrincipalLoanAmount, TransactionCosts_Id, Type, MasterTicketNumber, TransactionType, Remark, UploadTime, SalespersonLogin, KeyInBy}
                rowFoIntBloombergAIMTrnRow.ItemArray = columnValuesArray
                ' Rows.Add is where the primary key is checked: a second row with the same
                ' qBatchID and TradeFeed_ID throws a ConstraintException, and the row is not
                ' added.
                Me.Rows.Add(rowFoIntBloombergAIMTrnRow)
                Return rowFoIntBloombergAIMTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that InitClass declares on qBatchID and
            ''' TradeFeed_ID. The two values must be passed in that order. Returns Nothing when no
            ''' row matches, for example a table holding ("B1", "F1") returns Nothing for ("B1",
            ''' "F2"). String matching follows the table's CaseSensitive setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqBatchIDTradeFeed_ID(ByVal qBatchID As String, ByVal TradeFeed_ID As String) As FoIntBloombergAIMTrnRow
                Return CType(Me.Rows.Find(New Object() {qBatchID, TradeFeed_ID}),FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' Produces a copy with the same schema and no rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the new table through CreateInstance and copies the column
                ' definitions into it, so the copy is of this typed class.
                Dim cln As FoIntBloombergAIMTrnDataTable = CType(MyBase.Clone,FoIntBloombergAIMTrnDataTable)
                ' The copy's columns are new objects, so its private column fields start out as
                ' Nothing. InitVars rebinds them by name; without this call the typed accessors on
                ' the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Called by the base class whenever it needs a fresh instance, such as during Clone.
            ''' It must return this type so casts on the result succeed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New FoIntBloombergAIMTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field to the column of the same name already present in the
            ''' collection. It is used after cloning, where the columns exist but the fields are
            ''' empty. A name missing from the collection leaves its field as Nothing, so column
            ''' names here must match InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ''' Defines the table schema from nothing: 33 typed columns in a fixed order, then the
            ''' primary key, then nullability and string length limits. The column order defines the
            ''' positions that AddFoIntBloombergAIMTrnRow relies on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqBatchID = New DataColumn("qBatchID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBatchID)
                Me.columnTradeFeed_ID = New DataColumn("TradeFeed_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeFeed_ID)
                Me.columnTransactionNumber = New DataColumn("TransactionNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionNumber)
                Me.columnSecurityProductKey = New DataColumn("SecurityProductKey", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityProductKey)
                Me.columnAsOfTradeDate = New DataColumn("AsOfTradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAsOfTradeDate)
                Me.columnRecordType = New DataColumn("RecordType", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecordType)
                Me.columnTraderAccountName = New DataColumn("TraderAccountName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTraderAccountName)
                Me.columnSecurityIdentifier = New DataColumn("SecurityIdentifier", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityIdentifier)
                Me.columnBuySellCoverShortFlag = New DataColumn("BuySellCoverShortFlag", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuySellCoverShortFlag)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettlementDate = New DataColumn("SettlementDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementDate)
                Me.columnPrice = New DataColumn("Price", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnYield = New DataColumn("Yield", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYield)
                Me.columnTradeAmount = New DataColumn("TradeAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeAmount)
                Me.columnCustomerAccountCounterParty = New DataColumn("CustomerAccountCounterParty", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustomerAccountCounterParty)
                Me.columnSettlementAmount = New DataColumn("SettlementAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementAmount)
                Me.columnAccruedInterestRepoInterest = New DataColumn("AccruedInterestRepoInterest", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestRepoInterest)
                Me.columnSettlementCurrencyRate = New DataColumn("SettlementCurrencyRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementCurrencyRate)
                Me.columnSeriesExchangeCode = New DataColumn("SeriesExchangeCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSeriesExchangeCode)
                Me.columnTicker = New DataColumn("Ticker", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTicker)
                Me.columnCouponStrikePrice = New DataColumn("CouponStrikePrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponStrikePrice)
                Me.columnSettlementCurrencyISOCode = New DataColumn("SettlementCurrencyISOCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementCurrencyISOCode)
                Me.columnMaturityDateExpirationDate = New DataColumn("MaturityDateExpirationDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDateExpirationDate)
                Me.columnDaysToMaturity = New DataColumn("DaysToMaturity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDaysToMaturity)
                Me.columnPrincipalLoanAmount = New DataColumn("PrincipalLoanAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrincipalLoanAmount)
                Me.columnTransactionCosts_Id = New DataColumn("TransactionCosts_Id", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionCosts_Id)
                Me.columnType = New DataColumn("Type", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnType)
                Me.columnMasterTicketNumber = New DataColumn("MasterTicketNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMasterTicketNumber)
                Me.columnTransactionType = New DataColumn("TransactionType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionType)
                Me.columnRemark = New DataColumn("Remark", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnUploadTime = New DataColumn("UploadTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadTime)
                Me.columnSalespersonLogin = New DataColumn("SalespersonLogin", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSalespersonLogin)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing True makes this unique constraint the table's primary key. That is what
                ' lets Rows.Find in FindByqBatchIDTradeFeed_ID take exactly these two values.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBatchID, Me.columnTradeFeed_ID}, true))
                ' Every column in this table is made non-nullable, so a row reaching Rows.Add with
                ' any null value is rejected.
                Me.columnqBatchID.AllowDBNull = false
                ' MaxLength limits the number of characters in a string column: a 19-character
                ' qBatchID is accepted and a 20-character one is rejected when it is assigned.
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
                ' This column allows 20 characters, fewer than the 50 used by most string columns
                ' here.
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
                ' Allows at most 3 characters, so a value such as "USD" fits and a 4-character
                ' value is rejected.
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
            ''' Returns a detached typed row carrying the column defaults. The caller must fill it
            ''' and pass it to Rows.Add; until then it takes no part in lookups or constraint
            ''' checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoIntBloombergAIMTrnRow() As FoIntBloombergAIMTrnRow
                Return CType(Me.NewRow,FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this factory, which is why every row the table creates is a typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New FoIntBloombergAIMTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table, which uses it when it needs to create
            ''' or type row arrays.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoIntBloombergAIMTrnRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so standard DataTable listeners see the change. The
            ''' typed event is raised afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when at least one handler is attached, which
                ' avoids building the event arguments for no one.
                If (Not (Me.FoIntBloombergAIMTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanged(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. The row is passed as the typed row together
            ''' with the DataRowAction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoIntBloombergAIMTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowChanging(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is deleted; the row is passed as the typed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoIntBloombergAIMTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowDeleted(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a row is deleted, so handlers can still read the row's current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoIntBloombergAIMTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoIntBloombergAIMTrnRowDeleting(Me, New FoIntBloombergAIMTrnRowChangeEvent(CType(e.Row,FoIntBloombergAIMTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
            ''' pending delete remains for a data adapter to send to a database.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoIntBloombergAIMTrnRow(ByVal row As FoIntBloombergAIMTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Called by XML serialization through the XmlSchemaProvider attribute to describe this
            ''' table as a complex type. As a side effect, it makes sure the owning data set's
            ''' schema is present in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' A throwaway data set instance is created only to read its Namespace and its
                ' serializable schema.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                ' The first element slot allows any number of elements, including zero, from the
                ' XML Schema namespace. A MaxOccurs of Decimal.MaxValue stands for unbounded.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second slot requires exactly one element from the diffgram namespace, which
                ' carries the row data. Lax processing validates it only where a matching schema
                ' is known.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the data set namespace and the table type name, so a
                ' reader of the schema can map the complex type back to this table class.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoIntBloombergAIMTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The data set's own schema is compared against any schema in xs that has the same
                ' target namespace.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When no schema exists for this namespace, the comparison is skipped and the
                ' schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The data set schema is serialized once into s1; each candidate schema is
                        ' then serialized into s2 and compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated before each candidate so bytes from an earlier,
                            ' longer schema cannot remain at the end.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is a cheap filter: schemas whose serialized
                            ' sizes differ are not scanned at all.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of bytes
                                ' that differ or when s1 runs out.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as identical content, so the
                                ' method returns at once and xs.Add is not called. For example,
                                ' the first call adds the schema and a second call with the same
                                ' set finds the equal copy and adds nothing.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both buffers are closed in Finally, so the early Return inside the loop
                        ' still releases them.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no equal schema was found, including when the namespace was present
                ' but every copy differed. The schema is then added alongside any existing ones.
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
            ''' Each private field keeps a direct reference to one column so the typed accessors
            ''' avoid a lookup by name. The fields are filled when the columns are built and rebound
            ''' through InitVars after deserialization.
            ''' </summary>
            Private columnqCTMID As DataColumn
            
            Private columnqBlockID As DataColumn
            
            Private columnqAllocationID As DataColumn
            
            Private columnBrokerBIC As DataColumn
            
            Private columnClientBIC As DataColumn
            
            Private columnqProductType As DataColumn
            
            Private columnqTrnCode As DataColumn
            
            Private columnTradeDate As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnDealPrice As DataColumn
            
            Private columnSettleDate As DataColumn
            
            Private columnSettCurrency As DataColumn
            
            Private columnBlock_Quantity As DataColumn
            
            Private columnBlock_GrossProceed As DataColumn
            
            Private columnBlock_Commission As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnAllocationQuantity As DataColumn
            
            Private columnAllocationGrossProceed As DataColumn
            
            Private columnAllocationNetProceed As DataColumn
            
            Private columnAllocationCommission As DataColumn
            
            Private columnClearingFee As DataColumn
            
            Private columnStampDuty As DataColumn
            
            Private columnGST As DataColumn
            
            Private columnAccInt As DataColumn
            
            Private columnOtherFee As DataColumn
            
            Private columnMatchStatus As DataColumn
            
            Private columnSource As DataColumn
            
            Private columnRemarks As DataColumn
            
            Private columnBrokerRefNo As DataColumn
            
            Private columnCycle As DataColumn
            
            Private columnValidated As DataColumn
            
            Private columnValidatedDate As DataColumn
            
            Private columnValidatedBy As DataColumn
            
            ''' <summary>
            ''' Creates an empty table with its name and schema set up.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is the name under which this table is stored in the data set and
                ' written to XML.
                Me.TableName = "FoCTMPositionTrn"
                ' BeginInit and EndInit put the table into initialization while InitClass defines
                ' its columns, with EndInit completing setup once all definitions are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies identity settings from an existing untyped table into a new typed instance,
            ''' without copying any columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set. A setting the source merely inherits stays unset here,
                ' so this table keeps following whatever data set it belongs to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so "en-US" against "en-GB" counts
                ' as an override and is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are always copied, because they are not inherited
                ' from the data set.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Serialization constructor: the base rebuilds the columns from the serialized data,
            ''' but the private column fields are still empty at that point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                ' Rebinding the fields here is what makes the column properties return real
                ' columns on a deserialized table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the field bound when the columns were created or
            ''' rebound. It returns Nothing if that binding never happened.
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
            ''' The four typed row events give subscribers the row already cast to the position row
            ''' type along with the action taken on it.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanging As FoCTMPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowChanged As FoCTMPositionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleting As FoCTMPositionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row has been deleted from the table.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoCTMPositionTrnRowDeleted As FoCTMPositionTrnRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
