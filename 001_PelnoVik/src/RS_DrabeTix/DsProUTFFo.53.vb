' Defines a typed table, nested inside the DsProUTFFo DataSet, whose rows are
' spUTFMatchingProcessRow objects keyed by the qUTFTrnID string. InitClass creates the 33 columns
' in a fixed order, sets their limits and makes qUTFTrnID the primary key. InitVars binds the
' cached column fields to those columns by name, and Clone calls it again on a copy. Rows are
' created through NewRow, which relies on NewRowFromBuilder, and are then added, found, indexed or
' removed through the underlying Rows collection. The overridden change and delete hooks pass each
' base DataTable notification on as a strongly typed event carrying the same row and action.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spUTFMatchingProcessDataTable
        Inherits Global.System.Data.TypedTableBase(Of spUTFMatchingProcessRow)
        
        ''' <summary>
        ''' Each column accessor returns a field that InitClass or InitVars filled, so it returns
        ''' Nothing if neither has run or if the name lookup in InitVars fails. TranPrice is typed
        ''' Double here, while the money columns around it are Decimal, so a value read from it can
        ''' carry binary rounding error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranPrice
            End Get
        End Property
        
        ''' <summary>
        ''' FundName is one of only three columns declared non-nullable in InitClass, so a row whose
        ''' FundName is left as DBNull cannot be added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        ''' <summary>
        ''' StockName is non-nullable like FundName and is limited to 200 characters. A longer
        ''' string is rejected with an ArgumentException when it is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property
        
        ''' <summary>
        ''' PRSSplit is an Integer column. An assigned value is converted by DataColumn, so a
        ''' non-numeric string fails at assignment and does not fail later at save time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSSplitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSSplit
            End Get
        End Property
        
        ''' <summary>
        ''' PRSOriUTFID has the same 19-character limit as the key column qUTFTrnID. No relation or
        ''' constraint on this table ties the two together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSOriUTFIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSOriUTFID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRSAccTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRSAccType
            End Get
        End Property
        
        ''' <summary>
        ''' SettleCurrency accepts at most 3 characters. For example, a four-letter value would
        ''' throw when it is assigned to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleCurrency
            End Get
        End Property
        
        ''' <summary>
        ''' UnitRounding is an Integer column, so a fractional value assigned to it is converted to
        ''' Integer by DataColumn and is not stored as a fraction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitRoundingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitRounding
            End Get
        End Property
        
        ''' <summary>
        ''' qCampaignCode is the last column added in InitClass. The positional Add overload expects
        ''' its value as the 33rd and final array entry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCampaignCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCampaignCode
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count on every call. It includes rows in the collection that are marked
        ''' Deleted but not yet accepted, and it excludes rows that are still detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The indexer casts the row at the given position, so an index outside 0 to Count minus 1
        ''' raises the DataRowCollection's index exception. The cast succeeds because
        ''' NewRowFromBuilder makes every row in this table an spUTFMatchingProcessRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFMatchingProcessRow
            Get
                Return CType(Me.Rows(index),spUTFMatchingProcessRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event is raised from OnRowChanging, before a proposed change to a row is applied.
        ''' Subscribers receive the typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessRowChanging As spUTFMatchingProcessRowChangeEventHandler
        
        ''' <summary>
        ''' This event is raised from OnRowChanged, after the base table has applied an add, change,
        ''' commit or rollback to the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessRowChanged As spUTFMatchingProcessRowChangeEventHandler
        
        ''' <summary>
        ''' This event is raised from OnRowDeleting while the row is still readable, just before it
        ''' is marked deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessRowDeleting As spUTFMatchingProcessRowChangeEventHandler
        
        ''' <summary>
        ''' This event is raised from OnRowDeleted after the deletion. Reading current values of the
        ''' row in a handler can then throw, because a deleted row has no current version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event spUTFMatchingProcessRowDeleted As spUTFMatchingProcessRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was built earlier, usually with NewspUTFMatchingProcessRow. Rows.Add
        ''' enforces the table rules at this point. A null qUTFTrnID, FundName or StockName fails,
        ''' and a qUTFTrnID already present, for example two rows both keyed with the same ID, fails
        ''' on the second Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddspUTFMatchingProcessRow(ByVal row As spUTFMatchingProcessRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The parameters must stay in exactly the order
        ''' InitClass adds the columns, because the values are assigned by position through
        ''' ItemArray and not by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddspUTFMatchingProcessRow( _
                    ByVal qUTFTrnID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal ValueDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal qCPCode As String,  _
                    ByVal qAgentCode As String,  _
                    ByVal qTrnCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal TranUnit As Decimal,  _
                    ByVal GrossProceed As Decimal,  _
                    ByVal NetProceed As Decimal,  _
                    ByVal NetInvAmt As Decimal,  _
                    ByVal UpfrontRate As Double,  _
                    ByVal UpfrontCharge As Decimal,  _
                    ByVal UpfrontRebate As Decimal,  _
                    ByVal BankCharges As Decimal,  _
                    ByVal GSTAmount As Decimal,  _
                    ByVal CpgUpFrAmt As Decimal,  _
                    ByVal BaseCommAmt As Decimal,  _
                    ByVal BaseCommRate As Double,  _
                    ByVal CommAdj As Decimal,  _
                    ByVal CpgCommAmt As Decimal,  _
                    ByVal TranPrice As Double,  _
                    ByVal FundName As String,  _
                    ByVal StockName As String,  _
                    ByVal ServiceFee As Decimal,  _
                    ByVal PRSSplit As Integer,  _
                    ByVal PRSOriUTFID As String,  _
                    ByVal PRSAccType As String,  _
                    ByVal SettleCurrency As String,  _
                    ByVal UnitRounding As Integer,  _
                    ByVal qCampaignCode As String) As spUTFMatchingProcessRow
            Dim rowspUTFMatchingProcessRow As spUTFMatchingProcessRow = CType(Me.NewRow,spUTFMatchingProcessRow)
            ' The array order is the only link between each argument and its column. Swapping,
            ' say, ValueDate and SettleDate here would silently store each date in the other's
            ' column, since both are Date typed.
            Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qFundCode, TradeDate, ValueDate, SettleDate, qCPCode, qAgentCode, qTrnCode, qStockCode, TranUnit, GrossProceed, NetProceed, NetInvAmt, UpfrontRate, UpfrontCharge, UpfrontRebate, BankCharges, GSTAmount, CpgUpFrAmt, BaseCommAmt, BaseCommRate, CommAdj, CpgCommAmt, TranPrice, FundName, StockName, ServiceFee, PRSSplit, PRSOriUTFID, PRSAccType, SettleCurrency, UnitRounding, qCampaignCode}
            ' Assigning ItemArray while the row is still detached lets the read-only SettleDate
            ' column receive its value. DataColumn.ReadOnly only blocks changes once a row belongs
            ' to the table. Each value is also converted and length-checked here, so an over-long
            ' qTrnCode such as a 3-character code fails before the row is added.
            rowspUTFMatchingProcessRow.ItemArray = columnValuesArray
            ' Adding the row runs the primary key, uniqueness and non-null checks, and it fires
            ' the Changing and Changed events with the Add action.
            Me.Rows.Add(rowspUTFMatchingProcessRow)
            Return rowspUTFMatchingProcessRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFMatchingProcessRow
            ' Rows.Find works only because InitClass registers Constraint1 as the primary key. It
            ' searches that key index and returns Nothing when no row has the given qUTFTrnID,
            ' instead of throwing.
            Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFMatchingProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema, meaning the columns and constraints, into a new
            ' instance obtained from CreateInstance, but not the rows.
            Dim cln As spUTFMatchingProcessDataTable = CType(MyBase.Clone,spUTFMatchingProcessDataTable)
            ' The copy's cached column fields must point at the copy's own Columns collection.
            ' Without this call the typed accessors on the clone could refer to another table's
            ' columns or be Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning this exact type is what lets the base Clone and Copy produce a table that
            ' the cast in Clone accepts.
            Return New spUTFMatchingProcessDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so renaming a column in InitClass without changing it
            ' here leaves the matching field Nothing. The DataColumnCollection string indexer
            ' returns Nothing for a missing name instead of throwing.
            Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnSettleDate = MyBase.Columns("SettleDate")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqAgentCode = MyBase.Columns("qAgentCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnTranUnit = MyBase.Columns("TranUnit")
            Me.columnGrossProceed = MyBase.Columns("GrossProceed")
            Me.columnNetProceed = MyBase.Columns("NetProceed")
            Me.columnNetInvAmt = MyBase.Columns("NetInvAmt")
            Me.columnUpfrontRate = MyBase.Columns("UpfrontRate")
            Me.columnUpfrontCharge = MyBase.Columns("UpfrontCharge")
            Me.columnUpfrontRebate = MyBase.Columns("UpfrontRebate")
            Me.columnBankCharges = MyBase.Columns("BankCharges")
            Me.columnGSTAmount = MyBase.Columns("GSTAmount")
            Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
            Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
            Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
            Me.columnCommAdj = MyBase.Columns("CommAdj")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnPRSSplit = MyBase.Columns("PRSSplit")
            Me.columnPRSOriUTFID = MyBase.Columns("PRSOriUTFID")
            Me.columnPRSAccType = MyBase.Columns("PRSAccType")
            Me.columnSettleCurrency = MyBase.Columns("SettleCurrency")
            Me.columnUnitRounding = MyBase.Columns("UnitRounding")
            Me.columnqCampaignCode = MyBase.Columns("qCampaignCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls sets each column's ordinal. ItemArray in the
            ' positional Add overload depends on that order, so a column inserted or moved here
            ' must be moved to the same place in that overload's parameter list and value array.
            Me.columnqUTFTrnID = New Global.System.Data.DataColumn("qUTFTrnID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqUTFTrnID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            ' Amount and unit columns are Decimal for exact base-10 arithmetic. The two rate
            ' columns and TranPrice are created as Double.
            Me.columnTranUnit = New Global.System.Data.DataColumn("TranUnit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranUnit)
            Me.columnGrossProceed = New Global.System.Data.DataColumn("GrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossProceed)
            Me.columnNetProceed = New Global.System.Data.DataColumn("NetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetProceed)
            Me.columnNetInvAmt = New Global.System.Data.DataColumn("NetInvAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetInvAmt)
            Me.columnUpfrontRate = New Global.System.Data.DataColumn("UpfrontRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRate)
            Me.columnUpfrontCharge = New Global.System.Data.DataColumn("UpfrontCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontCharge)
            Me.columnUpfrontRebate = New Global.System.Data.DataColumn("UpfrontRebate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpfrontRebate)
            Me.columnBankCharges = New Global.System.Data.DataColumn("BankCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharges)
            Me.columnGSTAmount = New Global.System.Data.DataColumn("GSTAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGSTAmount)
            Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnCommAdj = New Global.System.Data.DataColumn("CommAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommAdj)
            Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnPRSSplit = New Global.System.Data.DataColumn("PRSSplit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSSplit)
            Me.columnPRSOriUTFID = New Global.System.Data.DataColumn("PRSOriUTFID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSOriUTFID)
            Me.columnPRSAccType = New Global.System.Data.DataColumn("PRSAccType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRSAccType)
            Me.columnSettleCurrency = New Global.System.Data.DataColumn("SettleCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleCurrency)
            Me.columnUnitRounding = New Global.System.Data.DataColumn("UnitRounding", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitRounding)
            Me.columnqCampaignCode = New Global.System.Data.DataColumn("qCampaignCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCampaignCode)
            ' The final argument true makes this unique constraint the table's primary key.
            ' FindByqUTFTrnID and Rows.Find depend on that.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqUTFTrnID}, true))
            ' The key may not be DBNull. A row added without a qUTFTrnID is rejected by Rows.Add
            ' even though every other value is present.
            Me.columnqUTFTrnID.AllowDBNull = false
            Me.columnqUTFTrnID.Unique = true
            ' String limits are enforced when a value is assigned to a row, with an
            ' ArgumentException for text longer than MaxLength. For example, a 20-character
            ' qUTFTrnID fails, while 19 characters are accepted.
            Me.columnqUTFTrnID.MaxLength = 19
            Me.columnqFundCode.MaxLength = 15
            ' SettleDate can be set only while a row is detached, as the positional Add overload
            ' does. Once the row is in the table, assigning SettleDate through that row throws.
            Me.columnSettleDate.ReadOnly = true
            Me.columnqCPCode.MaxLength = 15
            Me.columnqAgentCode.MaxLength = 15
            Me.columnqTrnCode.MaxLength = 2
            Me.columnqStockCode.MaxLength = 50
            ' FundName and StockName have no default value, so a row from
            ' NewspUTFMatchingProcessRow must have both set before it is added.
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnPRSOriUTFID.MaxLength = 19
            Me.columnPRSAccType.MaxLength = 2
            Me.columnSettleCurrency.MaxLength = 3
            Me.columnqCampaignCode.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewspUTFMatchingProcessRow() As spUTFMatchingProcessRow
            ' Returns a detached row with the table schema and DBNull in every column. It stays
            ' outside Rows until AddspUTFMatchingProcessRow is called with it, so Count does not
            ' change yet.
            Return CType(Me.NewRow,spUTFMatchingProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable.NewRow calls this method, which is why the casts to
            ' spUTFMatchingProcessRow in the Add overload, the indexer and Find always succeed for
            ' rows of this table.
            Return New spUTFMatchingProcessRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base DataTable which row class to use when it builds typed arrays of rows,
            ' for example from Select.
            Return GetType(spUTFMatchingProcessRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised only when a handler is
            ' attached. The implicit backing field of the event is Nothing when no handler is
            ' subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.spUTFMatchingProcessRowChangedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowChanged(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The same pattern applies before a change. An exception thrown by a subscriber
            ' propagates out of the operation that triggered the change, so the proposed edit does
            ' not complete.
            MyBase.OnRowChanging(e)
            If (Not (Me.spUTFMatchingProcessRowChangingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowChanging(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The row in e has already been marked deleted when this runs. The typed event passes
            ' along that same instance.
            MyBase.OnRowDeleted(e)
            If (Not (Me.spUTFMatchingProcessRowDeletedEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowDeleted(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting runs before the row state changes, so handlers here can still read the
            ' row's current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.spUTFMatchingProcessRowDeletingEvent) Is Nothing) Then
                RaiseEvent spUTFMatchingProcessRowDeleting(Me, New spUTFMatchingProcessRowChangeEvent(CType(e.Row,spUTFMatchingProcessRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovespUTFMatchingProcessRow(ByVal row As spUTFMatchingProcessRow)
            ' Rows.Remove removes the row at once, acting like Delete followed by AcceptChanges.
            ' No pending deletion is left for a later save to send, unlike calling Delete on the
            ' row itself.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
