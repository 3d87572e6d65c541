' Holds the instruction rows of DsProGenFo in a typed table of 38 columns with a primary key on
' qInstructionID, and adds typed helpers to create, add, find and remove rows and typed copies of
' the four row change events. InitClass builds the column objects and constraints and stores them
' in the column fields. InitVars re-reads those fields by column name, and Clone depends on that
' step. NewRow produces FoDORDAVIOInstructionTrnRow objects through NewRowFromBuilder, so every
' cast to that row type in this class relies on that override. GetTypedTableSchema describes the
' table for XML schema consumers and adds the dataset schema to the caller's set unless a matching
' copy is already there.
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOInstructionTrnDataTable
        Inherits TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
        
        ''' <summary>
        ''' Each of the four typed events is raised from the matching OnRow override below. It fires
        ''' after the base DataTable event, and only when at least one handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once an add, edit or commit on a row has completed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row's state becomes Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row that was built with NewFoDORDAVIOInstructionTrnRow. Rows.Add checks the
        ''' primary key and the non-null columns at this point, so a duplicate or missing
        ''' qInstructionID throws and the row stays detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Parameters follow the column order set in InitClass, because they are copied
        ''' positionally into ItemArray. Date, Decimal and Double parameters cannot carry DBNull, so
        ''' this overload always stores a value in columns such as Cancelled_TimeStamp or DCI_Yield;
        ''' to leave those null, build the row with NewFoDORDAVIOInstructionTrnRow and set only the
        ''' fields you need.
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
            ' The cast is valid because NewRowFromBuilder creates the typed row.
            Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            ' The position of each value must match the column ordinal: qInstructionID is element
            ' 0 and Executed_User is element 37. Adding or reordering a column in InitClass
            ' without changing this array shifts every later value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
            ' Values are converted to the column types and length-checked while the row is still
            ' detached. A 20-character qInstructionID fails here because the limit is 19.
            rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
            ' The unique and non-null rules are enforced here. A duplicate qInstructionID throws,
            ' and the row is not added.
            Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
            Return rowFoDORDAVIOInstructionTrnRow
        End Function
        
        ''' <summary>
        ''' Looks a row up through the primary key that InitClass creates from Constraint1. It
        ''' returns Nothing when no row has that ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
            ' Rows.Find takes one key value per primary key column. This key has exactly one
            ' column, qInstructionID.
            Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points the column fields at the clone's own DataColumn objects; without that step, the
        ''' clone's typed accessors would keep reading this table's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The cast holds because CreateInstance returns this table type.
            Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
            ' Rebinds the column fields by name on the copy.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy produce this typed table instead of a plain DataTable. The
        ''' cast in Clone depends on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New FoDORDAVIOInstructionTrnDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field to the column of the same name in this table. The indexer
        ''' returns Nothing for an unknown name, so a column renamed in InitClass must be renamed
        ''' here too, or its field becomes Nothing.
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
        
        ''' <summary>
        ''' Builds the schema: creates the 38 columns, adds them to the table, and then applies the
        ''' primary key, the nullability rules and the string length limits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of Columns.Add sets the column ordinals. The ItemArray built in the long
            ' Add overload depends on that order.
            Me.columnqInstructionID = New DataColumn("qInstructionID", GetType(String), Nothing, System.Data.MappingType.Element)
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
            ' Unit and the two FX retail amounts are Decimal, while Price, the rates, DCI_Tenor,
            ' DCI_Yield and DIS_PriceLimit are Double. The Add overload parameters match these
            ' types.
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
            ' The third argument True makes Constraint1 the table's primary key on qInstructionID.
            ' FindByqInstructionID and Rows.Find rely on this key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqInstructionID}, true))
            ' Only five columns reject DBNull: qInstructionID, qRepresentativeID, qProductType,
            ' Created_TimeStamp and Created_User. Every other column accepts a missing value.
            Me.columnqInstructionID.AllowDBNull = false
            Me.columnqInstructionID.Unique = true
            ' String limits are checked on assignment. For example, a qTrnCode longer than 4
            ' characters or a currency code longer than 3 is rejected before the row reaches the
            ' table.
            Me.columnqInstructionID.MaxLength = 19
            Me.columnqRepresentativeID.AllowDBNull = false
            Me.columnqRepresentativeID.MaxLength = 25
            Me.columnqTrnCode.MaxLength = 4
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnqCPCode.MaxLength = 20
            ' Both currency-pair columns allow 7 characters, while each single currency column
            ' allows 3.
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
            ' The creation stamp and user are required on every row, while the cancelled and
            ' executed pairs may stay null.
            Me.columnCreated_TimeStamp.AllowDBNull = false
            Me.columnCreated_User.AllowDBNull = false
            Me.columnCreated_User.MaxLength = 50
            Me.columnCancelled_User.MaxLength = 50
            Me.columnExecuted_User.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema. It joins the table only after
        ''' AddFoDORDAVIOInstructionTrnRow, and the five non-null columns must be set before that
        ''' call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
            Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This makes NewRow return a FoDORDAVIOInstructionTrnRow. The casts in
            ' NewFoDORDAVIOInstructionTrnRow and AddFoDORDAVIOInstructionTrnRow rely on it.
            Return New FoDORDAVIOInstructionTrnRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, so that row arrays the base creates use
        ''' FoDORDAVIOInstructionTrnRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(FoDORDAVIOInstructionTrnRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first so that plain RowChanged handlers see the change before typed
        ''' handlers do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden backing field of the event is Nothing when no handler is attached.
            ' Checking it first avoids building event arguments that no handler would use.
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    ' Wraps the row, cast to the typed row, together with the action (Add, Change,
                    ' Commit and so on) for typed handlers.
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before an add or edit is applied. An exception thrown by a handler propagates out
        ''' of the edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Base handlers run before the typed Changing event here as well.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After deletion the row's current values can no longer be read. Typed handlers should use
        ''' the row's state or its original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs while the row still holds its current values. It is the last point where typed
        ''' handlers can read them before the delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once. The row is gone from the
        ''' table rather than left in the Deleted state, so no pending deletion remains for a later
        ''' save.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type that stands for this table in an XML schema: a sequence of two
        ''' wildcards plus fixed attributes naming the dataset namespace and this table type. As a
        ''' side effect it adds the dataset schema to xs unless a schema with the same target
        ''' namespace already serializes to matching bytes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A temporary dataset instance supplies both the namespace value and the serializable
            ' schema.
            Dim ds As DsProGenFo = New DsProGenFo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, with
            ' lax validation.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace. Its
            ' maxOccurs keeps the default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attribute values let a reader tie the type back to the dataset namespace and
            ' to the table type name.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOInstructionTrnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' When xs has no schema for this target namespace, the comparison block is skipped and
            ' the schema is added directly.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema serialized once. s2 is reused for each candidate
                ' schema in the set.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without a byte
                        ' check. For example, lengths of 500 and 498 go straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' AndAlso stops reading once s1 is exhausted. Each pass reads one byte
                            ' from each stream at the same offset.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The existing schema is
                            ' kept, and the method returns without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return, so both streams are closed
                    ' on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no candidate matched. The dataset schema joins the set, and the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
