' Holds imported trade records in a typed DataTable nested inside the DsProGenFo dataset. Its 29
' columns cover the fund, security, side, trade and settlement dates, quantities, amounts and
' charges, rate fields, source file details, a process flag, an import date and an error message.
' InitClass builds the columns in a fixed order and makes ID a negative auto-increment primary
' key, and InitVars re-reads the column fields by name after Clone. NewRowFromBuilder makes every
' row the typed row class, so Item, FindByID, both Add overloads and the four row events can hand
' callers typed rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProGenFo
        Inherits System.Data.DataSet
        
        Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
            Inherits System.Data.TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
            
            ''' <summary>
            ''' InitClass sets each column field when it builds the schema, and InitVars sets it
            ''' again from the table's own Columns collection. The public Column properties return
            ''' these fields, so a field left Nothing makes its property return Nothing.
            ''' </summary>
            Private columnID As System.Data.DataColumn
            
            ''' <summary>
            ''' Every column field after columnID refers to a column that accepts DBNull, because
            ''' InitClass sets AllowDBNull to false on ID only.
            ''' </summary>
            Private columnFundName As System.Data.DataColumn
            
            Private columnStockCode As System.Data.DataColumn
            
            Private columnBuySellFlag As System.Data.DataColumn
            
            Private columnTradeDate As System.Data.DataColumn
            
            Private columnSettleDate As System.Data.DataColumn
            
            Private columnQuantity As System.Data.DataColumn
            
            Private columnTotalAmount As System.Data.DataColumn
            
            Private columnTotalAccInt As System.Data.DataColumn
            
            Private columnBrokerage As System.Data.DataColumn
            
            Private columnBroker As System.Data.DataColumn
            
            Private columnTrustee As System.Data.DataColumn
            
            Private columnStampDuty As System.Data.DataColumn
            
            Private columnClearingFee As System.Data.DataColumn
            
            Private columnGstSst As System.Data.DataColumn
            
            Private columnForTax As System.Data.DataColumn
            
            Private columnPrice As System.Data.DataColumn
            
            ''' <summary>
            ''' TranNo is a string of up to ten characters and is not a key. FindByID looks rows up
            ''' by ID only, so finding a row by TranNo means scanning Rows or using a Select filter.
            ''' </summary>
            Private columnTranNo As System.Data.DataColumn
            
            Private columnCancelFlag As System.Data.DataColumn
            
            Private columnCouponRate As System.Data.DataColumn
            
            Private columnMaturityDate As System.Data.DataColumn
            
            Private columnMkt As System.Data.DataColumn
            
            Private columnExchangeRate As System.Data.DataColumn
            
            Private columnCrossTrade As System.Data.DataColumn
            
            Private columnFileName As System.Data.DataColumn
            
            Private columnFileType As System.Data.DataColumn
            
            Private columnProcessFlag As System.Data.DataColumn
            
            Private columnImportDate As System.Data.DataColumn
            
            Private columnErrorMsg As System.Data.DataColumn
            
            ''' <summary>
            ''' Each Column property returns the DataColumn object itself. That object can index any
            ''' row of this table directly, which avoids a lookup of the column by name on every
            ''' access.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property BrokerColumn() As System.Data.DataColumn
                Get
                    Return Me.columnBroker
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TrusteeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTrustee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property StampDutyColumn() As System.Data.DataColumn
                Get
                    Return Me.columnStampDuty
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ClearingFeeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property GstSstColumn() As System.Data.DataColumn
                Get
                    Return Me.columnGstSst
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ForTaxColumn() As System.Data.DataColumn
                Get
                    Return Me.columnForTax
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property PriceColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property TranNoColumn() As System.Data.DataColumn
                Get
                    Return Me.columnTranNo
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CancelFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCancelFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CouponRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCouponRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MktColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMkt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ExchangeRateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnExchangeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property CrossTradeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnCrossTrade
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileNameColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFileName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property FileTypeColumn() As System.Data.DataColumn
                Get
                    Return Me.columnFileType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ProcessFlagColumn() As System.Data.DataColumn
                Get
                    Return Me.columnProcessFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ImportDateColumn() As System.Data.DataColumn
                Get
                    Return Me.columnImportDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property ErrorMsgColumn() As System.Data.DataColumn
                Get
                    Return Me.columnErrorMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows that are marked Deleted but whose deletion has not
                    ' been accepted yet, so Count can be larger than the number of live records.
                    ' Browsable(false) keeps the property out of designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As TmpFENNODEX_AIMS_TradeImportRow
                Get
                    ' The index is a zero-based position in Rows, not the ID. An index outside 0
                    ' to Count - 1 raises an exception, and a row marked Deleted is still returned
                    ' at its position.
                    Return CType(Me.Rows(index),TmpFENNODEX_AIMS_TradeImportRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of the four typed events receive the row already cast to
            ''' TmpFENNODEX_AIMS_TradeImportRow, together with the DataRowAction that caused the
            ''' event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowChanging As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            ''' <summary>
            ''' Changed is raised after the table has applied the change that Changing reported. Its
            ''' Action value says which kind of change it was, for example Add when a row enters
            ''' through Rows.Add.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowChanged As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires while the row still holds its current values, before its state
            ''' becomes Deleted, so handlers can still read every field normally.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowDeleting As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            ''' <summary>
            ''' When Deleted fires, the row's current values are no longer readable. A handler that
            ''' needs the data must read the Original row version instead.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event TmpFENNODEX_AIMS_TradeImportRowDeleted As TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub AddTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
                ' Rows.Add rejects a row that already belongs to a table or that another table
                ' created. It also checks the unique ID constraint and raises the Changing and
                ' Changed events with the Add action.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call and returns it, so the caller can read
            ''' the ID it received. InitClass sets both seed and step to -1, so in a fresh table
            ''' where no other row has been created that ID is -1, and the next is -2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function AddTmpFENNODEX_AIMS_TradeImportRow( _
                        ByVal FundName As String,  _
                        ByVal StockCode As String,  _
                        ByVal BuySellFlag As String,  _
                        ByVal TradeDate As Date,  _
                        ByVal SettleDate As Date,  _
                        ByVal Quantity As Decimal,  _
                        ByVal TotalAmount As Decimal,  _
                        ByVal TotalAccInt As Decimal,  _
                        ByVal Brokerage As Decimal,  _
                        ByVal Broker As String,  _
                        ByVal Trustee As String,  _
                        ByVal StampDuty As Decimal,  _
                        ByVal ClearingFee As Decimal,  _
                        ByVal GstSst As Decimal,  _
                        ByVal ForTax As String,  _
                        ByVal Price As Double,  _
                        ByVal TranNo As String,  _
                        ByVal CancelFlag As String,  _
                        ByVal CouponRate As Double,  _
                        ByVal MaturityDate As Date,  _
                        ByVal Mkt As String,  _
                        ByVal ExchangeRate As Double,  _
                        ByVal CrossTrade As String,  _
                        ByVal FileName As String,  _
                        ByVal FileType As String,  _
                        ByVal ProcessFlag As String,  _
                        ByVal ImportDate As Date,  _
                        ByVal ErrorMsg As String) As TmpFENNODEX_AIMS_TradeImportRow
                ' NewRow gives the row its column defaults and takes the next ID from the
                ' auto-increment counter before any value below is written.
                Dim rowTmpFENNODEX_AIMS_TradeImportRow As TmpFENNODEX_AIMS_TradeImportRow = CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
                ' Slot order must match the column order added in InitClass, since ItemArray
                ' assigns by position. The leading Nothing is the ID slot; it leaves the
                ' auto-increment value that NewRow already assigned. The Date, Decimal and Double
                ' parameters cannot carry DBNull, so a row with empty dates or amounts has to be
                ' built through NewTmpFENNODEX_AIMS_TradeImportRow and set field by field.
                Dim columnValuesArray() As Object = New Object() {Nothing, FundName, StockCode, BuySellFlag, TradeDate, SettleDate, Quantity, TotalAmount, TotalAccInt, Brokerage, Broker, Trustee, StampDuty, ClearingFee, GstSst, ForTax, Price, TranNo, CancelFlag, CouponRate, MaturityDate, Mkt, ExchangeRate, CrossTrade, FileName, FileType, ProcessFlag, ImportDate, ErrorMsg}
                ' Assigning ItemArray converts each value to its column's type and checks strings
                ' against MaxLength. If a value fails, the exception leaves the row detached and
                ' the table unchanged, because Rows.Add has not run yet. For example, a
                ' 16-character FundName fails against its limit of 15.
                rowTmpFENNODEX_AIMS_TradeImportRow.ItemArray = columnValuesArray
                ' Adding can still fail on the unique ID constraint. Handlers of Changing and
                ' Changed run here, with the Add action, before the function returns.
                Me.Rows.Add(rowTmpFENNODEX_AIMS_TradeImportRow)
                Return rowTmpFENNODEX_AIMS_TradeImportRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As TmpFENNODEX_AIMS_TradeImportRow
                ' Rows.Find depends on the primary key that Constraint1 sets on ID in InitClass.
                ' It returns Nothing when no row has that ID, so callers must test the result. IDs
                ' generated by this table are negative, so FindByID(5) only finds a row whose ID
                ' was supplied to the table rather than generated.
                Return CType(Me.Rows.Find(New Object() {ID}),TmpFENNODEX_AIMS_TradeImportRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' MyBase.Clone copies the schema and constraints but no rows, and it creates the
                ' new table through CreateInstance.
                Dim cln As TmpFENNODEX_AIMS_TradeImportDataTable = CType(MyBase.Clone,TmpFENNODEX_AIMS_TradeImportDataTable)
                ' Points the clone's column fields at the clone's own columns, so its Column
                ' properties do not hand back columns that belong to this table.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' MyBase.Clone and Copy create their new table through this, so a clone is a
                ' TmpFENNODEX_AIMS_TradeImportDataTable and the cast in Clone holds.
                Return New TmpFENNODEX_AIMS_TradeImportDataTable()
            End Function
            
            ''' <summary>
            ''' Finds each column by name, so the mapping works whatever order the columns are in. A
            ''' name that is absent from Columns leaves its field Nothing instead of raising an
            ''' error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnStockCode = MyBase.Columns("StockCode")
                Me.columnBuySellFlag = MyBase.Columns("BuySellFlag")
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnQuantity = MyBase.Columns("Quantity")
                Me.columnTotalAmount = MyBase.Columns("TotalAmount")
                Me.columnTotalAccInt = MyBase.Columns("TotalAccInt")
                Me.columnBrokerage = MyBase.Columns("Brokerage")
                Me.columnBroker = MyBase.Columns("Broker")
                Me.columnTrustee = MyBase.Columns("Trustee")
                Me.columnStampDuty = MyBase.Columns("StampDuty")
                Me.columnClearingFee = MyBase.Columns("ClearingFee")
                Me.columnGstSst = MyBase.Columns("GstSst")
                Me.columnForTax = MyBase.Columns("ForTax")
                Me.columnPrice = MyBase.Columns("Price")
                Me.columnTranNo = MyBase.Columns("TranNo")
                Me.columnCancelFlag = MyBase.Columns("CancelFlag")
                Me.columnCouponRate = MyBase.Columns("CouponRate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnMkt = MyBase.Columns("Mkt")
                Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
                Me.columnCrossTrade = MyBase.Columns("CrossTrade")
                Me.columnFileName = MyBase.Columns("FileName")
                Me.columnFileType = MyBase.Columns("FileType")
                Me.columnProcessFlag = MyBase.Columns("ProcessFlag")
                Me.columnImportDate = MyBase.Columns("ImportDate")
                Me.columnErrorMsg = MyBase.Columns("ErrorMsg")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes the column ordinals. The positional
                ' array in AddTmpFENNODEX_AIMS_TradeImportRow and any ItemArray reads depend on
                ' that order.
                Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                ' ID is added first and gets ordinal 0, which matches the leading Nothing slot in
                ' the Add overload's value array.
                MyBase.Columns.Add(Me.columnID)
                ' MappingType.Element, used for every column, writes each value as a child element
                ' when the table is serialized to XML.
                Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnStockCode = New System.Data.DataColumn("StockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockCode)
                Me.columnBuySellFlag = New System.Data.DataColumn("BuySellFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuySellFlag)
                Me.columnTradeDate = New System.Data.DataColumn("TradeDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnSettleDate = New System.Data.DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnQuantity = New System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuantity)
                Me.columnTotalAmount = New System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAmount)
                Me.columnTotalAccInt = New System.Data.DataColumn("TotalAccInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalAccInt)
                Me.columnBrokerage = New System.Data.DataColumn("Brokerage", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBrokerage)
                Me.columnBroker = New System.Data.DataColumn("Broker", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBroker)
                Me.columnTrustee = New System.Data.DataColumn("Trustee", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrustee)
                Me.columnStampDuty = New System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStampDuty)
                Me.columnClearingFee = New System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClearingFee)
                Me.columnGstSst = New System.Data.DataColumn("GstSst", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGstSst)
                Me.columnForTax = New System.Data.DataColumn("ForTax", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnForTax)
                ' Quantity and the money columns are Decimal, while Price, CouponRate and
                ' ExchangeRate are Double. An expression that mixes the two types is computed in
                ' Double, so exact decimal amounts can pick up binary rounding.
                Me.columnPrice = New System.Data.DataColumn("Price", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPrice)
                Me.columnTranNo = New System.Data.DataColumn("TranNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranNo)
                Me.columnCancelFlag = New System.Data.DataColumn("CancelFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCancelFlag)
                Me.columnCouponRate = New System.Data.DataColumn("CouponRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponRate)
                Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                Me.columnMkt = New System.Data.DataColumn("Mkt", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMkt)
                Me.columnExchangeRate = New System.Data.DataColumn("ExchangeRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExchangeRate)
                Me.columnCrossTrade = New System.Data.DataColumn("CrossTrade", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCrossTrade)
                Me.columnFileName = New System.Data.DataColumn("FileName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileName)
                Me.columnFileType = New System.Data.DataColumn("FileType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFileType)
                Me.columnProcessFlag = New System.Data.DataColumn("ProcessFlag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnProcessFlag)
                Me.columnImportDate = New System.Data.DataColumn("ImportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImportDate)
                Me.columnErrorMsg = New System.Data.DataColumn("ErrorMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrorMsg)
                ' The final argument true makes this constraint the table's primary key, which
                ' Rows.Find in FindByID relies on. The constraint can be looked up in Constraints
                ' by the name Constraint1.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
                Me.columnID.AutoIncrement = true
                ' A seed and step of -1 give new rows the IDs -1, -2, -3 and so on. Generated IDs
                ' therefore never equal any positive ID already present in the column.
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                ' AllowDBNull false means ID can never be cleared. ReadOnly true means that once a
                ' row is in the table, assigning its ID through the row raises an exception, so
                ' the key that Find uses stays fixed.
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' These limits apply only to the string columns. A longer value raises an
                ' exception when it is assigned, not when the row is saved. For example,
                ' BuySellFlag takes up to three characters, while CancelFlag, CrossTrade and
                ' FileType take one each.
                Me.columnFundName.MaxLength = 15
                Me.columnStockCode.MaxLength = 15
                Me.columnBuySellFlag.MaxLength = 3
                Me.columnBroker.MaxLength = 15
                Me.columnTrustee.MaxLength = 15
                Me.columnForTax.MaxLength = 28
                Me.columnTranNo.MaxLength = 10
                Me.columnCancelFlag.MaxLength = 1
                Me.columnMkt.MaxLength = 15
                Me.columnCrossTrade.MaxLength = 1
                Me.columnFileName.MaxLength = 255
                Me.columnFileType.MaxLength = 1
                Me.columnProcessFlag.MaxLength = 2
                ' 2147483647 is Integer.MaxValue, which leaves ErrorMsg without a practical length
                ' limit.
                Me.columnErrorMsg.MaxLength = 2147483647
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function NewTmpFENNODEX_AIMS_TradeImportRow() As TmpFENNODEX_AIMS_TradeImportRow
                ' The row is detached until it is passed to AddTmpFENNODEX_AIMS_TradeImportRow,
                ' but its ID is already assigned.
                Return CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Building every row as the typed row class is what lets the CType casts in Item,
                ' NewTmpFENNODEX_AIMS_TradeImportRow and the event handlers succeed.
                Return New TmpFENNODEX_AIMS_TradeImportRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base table uses this type when it creates arrays of rows, so those arrays
                ' hold the typed row class.
                Return GetType(TmpFENNODEX_AIMS_TradeImportRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' Testing the event's backing field first means no event argument object is built
                ' when nothing is subscribed. The other three overrides use the same test.
                If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangedEvent) Is Nothing) Then
                    ' e.Action is passed through unchanged, so typed handlers see the same Add,
                    ' Change, Delete, Commit or Rollback value that the base event carried.
                    RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanged(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' A handler of either Changing event can stop the change by throwing. The
                ' exception then propagates out of the call that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangingEvent) Is Nothing) Then
                    RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanging(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The typed Deleted event is raised only after the base RowDeleted, in the same
                ' order the change events use.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleted(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted. It fires both when a caller deletes a
                ' row and when RemoveTmpFENNODEX_AIMS_TradeImportRow removes one.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleting(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub RemoveTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
                ' Rows.Remove acts as Delete followed by AcceptChanges. The deleting events fire,
                ' the row is detached at once and no pending deletion stays in the table, so a
                ' later update to a database sees nothing to delete. Calling Delete on the row, by
                ' contrast, leaves the row in Rows marked Deleted until its changes are accepted.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
