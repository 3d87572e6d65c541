' Holds instruction records in a strongly typed DataTable nested inside the DsProGenFo DataSet,
' with one typed column per attribute: identifiers and dates, product fields grouped by DCI, FX
' and DIS prefixes, status text, and created, cancelled and executed stamps. InitClass builds the
' columns in a fixed order, sets nullability and string lengths, and makes qInstructionID the
' primary key. InitVars re-reads the column fields by name after cloning. Rows come from NewRow,
' which returns FoDORDAVIOInstructionTrnRow objects through NewRowFromBuilder, and are added
' singly or from a full list of values in column order. Base row change and delete notifications
' are re-raised as typed events, and rows are found by key or by position.
Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Each column field is set twice: in InitClass when the column is created, and in
            ''' InitVars when the column is looked up by name. This one is the primary key column,
            ''' which may not be null and is capped at 19 characters.
            ''' </summary>
            Private columnqInstructionID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required column, capped at 25 characters. Adding a row that leaves it DBNull is
            ''' refused.
            ''' </summary>
            Private columnqRepresentativeID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' TradeDate and SettleDate are Date columns with no null rule, so either may stay
            ''' DBNull.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required column, capped at 3 characters.
            ''' </summary>
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unit is stored as Decimal while Price is a Double, so the
            ''' AddFoDORDAVIOInstructionTrnRow overload takes them with those two different types.
            ''' </summary>
            Private columnUnit As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The DCI_ columns hold a pair string of up to 7 characters, two codes of up to 3
            ''' characters, and four Double values. None of them is required.
            ''' </summary>
            Private columnDCI_CurrencyPair As Global.System.Data.DataColumn
            
            Private columnDCI_BaseCurrency As Global.System.Data.DataColumn
            
            Private columnDCI_AltCurrency As Global.System.Data.DataColumn
            
            Private columnDCI_Tenor As Global.System.Data.DataColumn
            
            Private columnDCI_SpotRate As Global.System.Data.DataColumn
            
            Private columnDCI_StrikeRate As Global.System.Data.DataColumn
            
            Private columnDCI_Yield As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The FX_ columns mix 3-character codes, two Decimal amounts, a Double rate and a
            ''' 7-character pair. None of them is required.
            ''' </summary>
            Private columnFX_BuyCur As Global.System.Data.DataColumn
            
            Private columnFX_SellCur As Global.System.Data.DataColumn
            
            Private columnFX_BuyRetailAmt As Global.System.Data.DataColumn
            
            Private columnFX_SellRetailAmt As Global.System.Data.DataColumn
            
            Private columnFX_ExchgRateRetail As Global.System.Data.DataColumn
            
            Private columnFX_SettCurrency As Global.System.Data.DataColumn
            
            Private columnFX_CurrencyPair As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The DIS_ columns are two 50-character strings and a Double limit. All three are
            ''' optional.
            ''' </summary>
            Private columnDIS_FundManager As Global.System.Data.DataColumn
            
            Private columnDIS_Market As Global.System.Data.DataColumn
            
            Private columnDIS_PriceLimit As Global.System.Data.DataColumn
            
            Private columnPlacedVia As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnRemark As Global.System.Data.DataColumn
            
            Private columnEmail_Status As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Created_TimeStamp and Created_User are the only audit columns marked non-null in
            ''' InitClass.
            ''' </summary>
            Private columnCreated_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCreated_User As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The Cancelled_ and Executed_ pairs may stay DBNull, so a row can exist without
            ''' either stamp.
            ''' </summary>
            Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCancelled_User As Global.System.Data.DataColumn
            
            Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
            
            Private columnExecuted_User As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Raised from OnRowChanging, before the row change is applied. An exception thrown by
            ''' a handler propagates out of the call that triggered the change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has applied an add, change, commit or
            ''' rollback. The action is passed through in the event object.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before a row is marked Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row has been marked Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Returns the cached column object rather than looking the column up by name, so
            ''' callers can index rows by DataColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            ''' <summary>
            ''' Same pattern as the other column properties: the field reflects whatever InitClass
            ''' or InitVars last assigned to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Executed_TimeStampColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuted_TimeStamp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Executed_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExecuted_User
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids. The count comes from Rows, so it
            ''' includes rows marked Deleted that have not yet been accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Index is a position in Rows, not the qInstructionID key. An index outside 0 to Count
            ''' - 1 throws IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' The row must come from this table's NewFoDORDAVIOInstructionTrnRow. A row made by
                ' another table, or one already added, is rejected with ArgumentException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one value per column and adds it. The Date parameters are value
            ''' types, so this overload cannot leave TradeDate, the Cancelled stamp or the Executed
            ''' stamp as DBNull. Use NewFoDORDAVIOInstructionTrnRow for rows that need those empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddFoDORDAVIOInstructionTrnRow(ByVal qInstructionID As String, ByVal qRepresentativeID As String, ByVal TradeDate As Date, ByVal SettleDate As Date, ByVal qTrnCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String, ByVal Unit As Decimal, ByVal Price As Double, ByVal DCI_CurrencyPair As String, ByVal DCI_BaseCurrency As String, ByVal DCI_AltCurrency As String, ByVal DCI_Tenor As Double, ByVal DCI_SpotRate As Double, ByVal DCI_StrikeRate As Double, ByVal DCI_Yield As Double, ByVal FX_BuyCur As String, ByVal FX_SellCur As String, ByVal FX_BuyRetailAmt As Decimal, ByVal FX_SellRetailAmt As Decimal, ByVal FX_ExchgRateRetail As Double, ByVal FX_SettCurrency As String, ByVal FX_CurrencyPair As String, ByVal DIS_FundManager As String, ByVal DIS_Market As String, ByVal DIS_PriceLimit As Double, ByVal PlacedVia As String, ByVal Status As String, ByVal Remark As String, ByVal Email_Status As String, ByVal Created_TimeStamp As Date, ByVal Created_User As String, ByVal Cancelled_TimeStamp As Date, ByVal Cancelled_User As String, ByVal Executed_TimeStamp As Date, ByVal Executed_User As String) As FoDORDAVIOInstructionTrnRow
                ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
                ' succeeds.
                Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
                ' The array order must match the column order set in InitClass: its 38 entries map
                ' by position. For example, index 9 goes to Unit and index 10 to Price. Swapping
                ' two values of convertible types would store them in the wrong columns without
                ' any error.
                Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' ItemArray copies the values into the columns by position. A value that cannot be
                ' converted to its column's type throws here, before the row is added.
                rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
                ' Adding checks the table's constraints, so a duplicate qInstructionID or a null
                ' required column throws. The row changing and changed events fire with the Add
                ' action.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
                Return rowFoDORDAVIOInstructionTrnRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because InitClass declares Constraint1 as the primary key. It
            ''' returns Nothing when no row has the key, for example on an empty table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema without rows and creates the object through
            ''' CreateInstance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
                ' Re-reads each column field from the clone's own Columns collection, so the
                ' clone's column properties refer to its columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Base table operations that make new tables, such as Clone, call this method. The
            ''' cast in Clone depends on it returning this typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoDORDAVIOInstructionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each field by column name. Columns(name) returns Nothing for an absent name,
            ''' so renaming a column in InitClass without changing it here leaves that field
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets each column's ordinal.
                ' AddFoDORDAVIOInstructionTrnRow and any ItemArray reads or writes depend on that
                ' order.
                Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Adding to Columns gives each column its ordinal in sequence: qInstructionID is 0
                ' and Executed_User is 37.
                MyBase.Columns.Add(Me.columnqInstructionID)
                Me.columnqRepresentativeID = New Global.System.Data.DataColumn("qRepresentativeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRepresentativeID)
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnit)
                Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnDCI_CurrencyPair = New Global.System.Data.DataColumn("DCI_CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_CurrencyPair)
                Me.columnDCI_BaseCurrency = New Global.System.Data.DataColumn("DCI_BaseCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_BaseCurrency)
                Me.columnDCI_AltCurrency = New Global.System.Data.DataColumn("DCI_AltCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_AltCurrency)
                Me.columnDCI_Tenor = New Global.System.Data.DataColumn("DCI_Tenor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Tenor)
                Me.columnDCI_SpotRate = New Global.System.Data.DataColumn("DCI_SpotRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_SpotRate)
                Me.columnDCI_StrikeRate = New Global.System.Data.DataColumn("DCI_StrikeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_StrikeRate)
                Me.columnDCI_Yield = New Global.System.Data.DataColumn("DCI_Yield", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDCI_Yield)
                Me.columnFX_BuyCur = New Global.System.Data.DataColumn("FX_BuyCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyCur)
                Me.columnFX_SellCur = New Global.System.Data.DataColumn("FX_SellCur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellCur)
                Me.columnFX_BuyRetailAmt = New Global.System.Data.DataColumn("FX_BuyRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_BuyRetailAmt)
                Me.columnFX_SellRetailAmt = New Global.System.Data.DataColumn("FX_SellRetailAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SellRetailAmt)
                Me.columnFX_ExchgRateRetail = New Global.System.Data.DataColumn("FX_ExchgRateRetail", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_ExchgRateRetail)
                Me.columnFX_SettCurrency = New Global.System.Data.DataColumn("FX_SettCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_SettCurrency)
                Me.columnFX_CurrencyPair = New Global.System.Data.DataColumn("FX_CurrencyPair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFX_CurrencyPair)
                Me.columnDIS_FundManager = New Global.System.Data.DataColumn("DIS_FundManager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_FundManager)
                Me.columnDIS_Market = New Global.System.Data.DataColumn("DIS_Market", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_Market)
                Me.columnDIS_PriceLimit = New Global.System.Data.DataColumn("DIS_PriceLimit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDIS_PriceLimit)
                Me.columnPlacedVia = New Global.System.Data.DataColumn("PlacedVia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPlacedVia)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemark)
                Me.columnEmail_Status = New Global.System.Data.DataColumn("Email_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail_Status)
                Me.columnCreated_TimeStamp = New Global.System.Data.DataColumn("Created_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_TimeStamp)
                Me.columnCreated_User = New Global.System.Data.DataColumn("Created_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreated_User)
                Me.columnCancelled_TimeStamp = New Global.System.Data.DataColumn("Cancelled_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_TimeStamp)
                Me.columnCancelled_User = New Global.System.Data.DataColumn("Cancelled_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelled_User)
                Me.columnExecuted_TimeStamp = New Global.System.Data.DataColumn("Executed_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_TimeStamp)
                Me.columnExecuted_User = New Global.System.Data.DataColumn("Executed_User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExecuted_User)
                ' Passing true declares Constraint1 as the table's primary key on qInstructionID.
                ' This key is what FindByqInstructionID searches through Rows.Find, and a
                ' duplicate key makes Add throw.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
                ' Set after the column is added, so the rule applies to every row added from then
                ' on.
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                ' MaxLength applies only to String columns. A longer qInstructionID value is
                ' refused when it is set on a row.
                Me.columnqInstructionID.MaxLength = 19
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                ' Lengths differ by column, for example 4 for qTrnCode and 15 for qFundCode. These
                ' limits cover string columns only; the Date, Decimal and Double columns have
                ' none.
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                ' qProductType is required like the key and the representative, but at 3
                ' characters it has the shortest limit among them.
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                ' The pair columns allow 7 characters and the single-currency columns allow 3, in
                ' both the DCI and FX groups.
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
                ' Remark and Email_Status are the longest text columns, at 150 characters each.
                Me.columnRemark.MaxLength = 150
                Me.columnEmail_Status.MaxLength = 150
                ' Only the created stamp and user are required among the audit columns. The
                ' Cancelled and Executed columns get length limits below but stay nullable.
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
                ' The new row is detached and every column holds DBNull until set. It joins the
                ' table, and its constraints are checked, only when passed to
                ' AddFoDORDAVIOInstructionTrnRow.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Makes NewRow hand out FoDORDAVIOInstructionTrnRow objects. The casts in
                ' AddFoDORDAVIOInstructionTrnRow and NewFoDORDAVIOInstructionTrnRow depend on it.
                Return New FoDORDAVIOInstructionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base DataTable. It must match the type that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoDORDAVIOInstructionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, then the typed event is raised.
                MyBase.OnRowChanged(e)
                ' The event's backing delegate is Nothing when no handler is attached, so the
                ' typed event object is built only when someone is listening.
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    ' The cast holds because every row in this table is created by
                    ' NewRowFromBuilder.
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base processing runs before the typed event, matching the order used by the
                ' other three overrides.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' At this point the row is already marked Deleted, so reading its current values
                ' from a handler throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers still see the row's values here, since the delete has not yet been
                ' applied.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely, rather than marking it Deleted
            ''' as row.Delete does. No pending deletion is left for a later update to send. A row
            ''' that is not in this table throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
