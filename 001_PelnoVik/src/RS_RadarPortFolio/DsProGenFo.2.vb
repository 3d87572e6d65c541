' Defines a typed DataTable, nested in the DsProGenFo DataSet, that holds one row per instruction
' transaction keyed by the string qInstructionID, with 38 columns for trade, DCI, FX and DIS
' details plus creation, cancellation and execution stamps. InitClass builds the columns and their
' rules, and InitVars binds the column fields to those columns by name. NewRowFromBuilder creates
' the row objects, which is why the typed casts in Item, FindByqInstructionID and the event
' overrides hold. Rows enter through the two add overloads, are looked up through the primary key
' on qInstructionID, and leave through RemoveFoDORDAVIOInstructionTrnRow. Each of the four row
' overrides calls the base handler first and raises its typed event only when a handler is
' attached.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOInstructionTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change to a row is committed. The row is already
            ''' cast to the typed row class, and the base action is passed through unchanged.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanging As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the change is in place, including the add done by
            ''' either AddFoDORDAVIOInstructionTrnRow overload.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowChanged As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while a row is being deleted, before its state becomes
            ''' Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleting As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row's state is Deleted, so reading the row's
            ''' current values inside a handler throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event FoDORDAVIOInstructionTrnRowDeleted As FoDORDAVIOInstructionTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Column accessors return the field cached by InitClass or InitVars, so each is
            ''' Nothing until one of them has run. They let callers index rows or test for nulls
            ''' without a lookup by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property Cancelled_UserColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCancelled_User
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column accessors, this reads a field that InitVars sets by name.
            ''' Renaming the column in InitClass alone would leave this property returning Nothing
            ''' on a clone.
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
            ''' Hidden from designers by Browsable(false). The count comes from the row collection,
            ''' so it includes rows marked Deleted that have not yet been accepted.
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
            ''' Default property, so table(i) returns the i-th row in collection order for i from 0
            ''' to Count - 1. An index outside that range throws from the base collection. The cast
            ''' succeeds because NewRowFromBuilder builds the rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOInstructionTrnRow
                Get
                    Return CType(Me.Rows(index),FoDORDAVIOInstructionTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' On success, OnRowChanging and OnRowChanged run with the Add action, so the typed
            ''' Changing and Changed events fire for this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' The row must come from this table's NewFoDORDAVIOInstructionTrnRow and must not
                ' already be in a table. The same constraint and null checks apply as for the
                ' value overload.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call from 38 values in column order and returns the
            ''' attached row. The date parameters are value types, so a row made here always carries
            ''' a Cancelled and an Executed stamp. A caller who passes Nothing gets Date.MinValue,
            ''' not a null. Rows that must keep those stamps null go through
            ''' NewFoDORDAVIOInstructionTrnRow and the row overload instead.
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
                ' The row is still detached at this point.
                Dim rowFoDORDAVIOInstructionTrnRow As FoDORDAVIOInstructionTrnRow = CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
                ' ItemArray assigns by position, so this order must match the column ordinals from
                ' InitClass. Element 0 goes to qInstructionID, element 9 (Unit) to the Decimal
                ' column, and element 37 to Executed_User. Swapping two string parameters here
                ' would store each value in the other's column with no error.
                Dim columnValuesArray() As Object = New Object() {qInstructionID, qRepresentativeID, TradeDate, SettleDate, qTrnCode, qFundCode, qStockCode, qProductType, qCPCode, Unit, Price, DCI_CurrencyPair, DCI_BaseCurrency, DCI_AltCurrency, DCI_Tenor, DCI_SpotRate, DCI_StrikeRate, DCI_Yield, FX_BuyCur, FX_SellCur, FX_BuyRetailAmt, FX_SellRetailAmt, FX_ExchgRateRetail, FX_SettCurrency, FX_CurrencyPair, DIS_FundManager, DIS_Market, DIS_PriceLimit, PlacedVia, Status, Remark, Email_Status, Created_TimeStamp, Created_User, Cancelled_TimeStamp, Cancelled_User, Executed_TimeStamp, Executed_User}
                ' Each value is checked against its column as it is assigned, so an over-long
                ' string throws here, before the row reaches the table. A Nothing element leaves
                ' its column without a value, which the required columns then reject when the row
                ' is added.
                rowFoDORDAVIOInstructionTrnRow.ItemArray = columnValuesArray
                ' Add enforces the primary key and the non-null columns. A second row with an
                ' existing qInstructionID throws ConstraintException, and the row is not added.
                Me.Rows.Add(rowFoDORDAVIOInstructionTrnRow)
                Return rowFoDORDAVIOInstructionTrnRow
            End Function
            
            ''' <summary>
            ''' Searches the primary key that InitClass sets on qInstructionID and returns Nothing
            ''' when no row matches. The table's CaseSensitive setting decides whether the
            ''' comparison ignores case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqInstructionID(ByVal qInstructionID As String) As FoDORDAVIOInstructionTrnRow
                Return CType(Me.Rows.Find(New Object() {qInstructionID}),FoDORDAVIOInstructionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema and constraints but not the rows, and it builds
                ' the new table through CreateInstance.
                Dim cln As FoDORDAVIOInstructionTrnDataTable = CType(MyBase.Clone,FoDORDAVIOInstructionTrnDataTable)
                ' Re-reads the column fields from the clone's own Columns by name. Without this
                ' step, the clone's typed column properties would not point at its own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty table of the same type, as
                ' in Clone. That makes the copy a FoDORDAVIOInstructionTrnDataTable, so the cast
                ' in Clone succeeds.
                Return New FoDORDAVIOInstructionTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each column field to the column of the same name in Columns. A name with no
            ''' column leaves its field as Nothing rather than throwing, so a schema missing a
            ''' column fails only later, where that field is used.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The fields are filled in the same order as InitClass adds the columns, but each
                ' lookup is by name, so the order here does not affect the result.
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
            ''' Builds the schema: 38 columns in fixed order, each mapped as an XML element,
            ''' followed by the key and the length and null rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets each column's ordinal.
                ' AddFoDORDAVIOInstructionTrnRow and ItemArray rely on that order.
                Me.columnqInstructionID = New Global.System.Data.DataColumn("qInstructionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Each Columns.Add gives the column the next ordinal, so qInstructionID gets
                ' ordinal 0 and Executed_User ends at ordinal 37.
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
                ' Created_TimeStamp starts three pairs of a Date column and a user column. Only
                ' the Created pair is made required further down.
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
                ' The True argument makes this unique constraint the primary key. That sets
                ' PrimaryKey to qInstructionID, which is the key FindByqInstructionID searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqInstructionID}, true))
                ' Together with the key, these rules mean qInstructionID must be present, distinct
                ' across rows, and at most 19 characters long.
                Me.columnqInstructionID.AllowDBNull = false
                Me.columnqInstructionID.Unique = true
                Me.columnqInstructionID.MaxLength = 19
                ' qRepresentativeID is required, as is qProductType below, so a row missing either
                ' one cannot be added.
                Me.columnqRepresentativeID.AllowDBNull = false
                Me.columnqRepresentativeID.MaxLength = 25
                ' These limits count characters and are checked when a value is set. For example,
                ' a qTrnCode of "ABCD" fits the limit of 4, while "ABCDE" is rejected on
                ' assignment.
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
                ' Creation stamp and user are required, but the cancellation and execution stamps
                ' may stay null on a row built with NewFoDORDAVIOInstructionTrnRow.
                Me.columnCreated_TimeStamp.AllowDBNull = false
                ' Created_User is the last required column. Every column not marked required here
                ' or above, including the numeric ones such as Unit and Price, accepts DBNull.
                Me.columnCreated_User.AllowDBNull = false
                Me.columnCreated_User.MaxLength = 50
                Me.columnCancelled_User.MaxLength = 50
                Me.columnExecuted_User.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Calling this does not change Count or raise any row events; those happen only when
            ''' the row is added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewFoDORDAVIOInstructionTrnRow() As FoDORDAVIOInstructionTrnRow
                ' The new row is detached. It holds nulls for every column until set, and it joins
                ' the table only after AddFoDORDAVIOInstructionTrnRow. The required columns must be
                ' filled before then.
                Return CType(Me.NewRow,FoDORDAVIOInstructionTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Every row made by NewRow comes from here. That is why the CType casts to
                ' FoDORDAVIOInstructionTrnRow in Item, the add method and the event handlers succeed.
                Return New FoDORDAVIOInstructionTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table produces, matching the type that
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
                ' The base handler runs first, so handlers of the untyped RowChanged event on this
                ' table fire before the typed event.
                MyBase.OnRowChanged(e)
                ' FoDORDAVIOInstructionTrnRowChangedEvent is the hidden delegate field behind the
                ' event. Testing it skips creating the event-args object when no one is listening,
                ' since RaiseEvent alone would do nothing in that case.
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangedEvent) Is Nothing) Then
                    ' e.Action tells handlers what happened, for example Add for a new row, Change
                    ' for an edit, or Commit after AcceptChanges.
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanged(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Untyped RowChanging handlers run first. An exception thrown by any handler here
                ' propagates to the caller that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowChanging(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A row that existed before the last AcceptChanges stays in Rows, marked Deleted,
                ' until changes are accepted. A row still in the Added state is removed at once.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleted(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row still holds its current values here, so this is the last point where
                ' handlers can read them normally.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FoDORDAVIOInstructionTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FoDORDAVIOInstructionTrnRowDeleting(Me, New FoDORDAVIOInstructionTrnRowChangeEvent(CType(e.Row,FoDORDAVIOInstructionTrnRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Takes the row out of the collection at once instead of marking it Deleted. No
            ''' deletion is left pending for a later AcceptChanges or update to act on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveFoDORDAVIOInstructionTrnRow(ByVal row As FoDORDAVIOInstructionTrnRow)
                ' The base Remove throws if the row is not in this table's collection.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
