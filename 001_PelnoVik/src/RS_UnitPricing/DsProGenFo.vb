' Defines the typed table of instruction records inside the DsProGenFo data set, with 38 typed
' columns: identifiers, trade and settle dates, quantity and price, the DCI_, FX_ and DIS_ column
' groups, and status, remark and lifecycle user and timestamp fields. InitClass builds the schema:
' column order, the primary key on qInstructionID, required columns and string length limits.
' InitVars re-binds the column fields by name whenever the table is re-created, as Clone does.
' NewRowFromBuilder makes every row a FoDORDAVIOInstructionTrnRow, so the add, find, indexer and
' event members can cast without checks. Each base row event is forwarded as a typed event after
' the base handler runs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UnitPricing
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Each of these 38 fields holds this table's own DataColumn for one column. InitClass
            ''' creates them and InitVars looks them up by name again. The *Column properties return
            ''' these references directly, so a field left Nothing makes its property return
            ''' Nothing.
            ''' </summary>
            Private columnqInstructionID As Global.System.Data.DataColumn
            
            Private columnqRepresentativeID As Global.System.Data.DataColumn
            
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Unit and the two FX_ retail amounts are Decimal columns, while Price and the rate,
            ''' tenor, yield and limit columns are Double. Code that moves values between them
            ''' converts between exact decimal and binary floating point.
            ''' </summary>
            Private columnUnit As Global.System.Data.DataColumn
            
            Private columnPrice As Global.System.Data.DataColumn
            
            Private columnDCI_CurrencyPair As Global.System.Data.DataColumn
            
            Private columnDCI_BaseCurrency As Global.System.Data.DataColumn
            
            Private columnDCI_AltCurrency As Global.System.Data.DataColumn
            
            Private columnDCI_Tenor As Global.System.Data.DataColumn
            
            Private columnDCI_SpotRate As Global.System.Data.DataColumn
            
            Private columnDCI_StrikeRate As Global.System.Data.DataColumn
            
            Private columnDCI_Yield As Global.System.Data.DataColumn
            
            Private columnFX_BuyCur As Global.System.Data.DataColumn
            
            Private columnFX_SellCur As Global.System.Data.DataColumn
            
            Private columnFX_BuyRetailAmt As Global.System.Data.DataColumn
            
            Private columnFX_SellRetailAmt As Global.System.Data.DataColumn
            
            Private columnFX_ExchgRateRetail As Global.System.Data.DataColumn
            
            Private columnFX_SettCurrency As Global.System.Data.DataColumn
            
            Private columnFX_CurrencyPair As Global.System.Data.DataColumn
            
            Private columnDIS_FundManager As Global.System.Data.DataColumn
            
            Private columnDIS_Market As Global.System.Data.DataColumn
            
            Private columnDIS_PriceLimit As Global.System.Data.DataColumn
            
            Private columnPlacedVia As Global.System.Data.DataColumn
            
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnRemark As Global.System.Data.DataColumn
            
            Private columnEmail_Status As Global.System.Data.DataColumn
            
            Private columnCreated_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCreated_User As Global.System.Data.DataColumn
            
            Private columnCancelled_TimeStamp As Global.System.Data.DataColumn
            
            Private columnCancelled_User As Global.System.Data.DataColumn
            
            Private columnExecuted_TimeStamp As Global.System.Data.DataColumn
            
            Private columnExecuted_User As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Callers use these properties to get the column object, for example to read a cell
            ''' with row(table.Executed_UserColumn) or to build filters. After Clone they point at
            ''' the clone's columns only because Clone calls InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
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
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted. A loop
            ''' over Count can therefore meet rows whose values can no longer be read. The
            ''' Browsable(false) attribute keeps the property out of designer property grids.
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
            ''' Position-based access through Rows. An index outside 0 to Count - 1 throws, and the
            ''' cast always succeeds because NewRowFromBuilder builds every row as the typed class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four typed events are raised only from the On* overrides below. Each fires
            ''' after the matching untyped DataTable event, with the same row and DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row built by NewFoDORDAVIOInstructionTrnRow. At this point the table
            ''' checks that qInstructionID, qRepresentativeID, qProductType, Created_TimeStamp and
            ''' Created_User are not DBNull, and that qInstructionID is not already present. A row
            ''' that already belongs to a table is refused.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Every value-typed parameter, including Unit, Price, the DCI_ rates and
            ''' DIS_PriceLimit, is always written. A 0 is stored as 0, not as DBNull. A String
            ''' argument of Nothing counts as no value in ItemArray, so that column keeps the new
            ''' row's DBNull. Passing Nothing for qInstructionID, qRepresentativeID, qProductType or
            ''' Created_User therefore makes the Rows.Add below fail.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
                Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
                ' The values are assigned by position, so this order must match the order in which
                ' InitClass adds the columns. Swapping two same-typed arguments here would put
                ' data in the wrong column without any error. Because the Date parameters are
                ' value types, this overload always stores a date in Cancelled_TimeStamp and
                ' Executed_TimeStamp and never leaves them null. A caller who needs those columns
                ' empty must build the row through NewFoDORDAVIOInstructionTrnRow instead.
                Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Assigning ItemArray converts each value to its column type and applies MaxLength
                ' while the row is still detached. A qProductType of "ABCD" (4 characters, limit
                ' 3) throws here, and the table is left unchanged.
                rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
                ' The primary-key and non-null checks run here. A second row with an existing
                ' qInstructionID raises ConstraintException. On success the RowChanging and
                ' RowChanged events fire with DataRowAction.Add.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
                ' The returned row is already in the table with RowState Added, so changes to it
                ' later are tracked as edits of a pending insert.
                Return rowFoDORDAVIOInstructionTrnRow
            End Function
            
            ''' <summary>
            ''' Looks the row up by primary key, which InitClass sets to qInstructionID through the
            ''' constraint marked as primary key. It returns Nothing when no row matches. String
            ''' comparison follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
                ' Find needs a key array even for a single column. The array holds exactly one
                ' element because the primary key has one column.
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema, including columns, constraints and primary key, but no rows. The
            ''' base Clone builds the new table through CreateInstance, so the cast to the typed
            ''' class succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
                ' The base clone creates new DataColumn objects, and the clone's column fields
                ' must be pointed at them. Without this call the clone's *Column properties would
                ' not refer to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, as
                ' in Clone and Copy. Returning the typed class keeps those copies typed.
                Return New FoDORDAVIOInstructionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Re-reads every column field by name from the current Columns collection. A name that
            ''' is not present yields Nothing for that field rather than an error. It is Friend, so
            ''' code elsewhere in the assembly can re-bind the fields after it replaces the table's
            ''' schema.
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
            
            ''' <summary>
            ''' Sets up the schema once: it adds the 38 columns, then the key constraint, then the
            ''' null and length rules. Rows can only be added after this has run, because ItemArray
            ''' and the constraint checks depend on it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes each column's ordinal position.
                ' ItemArray in AddFoDORDAVIOInstructionTrnRow depends on that position.
                Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
                ' The final argument True makes this unique constraint the table's primary key.
                ' That is what lets FindByqInstructionID call Rows.Find and what rejects duplicate
                ' instruction IDs on add.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
                Me.columnqInstructionID.AllowDBNull = false
                ' The unique constraint added just above already covers this column, so setting
                ' Unique True matches the existing constraint.
                Me.columnqInstructionID.Unique = true
                ' Each MaxLength here applies only to string columns and is checked when a value
                ' is assigned. A longer value throws an ArgumentException instead of being cut
                ' short. For example, a 20-character qInstructionID fails against the limit of 19.
                Me.columnqInstructionID.MaxLength = 19
                ' qRepresentativeID and qProductType, set below, are required alongside
                ' qInstructionID. A row may hold DBNull in them while detached, but adding it to
                ' the table fails.
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                Me.columnqTrnCode.MaxLength = 4
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqCPCode.MaxLength = 20
                ' The currency pair columns allow 7 characters and the single currency columns
                ' allow 3. Values longer than these limits are refused on assignment, not trimmed.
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
                ' Created_TimeStamp and Created_User are the only lifecycle columns that must be
                ' filled. The Cancelled_ and Executed_ user and timestamp columns accept DBNull.
                Me.columnCreated_TimeStamp.AllowDBNull = false
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' The detached row reads its defaults from the columns InitClass defined. Any
            ''' MaxLength or type error surfaces when a cell is assigned, before the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
                ' The new row is detached and all its columns start as DBNull. It is not checked
                ' against the table's rules and raises no events until it is passed to
                ' AddFoDORDAVIOInstructionTrnRow.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row this table creates is built here as a FoDORDAVIOInstructionTrnRow. That is
                ' what makes the casts in Item, AddFoDORDAVIOInstructionTrnRow,
                ' NewFoDORDAVIOInstructionTrnRow and the event raisers succeed.
                Return New FoDORDAVIOInstructionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type wherever it needs to know the row class it holds,
            ''' for example when it builds arrays of rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoDORDAVIOInstructionTrnRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first so that untyped RowChanged subscribers and the DataSet
            ''' see the change before the typed event fires.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The implicit event field is Nothing when no handler is attached, so the typed
                ' event arguments are only built when someone is listening.
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before an add or edit is committed. The base notification comes first and the
            ''' typed event second. An exception thrown by a typed handler propagates to the code
            ''' that made the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires after a row is marked Deleted. Its values can then only be read through the
            ''' Original version, so handlers must not read current values from e.Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, while the row's current values can still be
            ''' read. It is raised for both Delete and RemoveFoDORDAVIOInstructionTrnRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table outright. This is the same as Delete followed by
            ''' AcceptChanges, so no Deleted row is left behind. An adapter update afterwards issues
            ''' no delete for it, so use row.Delete() when the removal must reach the database.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' The deleting and deleted events fire during this call, and afterwards the row is
                ' Detached and can no longer be found by FindByqInstructionID.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
