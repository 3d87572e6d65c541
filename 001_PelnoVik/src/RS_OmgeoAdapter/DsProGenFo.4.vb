' Defines a typed DataSet table for instruction transaction records: thirty-eight columns with
' fixed names, types and positions, a unique, non-null key on qInstructionID, and typed helpers to
' add, find and remove rows. InitClass builds the columns and constraints. InitVars re-reads the
' column fields by name, and Clone relies on it to point a copy's fields at the copy's own
' columns. NewRowFromBuilder makes every NewRow return a FoDORDAVIOInstructionTrnRow, so the typed
' casts in the other members succeed. The On* overrides forward the base row events to typed
' events, and GetTypedTableSchema describes the table for XML serialization, adding the dataset
' schema to the caller's set only when an identical one is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' DataRowCollection.Add throws if the row already belongs to a table. A successful add
            ''' raises the changing and changed events through the overrides below, with the Add
            ''' action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' The row must come from this table, for example from NewFoDORDAVIOInstructionTrnRow.
                ' The same key and null rules apply here as in the other overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call, taking one value per column. Every Date and
            ''' number parameter is a value type, so those columns always get a real value here,
            ''' including optional ones such as Cancelled_TimeStamp. To leave such a column null,
            ''' create the row with NewFoDORDAVIOInstructionTrnRow, do not set that field, and add
            ''' it through the single-row overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so this cast cannot fail. The new row is
                ' detached and holds column defaults until ItemArray overwrites them.
                Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
                ' The array order must match the column positions set in InitClass: element 0 goes
                ' to qInstructionID, element 2 to TradeDate and element 37 to Executed_User.
                ' Swapping two arguments of the same type, such as two Strings, stores each value
                ' in the other's column without any error.
                Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Values are checked against each column's type and MaxLength. A string that is
                ' too long, for example a 20-character qInstructionID against the limit of 19, is
                ' rejected with an exception rather than cut short.
                rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
                ' Adding checks AllowDBNull and the unique key. While constraints are enforced, a
                ' second row with an existing qInstructionID throws a ConstraintException and the
                ' rows already in the table stay as they were.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
                ' The returned row is the attached instance, so later edits to it change the table
                ' directly and raise the row events.
                Return rowFoDORDAVIOInstructionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its one-column primary key and returns Nothing when no row has
            ''' that ID. Rows.Find only works because InitClass marks Constraint1 as the primary
            ''' key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the table structure and constraints, but not the rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the new table through CreateInstance, which is why it can
                ' be cast back to this type.
                Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
                ' InitVars re-reads every column field from the clone's own Columns collection.
                ' This makes the copy's typed accessors use its own columns and not this table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Returning the typed table here makes base operations such as Clone produce this
                ' class, and the cast in Clone depends on that.
                Return New FoDORDAVIOInstructionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Each lookup is by column name. If a name is missing from Columns, the indexer
            ''' returns Nothing and the field silently becomes Nothing, so a column renamed in
            ''' InitClass must be renamed here too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' The order in which columns are added sets their ordinal positions. The ItemArray
                ' in AddFoDORDAVIOInstructionTrnRow depends on that order, so any column added or moved
                ' here must be matched there.
                Me.columnqInstructionID = New System.Data.DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New System.Data.DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                ' Unit and the two FX amount columns are Decimal. Price, the rates, DCI_Tenor,
                ' DCI_Yield and DIS_PriceLimit are Double, so values read back from those columns
                ' are subject to binary floating-point rounding when compared exactly.
                Me.columnUnit = New System.Data.DataColumn("Unit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPrice = New System.Data.DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnDCI_CurrencyPair = New System.Data.DataColumn("DCI_CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
                Me.columnDCI_BaseCurrency = New System.Data.DataColumn("DCI_BaseCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
                Me.columnDCI_AltCurrency = New System.Data.DataColumn("DCI_AltCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_AltCurrency)
                Me.columnDCI_Tenor = New System.Data.DataColumn("DCI_Tenor", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Tenor)
                Me.columnDCI_SpotRate = New System.Data.DataColumn("DCI_SpotRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_SpotRate)
                Me.columnDCI_StrikeRate = New System.Data.DataColumn("DCI_StrikeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_StrikeRate)
                Me.columnDCI_Yield = New System.Data.DataColumn("DCI_Yield", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Yield)
                Me.columnFX_BuyCur = New System.Data.DataColumn("FX_BuyCur", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyCur)
                Me.columnFX_SellCur = New System.Data.DataColumn("FX_SellCur", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellCur)
                Me.columnFX_BuyRetailAmt = New System.Data.DataColumn("FX_BuyRetailAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
                Me.columnFX_SellRetailAmt = New System.Data.DataColumn("FX_SellRetailAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
                Me.columnFX_ExchgRateRetail = New System.Data.DataColumn("FX_ExchgRateRetail", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
                Me.columnFX_SettCurrency = New System.Data.DataColumn("FX_SettCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SettCurrency)
                Me.columnFX_CurrencyPair = New System.Data.DataColumn("FX_CurrencyPair", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_CurrencyPair)
                Me.columnDIS_FundManager = New System.Data.DataColumn("DIS_FundManager", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_FundManager)
                Me.columnDIS_Market = New System.Data.DataColumn("DIS_Market", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_Market)
                Me.columnDIS_PriceLimit = New System.Data.DataColumn("DIS_PriceLimit", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_PriceLimit)
                Me.columnPlacedVia = New System.Data.DataColumn("PlacedVia", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlacedVia)
                Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemark = New System.Data.DataColumn("Remark", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnEmail_Status = New System.Data.DataColumn("Email_Status", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnCreated_TimeStamp = New System.Data.DataColumn("Created_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New System.Data.DataColumn("Created_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New System.Data.DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New System.Data.DataColumn("Executed_TimeStamp", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New System.Data.DataColumn("Executed_User", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' The third argument, True, marks this unique constraint as the table's primary
                ' key, which Rows.Find in FindByqInstructionID needs. Without a primary key, Find
                ' throws a MissingPrimaryKeyException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqInstructionID}, true))
                ' Together with Constraint1, this means every row needs a distinct, non-null
                ' qInstructionID of at most 19 characters.
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength applies only to String columns and counts characters. Numeric and Date
                ' columns have no length rule.
                Me.columnqInstructionID.MaxLength = 19
                ' Apart from the key, only qRepresentativeID, qProductType, Created_TimeStamp and
                ' Created_User reject nulls. A row built with NewFoDORDAVIOInstructionTrnRow that
                ' leaves any of these unset fails when it is added.
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                ' Each length limit is checked separately for its own column; nothing here checks
                ' DCI_CurrencyPair against DCI_BaseCurrency or DCI_AltCurrency, or FX_CurrencyPair
                ' against FX_BuyCur or FX_SellCur.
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
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row filled with column defaults. It is not in Rows, and no null
            ''' or key rules are checked, until it is passed to AddFoDORDAVIOInstructionTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' This makes NewRow produce typed rows, which the casts in
                ' AddFoDORDAVIOInstructionTrnRow and NewFoDORDAVIOInstructionTrnRow rely on.
                Return New FoDORDAVIOInstructionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, matching the class that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handler first, so handlers of the untyped RowChanged event run before
            ''' the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The event's backing field is Nothing when no handler is attached, so the typed
                ' wrapper is only built when someone is listening.
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    ' The cast of e.Row succeeds because the base table creates its rows through
                    ' NewRowFromBuilder.
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Changing fires before the change takes effect. An exception thrown by a typed
            ''' handler here propagates out of the add or edit that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after the row has been deleted. Its current values can no longer be read, so
            ''' handlers that need them should use the Deleting event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the row is marked deleted, while its current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table straight away instead of leaving it
            ''' marked as Deleted. No pending delete stays in the table for later processing, unlike
            ''' the row's own Delete method.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type for the table with a sequence of XML Schema content followed
            ''' by diffgram content, plus fixed namespace and tableTypeName attributes. As a side
            ''' effect, it adds the full dataset schema to xs unless a byte-identical one is already
            ''' there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenFo is created only to read its Namespace and its schema; no data
                ' is loaded into it.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema content appear any
                ' number of times, including not at all. The diffgram item below must appear
                ' exactly once, since its MaxOccurs keeps the default of 1.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates content only where a matching declaration is known and
                ' skips the rest.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue means a namespace attribute in the XML must equal this dataset's
                ' Namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "FoDORDAVIOInstructionTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is added to xs at most once per identical copy. If xs already
                ' holds schemas for this target namespace, each one is compared byte for byte with
                ' this schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Writing both schemas to memory streams turns the check into a comparison
                        ' of their serialized bytes. Schemas whose written form differs in any
                        ' byte count as different, even if they describe the same types.
                        dsSchema.Write(s1)
                        ' One target namespace can map to several schemas in xs, so each one is
                        ' checked in turn.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied before each
                            ' write; otherwise the bytes of earlier candidates would remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Lengths are compared first, so candidates of a different size are
                            ' skipped without reading. For example, a 4,000-byte and a 4,010-byte
                            ' schema never enter the byte loop.
                            If (s1.Length = s2.Length) Then
                                ' Both streams must be rewound after writing. Otherwise s1 would
                                ' already be at its end, the loop would stop at once, and any
                                ' schema of equal length would wrongly count as a match.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Stops at the first differing byte or at the end of s1. Because
                                ' both lengths are equal, s2 never runs out before s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The existing
                                ' schema is kept and nothing is added, so calling this again with
                                ' the same set does not duplicate the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether the method returns early from inside the
                        ' loop or finishes scanning all candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the target namespace or none of them matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
