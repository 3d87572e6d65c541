' Defines a strongly typed DataTable, nested in the DsProGenFo DataSet, for instruction records
' with 38 columns keyed by the string qInstructionID. InitClass builds the schema and stores each
' DataColumn in a field. InitVars re-reads those fields by column name after Clone, and the
' read-only column properties hand the fields out. Rows are created through NewRowFromBuilder,
' filled either one value at a time or by position through the long AddFoDORDAVIOInstructionTrnRow
' overload, and found again by key with FindByqInstructionID. The four row-event overrides pass
' each base DataTable event on, then raise it again with the row already cast to
' FoDORDAVIOInstructionTrnRow.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass or InitVars filled, so it is the
        ''' same DataColumn object the table holds. It can serve as a row indexer key or in IsNull
        ''' checks without a lookup by name. If InitVars ran on a table with no column of this name,
        ''' the field, and so this property, is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_UserColumn() As DataColumn
            Get
                Return Me.columnCancelled_User
            End Get
        End Property
        
        ''' <summary>
        ''' InitClass leaves this Date column nullable, unlike Created_TimeStamp. A null cell holds
        ''' DBNull rather than a Date, so check the row's IsNull for this column before converting
        ''' its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_TimeStampColumn() As DataColumn
            Get
                Return Me.columnExecuted_TimeStamp
            End Get
        End Property
        
        ''' <summary>
        ''' Nullable, with a MaxLength of 50 set in InitClass; a longer string violates the column's
        ''' limit when it is assigned to a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_UserColumn() As DataColumn
            Get
                Return Me.columnExecuted_User
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids and designer lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that AcceptChanges has not yet removed,
                ' so Count can exceed the number of live rows. Rows created by
                ' NewFoDORDAVIOInstructionTrnRow but never added are not counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
            Get
                ' Indexes by position in Rows, from 0 to Count - 1, and an index outside that
                ' range throws IndexOutOfRangeException. A row at a valid index may be in the
                ' Deleted state, and reading its current values then throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
            End Get
        End Property
        
        
        
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            ' The row must have been created by this table, for example through
            ' NewFoDORDAVIOInstructionTrnRow. A row that belongs to another table, or that is already
            ' added, is rejected with ArgumentException. The same key and null checks apply as in
            ' the other overload.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it. Every column gets a value
        ''' here. For strings, Nothing leaves the cell null, and Rows.Add rejects a null in
        ''' qInstructionID, qRepresentativeID, qProductType or Created_User with
        ''' NoNullAllowedException, because InitClass makes those columns non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOInstructionTrnRow( _
                    ByVal qInstructionID As String,  _
                    ByVal qRepresentativeID As String,  _
                    ByVal TradeDate As Date,  _
                    ByVal SettleDate As Date,  _
                    ByVal qTrnCode As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qStockCode As String,  _
                    ByVal qProductType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal Unit As Decimal,  _
                    ByVal Price As Double,  _
                    ByVal DCI_CurrencyPair As String,  _
                    ByVal DCI_BaseCurrency As String,  _
                    ByVal DCI_AltCurrency As String,  _
                    ByVal DCI_Tenor As Double,  _
                    ByVal DCI_SpotRate As Double,  _
                    ByVal DCI_StrikeRate As Double,  _
                    ByVal DCI_Yield As Double,  _
                    ByVal FX_BuyCur As String,  _
                    ByVal FX_SellCur As String,  _
                    ByVal FX_BuyRetailAmt As Decimal,  _
                    ByVal FX_SellRetailAmt As Decimal,  _
                    ByVal FX_ExchgRateRetail As Double,  _
                    ByVal FX_SettCurrency As String,  _
                    ByVal FX_CurrencyPair As String,  _
                    ByVal DIS_FundManager As String,  _
                    ByVal DIS_Market As String,  _
                    ByVal DIS_PriceLimit As Double,  _
                    ByVal PlacedVia As String,  _
                    ByVal Status As String,  _
                    ByVal Remark As String,  _
                    ByVal Email_Status As String,  _
                    ByVal Created_TimeStamp As Date,  _
                    ByVal Created_User As String,  _
                    ByVal Cancelled_TimeStamp As Date,  _
                    ByVal Cancelled_User As String,  _
                    ByVal Executed_TimeStamp As Date,  _
                    ByVal Executed_User As String) As FoDORDAVIOInstructionTrnRow
            ' NewRow gives a detached row whose cells all start null, and nothing reaches the
            ' table until Rows.Add below.
            Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            ' Values are assigned by position, so this order must match the order in which
            ' InitClass adds the columns: 38 values for 38 columns. Reordering either list
            ' silently puts data into the wrong column, or fails when the types do not convert.
            ' The Date parameters are value types, so this overload cannot leave
            ' Cancelled_TimeStamp or Executed_TimeStamp null. Passing Nothing stores 1 January of
            ' year 1. To keep those columns null, build the row through NewFoDORDAVIOInstructionTrnRow
            ' instead.
            Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
            ' Assigning ItemArray converts each value to its column's type. A value that cannot
            ' convert throws here, before the row is attached, so a failed call leaves the table
            ' unchanged.
            rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
            ' Rows.Add checks the primary key and the non-null columns. With a row "A1" already
            ' present, adding a second row with qInstructionID "A1" throws ConstraintException and
            ' the table keeps only the first. A successful add raises RowChanging and RowChanged
            ' with DataRowAction.Add, and with them the typed events below.
            Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
            ' The row comes back attached and in the Added state until AcceptChanges, so later
            ' edits to it change the stored row directly.
            Return rowFoDORDAVIOInstructionTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
            ' Find searches by the primary key that InitClass sets through Constraint1 and returns
            ' Nothing when no row has that qInstructionID. String matching follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the schema, meaning columns and constraints but no rows, into an
            ' instance made by CreateInstance, which is why the cast to this type holds.
            Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
            ' InitVars points the clone's column fields at its own columns, found by name, so the
            ' clone's typed properties return its own DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' DataTable calls this whenever it needs a fresh table of the same type, for Clone and
            ' Copy among others. Returning a plain DataTable here would make the cast in Clone
            ' fail.
            Return New FoDORDAVIOInstructionTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A name missing from Columns yields Nothing rather
            ' than an exception, so renaming a column in InitClass without renaming it here leaves
            ' that field Nothing.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes each column's position in ItemArray. It
            ' must stay aligned with the value array in AddFoDORDAVIOInstructionTrnRow.
            Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Each field is set before its column is added, so the field and the table share one
            ' DataColumn object.
            MyBase.Columns.Add(Me.columnqInstructionID)
            Me.columnqRepresentativeID = New DataColumn("qRepresentativeID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRepresentativeID)
            Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnqProductType = New DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnUnit = New DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnPrice = New DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnDCI_CurrencyPair = New DataColumn("DCI_CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
            Me.columnDCI_BaseCurrency = New DataColumn("DCI_BaseCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
            Me.columnDCI_AltCurrency = New DataColumn("DCI_AltCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_AltCurrency)
            Me.columnDCI_Tenor = New DataColumn("DCI_Tenor", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Tenor)
            Me.columnDCI_SpotRate = New DataColumn("DCI_SpotRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_SpotRate)
            Me.columnDCI_StrikeRate = New DataColumn("DCI_StrikeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_StrikeRate)
            Me.columnDCI_Yield = New DataColumn("DCI_Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCI_Yield)
            Me.columnFX_BuyCur = New DataColumn("FX_BuyCur", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyCur)
            Me.columnFX_SellCur = New DataColumn("FX_SellCur", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellCur)
            Me.columnFX_BuyRetailAmt = New DataColumn("FX_BuyRetailAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
            Me.columnFX_SellRetailAmt = New DataColumn("FX_SellRetailAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
            Me.columnFX_ExchgRateRetail = New DataColumn("FX_ExchgRateRetail", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
            Me.columnFX_SettCurrency = New DataColumn("FX_SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SettCurrency)
            Me.columnFX_CurrencyPair = New DataColumn("FX_CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_CurrencyPair)
            Me.columnDIS_FundManager = New DataColumn("DIS_FundManager", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_FundManager)
            Me.columnDIS_Market = New DataColumn("DIS_Market", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_Market)
            Me.columnDIS_PriceLimit = New DataColumn("DIS_PriceLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIS_PriceLimit)
            Me.columnPlacedVia = New DataColumn("PlacedVia", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlacedVia)
            Me.columnStatus = New DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRemark = New DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnEmail_Status = New DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Status)
            Me.columnCreated_TimeStamp = New DataColumn("Created_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_TimeStamp)
            Me.columnCreated_User = New DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_User)
            Me.columnCancelled_TimeStamp = New DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
            Me.columnCancelled_User = New DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelled_User)
            Me.columnExecuted_TimeStamp = New DataColumn("Executed_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
            Me.columnExecuted_User = New DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecuted_User)
            ' The third argument makes this constraint the table's primary key. That is what lets
            ' FindByqInstructionID call Rows.Find, and it makes qInstructionID both non-null and
            ' unique.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.Unique = true
            ' MaxLength counts characters: a qInstructionID of 19 characters fits, and one of 20
            ' violates the limit.
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = false
            ' These MaxLength limits are set only on string columns; the Date, Decimal and Double
            ' columns carry none.
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            ' qProductType, together with qInstructionID, qRepresentativeID, Created_TimeStamp and
            ' Created_User, makes five columns that refuse null, and every other column accepts
            ' DBNull.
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
            ' Created_TimeStamp must have a value, while Cancelled_TimeStamp and
            ' Executed_TimeStamp stay nullable. A row built field by field must therefore set
            ' Created_TimeStamp and Created_User before it is added.
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
            ' The row is detached: it is not counted and cannot be found until it is passed to
            ' AddFoDORDAVIOInstructionTrnRow. Columns left unset stay null, so the non-null columns
            ' must be filled before adding.
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates, including those from NewRow and from loading data,
            ' comes through here. That is why the casts to FoDORDAVIOInstructionTrnRow in Item,
            ' NewFoDORDAVIOInstructionTrnRow and the row events do not fail.
            Return New FoDORDAVIOInstructionTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' DataTable uses this type when it builds row arrays, so arrays it returns hold
            ' FoDORDAVIOInstructionTrnRow elements.
            Return GetType(FoDORDAVIOInstructionTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so handlers of
            ' DataTable.RowChanged run before handlers of the typed event.
            MyBase.OnRowChanged(e)
            ' Checking the event's backing field first skips building the typed event arguments
            ' when nothing has subscribed.
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                ' e.Action tells which change fired the event, such as Add, Change, Commit or
                ' Rollback, and is passed on unchanged with the same row.
                RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' RowChanging fires before a proposed change is stored, so an exception thrown by a
            ' handler of either event propagates to the code that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' RowDeleted fires after a loaded or accepted row has been marked deleted. Reading its
            ' current values then throws DeletedRowInaccessibleException, so handlers should read
            ' the Original version where the row has one.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' RowDeleting fires before the row's state changes, so its current values can still be
            ' read by handlers here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            ' Rows.Remove deletes the row and accepts that deletion at once. The row becomes
            ' detached rather than Deleted, so a data adapter has no pending delete to send. Call
            ' Delete on the row instead when the deletion must reach a database. Both the deleting
            ' and deleted events are still raised.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
