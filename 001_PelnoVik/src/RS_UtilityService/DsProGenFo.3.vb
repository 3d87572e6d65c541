' Holds part of a typed DataTable of instruction rows with 38 typed columns, keyed by
' qInstructionID. InitClass builds the columns, their null and length rules and the primary key,
' and stores each column in a field. The column accessors and InitVars share those fields, and
' Clone calls InitVars so that a copy's fields point at its own columns. Rows are made through
' NewRow, which NewRowFromBuilder turns into FoDORDAVIOInstructionTrnRow, and are then added,
' found by key or removed. The overridden row events pass each change on to the typed events with
' the row already cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        ''' <summary>
        ''' Returns the field that InitClass sets and InitVars looks up again, so callers can index
        ''' a row by column object instead of by name. If InitVars found no column named
        ''' Cancelled_User, the field, and so this result, is Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Cancelled_UserColumn() As DataColumn
            Get
                Return Me.columnCancelled_User
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as Cancelled_UserColumn. Executed_TimeStamp is a Date column that allows
        ''' DBNull, so a row's value here can be null until it is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_TimeStampColumn() As DataColumn
            Get
                Return Me.columnExecuted_TimeStamp
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as the other accessors. The column allows DBNull and holds strings of at
        ''' most 50 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Executed_UserColumn() As DataColumn
            Get
                Return Me.columnExecuted_User
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until changes are accepted, but not detached
        ''' rows made by NewFoDORDAVIOInstructionTrnRow that were never added. For example, one
        ''' added row after a Delete still counts as 1.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
            Get
                ' The index is zero-based, from 0 to Count - 1; anything outside that range makes
                ' Rows throw. The cast always succeeds because NewRowFromBuilder builds every row
                ' of this table as FoDORDAVIOInstructionTrnRow.
                Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            ' The row must have been created by this table, for example through
            ' NewFoDORDAVIOInstructionTrnRow. A row from another table, or one already added, is
            ' rejected with an exception.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOInstructionTrnRow(ByVal qInstructionID As String, ByVal qRepresentativeID As String, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Unit As Decimal, ByVal Price As Double, ByVal DCI_CurrencyPair As String, ByVal DCI_BaseCurrency As String, ByVal DCI_AltCurrency As String, ByVal DCI_Tenor As Double, ByVal DCI_SpotRate As Double, ByVal DCI_StrikeRate As Double, ByVal DCI_Yield As Double, ByVal FX_BuyCur As String, ByVal FX_SellCur As String, ByVal FX_BuyRetailAmt As Decimal, ByVal FX_SellRetailAmt As Decimal, ByVal FX_ExchgRateRetail As Double, ByVal FX_SettCurrency As String, ByVal FX_CurrencyPair As String, ByVal DIS_FundManager As String, ByVal DIS_Market As String, ByVal DIS_PriceLimit As Double, ByVal PlacedVia As String, ByVal Status As String, ByVal Remark As String, ByVal Email_Status As String, ByVal Created_TimeStamp As Date, ByVal Created_User As String, ByVal Cancelled_TimeStamp As Date, ByVal Cancelled_User As String, ByVal Executed_TimeStamp As Date, ByVal Executed_User As String) As FoDORDAVIOInstructionTrnRow
            ' NewRow gives a detached row with this table's schema. It stays outside Rows, and
            ' outside Count, until the Rows.Add below.
            Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            ' The values must follow the column order set in InitClass, 38 in all, from
            ' qInstructionID at index 0 to Executed_User at index 37. Moving a column there
            ' without moving its argument here would put values in the wrong fields or fail on
            ' type. A string longer than its column's MaxLength, such as a 20-character
            ' qInstructionID against a limit of 19, is rejected when this array is assigned to the
            ' row.
            Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
            ' Every Date, Double and Decimal parameter is a value type, so this overload can never
            ' leave Cancelled_TimeStamp, Executed_TimeStamp or any numeric column as DBNull. A
            ' caller passing Nothing gets the type's default, such as 0 or 1/1/0001. To keep those
            ' columns null, build the row with NewFoDORDAVIOInstructionTrnRow, set only the fields
            ' needed, and add it with the single-argument overload.
            rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
            ' Adding is where the key and null rules are checked. A qInstructionID already in the
            ' table, or a null qRepresentativeID, qProductType or Created_User, makes Add throw.
            ' The row then stays detached and is not returned.
            Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
            ' The returned row is the one now held in Rows, so later edits to it change the table
            ' and fire the row events.
            Return rowFoDORDAVIOInstructionTrnRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
            ' Find searches the primary key that InitClass sets through Constraint1, so it needs
            ' no scan of the rows. It returns Nothing when no row has the key. String matching
            ' follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema but none of the rows, and gets its new table from
            ' CreateInstance, which is why this cast succeeds.
            Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
            ' Without this call the clone's column fields would not point at the columns in its
            ' own Columns collection. InitVars looks each one up again by name.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and similar base operations build copies through this method. Returning the
            ' base type instead would make the cast in Clone fail.
            Return New FoDORDAVIOInstructionTrnDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is found by column name. A name missing from Columns yields Nothing, and
            ' the matching accessor then returns Nothing rather than throwing.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order columns are added here fixes their ordinals, which the value array in
            ' AddFoDORDAVIOInstructionTrnRow relies on.
            Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Each column is added right after it is created, so its ordinal matches its position
            ' in this list: qInstructionID is 0, qRepresentativeID is 1, and so on.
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
            ' Passing true makes this unique constraint the table's primary key, which is what
            ' FindByqInstructionID and Rows.Find rely on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
            ' qInstructionID must be present and unique, and holds at most 19 characters.
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.Unique = true
            Me.columnqInstructionID.MaxLength = 19
            ' With qInstructionID, qProductType, Created_TimeStamp and Created_User, this is one
            ' of five columns that refuse DBNull. A row built with NewFoDORDAVIOInstructionTrnRow
            ' must have all five set before it is added.
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            ' MaxLength only limits strings. A 4-character qTrnCode is accepted and a 5-character
            ' one is rejected when it is assigned. The numeric and Date columns have no such
            ' limit.
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.MaxLength = 20
            ' The pair columns allow 7 characters and the single currency columns below allow 3.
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
            ' This is the only Date column that refuses DBNull. TradeDate, SettleDate,
            ' Cancelled_TimeStamp and Executed_TimeStamp may stay null.
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
            ' The row is detached: it has the schema and default values but is not in Rows until
            ' passed to AddFoDORDAVIOInstructionTrnRow. Discarding it leaves the table unchanged.
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Returning the typed row here is what makes NewRow and loaded data produce
            ' FoDORDAVIOInstructionTrnRow. The casts in Item, AddFoDORDAVIOInstructionTrnRow and the event
            ' handlers depend on it.
            Return New FoDORDAVIOInstructionTrnRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table uses, for places where it needs
            ' the row type instead of a row instance.
            Return GetType(FoDORDAVIOInstructionTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see the change
            ' before handlers of the typed event.
            MyBase.OnRowChanged(e)
            ' This checks the event's backing delegate so that no event-args object is created
            ' when nobody listens to the typed event.
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is kept. An exception from a handler of either the
            ' base or the typed event stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By this point the row is marked Deleted. Handlers of the typed event can read its
            ' original values, but reading its current values throws.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the row is marked Deleted, so handlers still see its current values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            ' Remove takes the row out of Rows at once instead of only marking it Deleted, so
            ' there is no deleted row left to report as a change later. It still passes through
            ' OnRowDeleting and OnRowDeleted above.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
