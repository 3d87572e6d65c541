' Defines the typed table of instruction transaction rows inside the DsProGenFo dataset. It has 38
' columns: identifiers and codes, trade and settle dates, quantity and price, DCI, FX and DIS
' product fields, and then status and audit stamps for creation, cancellation and execution.
' InitClass builds the columns and their constraints. InitVars rebinds the cached column fields by
' name onto a table whose columns already exist, which Clone relies on. Rows are created through
' NewRow, which routes to NewRowFromBuilder, and are added either as prebuilt rows or from
' positional values. The base row events are re-raised as typed events carrying the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Transaction
    
    Partial Public Class DsProGenFo
        Inherits DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Key column. InitClass makes it non-null, unique and at most 19 characters, and
            ''' registers it as the primary key, so FindByqInstructionID can look rows up by it.
            ''' </summary>
            Private columnqInstructionID As DataColumn
            
            ''' <summary>
            ''' Required column. InitClass marks it AllowDBNull false and caps it at 25 characters,
            ''' so a row without it cannot be added.
            ''' </summary>
            Private columnqRepresentativeID As DataColumn
            
            ''' <summary>
            ''' DateTime column with no null restriction, so DBNull is allowed.
            ''' </summary>
            Private columnTradeDate As DataColumn
            
            Private columnSettleDate As DataColumn
            
            ''' <summary>
            ''' Capped at 4 characters. It is nullable, unlike qProductType.
            ''' </summary>
            Private columnqTrnCode As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' Required 3-character column. It is one of only five columns that InitClass marks
            ''' non-null.
            ''' </summary>
            Private columnqProductType As DataColumn
            
            Private columnqCPCode As DataColumn
            
            ''' <summary>
            ''' Stored as Decimal, while Price and the rate columns are Double. A change to either
            ''' type must be matched by the parameter types of the positional Add overload.
            ''' </summary>
            Private columnUnit As DataColumn
            
            Private columnPrice As DataColumn
            
            ''' <summary>
            ''' The DCI currency pair is capped at 7 characters and the base and alternate
            ''' currencies at 3. Tenor, spot, strike and yield are Double values.
            ''' </summary>
            Private columnDCI_CurrencyPair As DataColumn
            
            Private columnDCI_BaseCurrency As DataColumn
            
            Private columnDCI_AltCurrency As DataColumn
            
            Private columnDCI_Tenor As DataColumn
            
            Private columnDCI_SpotRate As DataColumn
            
            Private columnDCI_StrikeRate As DataColumn
            
            Private columnDCI_Yield As DataColumn
            
            ''' <summary>
            ''' The FX currency columns are capped at 3 characters and the pair at 7. The buy and
            ''' sell retail amounts are Decimal and the exchange rate is Double.
            ''' </summary>
            Private columnFX_BuyCur As DataColumn
            
            Private columnFX_SellCur As DataColumn
            
            Private columnFX_BuyRetailAmt As DataColumn
            
            Private columnFX_SellRetailAmt As DataColumn
            
            Private columnFX_ExchgRateRetail As DataColumn
            
            Private columnFX_SettCurrency As DataColumn
            
            Private columnFX_CurrencyPair As DataColumn
            
            ''' <summary>
            ''' DIS fund manager and market are capped at 50 characters. The price limit is a
            ''' Double.
            ''' </summary>
            Private columnDIS_FundManager As DataColumn
            
            Private columnDIS_Market As DataColumn
            
            Private columnDIS_PriceLimit As DataColumn
            
            ''' <summary>
            ''' Capped at 50 characters in InitClass, the same as Status.
            ''' </summary>
            Private columnPlacedVia As DataColumn
            
            Private columnStatus As DataColumn
            
            ''' <summary>
            ''' Remark and Email_Status share the longest string limit, 150 characters.
            ''' </summary>
            Private columnRemark As DataColumn
            
            Private columnEmail_Status As DataColumn
            
            ''' <summary>
            ''' Created_TimeStamp and Created_User are required. The cancelled and executed stamps
            ''' stay nullable, so a row can exist before either event happens.
            ''' </summary>
            Private columnCreated_TimeStamp As DataColumn
            
            Private columnCreated_User As DataColumn
            
            Private columnCancelled_TimeStamp As DataColumn
            
            Private columnCancelled_User As DataColumn
            
            Private columnExecuted_TimeStamp As DataColumn
            
            Private columnExecuted_User As DataColumn
            
            ''' <summary>
            ''' Returns the cached column field. It is Nothing until InitClass or InitVars has
            ''' assigned it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            ''' <summary>
            ''' Counts all rows in Rows, so it returns zero for an empty table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row to the typed row. An index outside 0 to Count-1 fails inside
            ''' Rows rather than here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each typed event is raised by the matching On* override, only after the base
            ''' handling has run and only when a handler is attached.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewFoDORDAVIOInstructionTrnRow. Rows.Add
            ''' rejects a row that belongs to another table, and also rejects one whose
            ''' qInstructionID duplicates an existing row or whose required columns are null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every column is filled positionally, so a nullable Date, Decimal or Double column
            ''' cannot be left DBNull this way. Passing Nothing for a Date stores DateTime.MinValue.
            ''' To keep a column null, build the row with NewFoDORDAVIOInstructionTrnRow and set
            ''' only the fields needed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOInstructionTrnRow(ByVal qInstructionID As String, ByVal qRepresentativeID As String, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Unit As Decimal, ByVal Price As Double, ByVal DCI_CurrencyPair As String, ByVal DCI_BaseCurrency As String, ByVal DCI_AltCurrency As String, ByVal DCI_Tenor As Double, ByVal DCI_SpotRate As Double, ByVal DCI_StrikeRate As Double, ByVal DCI_Yield As Double, ByVal FX_BuyCur As String, ByVal FX_SellCur As String, ByVal FX_BuyRetailAmt As Decimal, ByVal FX_SellRetailAmt As Decimal, ByVal FX_ExchgRateRetail As Double, ByVal FX_SettCurrency As String, ByVal FX_CurrencyPair As String, ByVal DIS_FundManager As String, ByVal DIS_Market As String, ByVal DIS_PriceLimit As Double, ByVal PlacedVia As String, ByVal Status As String, ByVal Remark As String, ByVal Email_Status As String, ByVal Created_TimeStamp As Date, ByVal Created_User As String, ByVal Cancelled_TimeStamp As Date, ByVal Cancelled_User As String, ByVal Executed_TimeStamp As Date, ByVal Executed_User As String) As FoDORDAVIOInstructionTrnRow
                ' NewRow goes through NewRowFromBuilder, which makes this cast valid. The row is
                ' detached until it is added below.
                Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
                ' Element order must match the column order in InitClass. For example, index 0 is
                ' qInstructionID, 9 is Unit and 10 is Price, so swapping two parameters here
                ' silently writes values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Values are converted to each column's type here. A value that cannot convert, or
                ' a string longer than its column's MaxLength, makes this assignment throw before
                ' the row is added.
                rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
                ' Adding enforces the unique key and the non-null rules. If it throws, the
                ' exception propagates and the table is left without the row.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
                ' The returned row is attached to the table, so later edits to it raise this
                ' table's change events.
                Return rowFoDORDAVIOInstructionTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find needs a primary key, which the UniqueConstraint in InitClass provides. It
            ''' returns Nothing when no row has the given qInstructionID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema but not the rows, and creates the new table through
            ''' CreateInstance. Without InitVars the clone's typed column fields would be Nothing
            ''' and its column accessor properties would return Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base DataTable create copies of this typed class instead of a plain
                ' DataTable.
                Return New FoDORDAVIOInstructionTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is bound by column name. A name that differs from the one used in
                ' InitClass leaves that field Nothing, so renaming a column means changing both
                ' places.
                Me.columnqInstructionID = MyBase.Columns("qInstructionID")
                Me.columnqRepresentativeID = MyBase.Columns("qRepresentativeID")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnUnit = MyBase.Columns("Unit")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnDCI_CurrencyPair = MyBase.Columns("DCI_CurrencyPair")
                Me.columnDCI_BaseCurrency = MyBase.Columns("DCI_BaseCurrency")
                Me.columnDCI_AltCurrency = MyBase.Columns("DCI_AltCurrency")
                Me.columnDCI_Tenor = MyBase.Columns("DCI_Tenor")
                Me.columnDCI_SpotRate = MyBase.Columns("DCI_SpotRate")
                Me.columnDCI_StrikeRate = MyBase.Columns("DCI_StrikeRate")
                Me.columnDCI_Yield = MyBase.Columns("DCI_Yield")
                Me.columnFX_BuyCur = MyBase.Columns("FX_BuyCur")
                Me.columnFX_SellCur = MyBase.Columns("FX_SellCur")
                Me.columnFX_BuyRetailAmt = MyBase.Columns("FX_BuyRetailAmt")
                Me.columnFX_SellRetailAmt = MyBase.Columns("FX_SellRetailAmt")
                Me.columnFX_ExchgRateRetail = MyBase.Columns("FX_ExchgRateRetail")
                Me.columnFX_SettCurrency = MyBase.Columns("FX_SettCurrency")
                Me.columnFX_CurrencyPair = MyBase.Columns("FX_CurrencyPair")
                Me.columnDIS_FundManager = MyBase.Columns("DIS_FundManager")
                Me.columnDIS_Market = MyBase.Columns("DIS_Market")
                Me.columnDIS_PriceLimit = MyBase.Columns("DIS_PriceLimit")
                Me.columnPlacedVia = MyBase.Columns("PlacedVia")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnRemark = MyBase.Columns("Remark")
                Me.columnEmail_Status = MyBase.Columns("Email_Status")
                Me.columnCreated_TimeStamp = MyBase.Columns("Created_TimeStamp")
                Me.columnCreated_User = MyBase.Columns("Created_User")
                Me.columnCancelled_TimeStamp = MyBase.Columns("Cancelled_TimeStamp")
                Me.columnCancelled_User = MyBase.Columns("Cancelled_User")
                Me.columnExecuted_TimeStamp = MyBase.Columns("Executed_TimeStamp")
                Me.columnExecuted_User = MyBase.Columns("Executed_User")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added sets the ItemArray positions that
                ' AddFoDORDAVIOInstructionTrnRow relies on.
                Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New DataColumn("qRepresentativeID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New DataColumn("qProductType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnUnit = New DataColumn("Unit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPrice = New DataColumn("Price", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnDCI_CurrencyPair = New DataColumn("DCI_CurrencyPair", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
                Me.columnDCI_BaseCurrency = New DataColumn("DCI_BaseCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
                Me.columnDCI_AltCurrency = New DataColumn("DCI_AltCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_AltCurrency)
                Me.columnDCI_Tenor = New DataColumn("DCI_Tenor", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Tenor)
                Me.columnDCI_SpotRate = New DataColumn("DCI_SpotRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_SpotRate)
                Me.columnDCI_StrikeRate = New DataColumn("DCI_StrikeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_StrikeRate)
                Me.columnDCI_Yield = New DataColumn("DCI_Yield", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Yield)
                Me.columnFX_BuyCur = New DataColumn("FX_BuyCur", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyCur)
                Me.columnFX_SellCur = New DataColumn("FX_SellCur", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellCur)
                Me.columnFX_BuyRetailAmt = New DataColumn("FX_BuyRetailAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
                Me.columnFX_SellRetailAmt = New DataColumn("FX_SellRetailAmt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
                Me.columnFX_ExchgRateRetail = New DataColumn("FX_ExchgRateRetail", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
                Me.columnFX_SettCurrency = New DataColumn("FX_SettCurrency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SettCurrency)
                Me.columnFX_CurrencyPair = New DataColumn("FX_CurrencyPair", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_CurrencyPair)
                Me.columnDIS_FundManager = New DataColumn("DIS_FundManager", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_FundManager)
                Me.columnDIS_Market = New DataColumn("DIS_Market", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_Market)
                Me.columnDIS_PriceLimit = New DataColumn("DIS_PriceLimit", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_PriceLimit)
                Me.columnPlacedVia = New DataColumn("PlacedVia", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlacedVia)
                Me.columnStatus = New DataColumn("Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemark = New DataColumn("Remark", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnEmail_Status = New DataColumn("Email_Status", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New DataColumn("Created_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New DataColumn("Executed_User", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The final True argument marks this constraint as the primary key, which is what
                ' enables FindByqInstructionID. A duplicate qInstructionID then throws when a row
                ' is added.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength limits string length only. For example, a 20-character qInstructionID
                ' is refused when it is assigned to the row.
                Me.columnqInstructionID.MaxLength = 19
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                Me.columnDCI_CurrencyPair.MaxLength = 7
                Me.columnDCI_BaseCurrency.MaxLength = 3
                Me.columnDCI_AltCurrency.MaxLength = 3
                Me.columnFX_BuyCur.MaxLength = 3
                Me.columnFX_SellCur.MaxLength = 3
                Me.columnFX_SettCurrency.MaxLength = 3
                Me.columnFX_CurrencyPair.MaxLength = 7
                Me.columnDIS_FundManager.MaxLength = 50
                Me.columnDIS_Market.MaxLength = 50
                Me.columnPlacedVia.MaxLength = 50
                Me.columnStatus.MaxLength = 50
                Me.columnRemark.MaxLength = 150
                Me.columnEmail_Status.MaxLength = 150
                ' Together with qInstructionID, qRepresentativeID and qProductType, these make up
                ' all five columns that refuse DBNull. Every other column may be left empty.
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
                ' Returns a detached row with default column values. The five required columns
                ' must be set before it is passed to AddFoDORDAVIOInstructionTrnRow.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow builds rows through this override. The CType casts in
                ' NewFoDORDAVIOInstructionTrnRow and AddFoDORDAVIOInstructionTrnRow rely on it returning the
                ' typed row.
                Return New FoDORDAVIOInstructionTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, so the base machinery knows which
                ' row type this table holds.
                Return GetType(FoDORDAVIOInstructionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first and the typed event follows. The Nothing check skips
                ' building the event arguments when no handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is applied, so a handler sees the proposed action in
                ' e.Action while the row still holds its current values.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after a row has been marked deleted, once the base notification has run.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before deletion proceeds, passing the row and its action to typed
                ' handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' Rows.Remove takes the row out of the collection entirely instead of only marking
                ' it Deleted, so no pending deletion is left for a later database update to apply.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
