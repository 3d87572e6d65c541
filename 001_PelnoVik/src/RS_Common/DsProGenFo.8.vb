' Defines a strongly typed table of trade import rows. It has 29 columns made in InitClass, typed
' column accessors, typed row creation and lookup, and typed row events. InitClass builds the
' columns, the ID primary key with its negative auto-increment, and the string length limits;
' InitVars instead finds existing columns by name and stores them in the same fields, as Clone
' does for a copied table. Rows enter either as whole typed rows or as one value per column,
' packed into an ItemArray whose order must follow the column order. FindByID relies on the
' primary key made in InitClass, and the four row event overrides forward each base event as a
' typed event only when a handler is attached.
Option Strict Off
Option Explicit On


Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TmpFENNODEX_AIMS_TradeImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of TmpFENNODEX_AIMS_TradeImportRow)
        
        ''' <summary>
        ''' Returns the Broker column, a String column at position 10 of the value array that
        ''' InitClass caps at 15 characters. Like every accessor here it returns the stored field,
        ''' which is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BrokerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBroker
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Trustee column at position 11, a String column that InitClass also caps at
        ''' 15 characters, so a longer value is rejected when it is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrustee
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the StampDuty column at position 12, typed Decimal; it has no default value, so
        ''' a row from NewRow holds DBNull here until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StampDutyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampDuty
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ClearingFee column at position 13, typed Decimal like the other fee and
        ''' amount columns added by InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingFee
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the GstSst column at position 14, typed Decimal with no length limit or default
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GstSstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGstSst
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ForTax column at position 15; although it sits among the Decimal columns, it
        ''' is a String column limited to 28 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ForTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForTax
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Price column at position 16, typed Double rather than Decimal, so values
        ''' stored here carry binary floating point rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the TranNo column at position 17, a String column limited to 10 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the CancelFlag column at position 18, a String column that InitClass limits to a
        ''' single character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CancelFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCancelFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the CouponRate column at position 19, typed Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponRate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the MaturityDate column at position 20, typed Date. The value overload of
        ''' AddTmpFENNODEX_AIMS_TradeImportRow takes a non-nullable Date here, so rows added through
        ''' it always get a date in this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Mkt column at position 21, a String column limited to 15 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMkt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ExchangeRate column at position 22, typed Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the CrossTrade column at position 23, a String column limited to one character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CrossTradeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrossTrade
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the FileName column at position 24, a String column limited to 255 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileName
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the FileType column at position 25, a String column limited to one character.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileType
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ProcessFlag column at position 26, a String column limited to two
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcessFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ImportDate column at position 27, typed Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImportDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the ErrorMsg column, the last one at position 28; its length limit is
        ''' Integer.MaxValue, so it does not restrict realistic text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ErrorMsgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorMsg
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, which includes rows marked Deleted until changes are
        ''' accepted. Browsable(false) keeps the property out of designer property lists.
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
        ''' Looks up a row by its position in Rows, not by ID. An index below zero, or at or past
        ''' Count, throws; the cast holds because NewRowFromBuilder builds every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TmpFENNODEX_AIMS_TradeImportRow
            Get
                Return CType(Me.Rows(index),TmpFENNODEX_AIMS_TradeImportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
            ' The row must be detached, normally one made by NewTmpFENNODEX_AIMS_TradeImportRow. A
            ' row already in this or another table throws. Its ID is checked against the unique
            ' primary key on add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one value per column, adds it, and returns it, so the caller gets the
        ''' row with its assigned ID. The Date and numeric parameters are value types, so this
        ''' overload cannot leave those columns DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow gives a detached row whose ID is already filled from the auto-increment
            ' sequence; in a fresh table the first row made gets -1 and the next gets -2.
            Dim rowTmpFENNODEX_AIMS_TradeImportRow As TmpFENNODEX_AIMS_TradeImportRow = CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
            ' The array has 29 entries in the exact column order of InitClass. ItemArray skips
            ' Nothing entries, so the leading Nothing keeps the auto-assigned ID, and a Nothing
            ' string argument likewise leaves its column DBNull.
            Dim columnValuesArray() As Object = New Object() {Nothing, FundName, StockCode, BuySellFlag, TradeDate, SettleDate, Quantity, TotalAmount, TotalAccInt, Brokerage, Broker, Trustee, StampDuty, ClearingFee, GstSst, ForTax, Price, TranNo, CancelFlag, CouponRate, MaturityDate, Mkt, ExchangeRate, CrossTrade, FileName, FileType, ProcessFlag, ImportDate, ErrorMsg}
            ' Setting ItemArray stores all values at once, checking each against its column. A
            ' FundName of 16 characters, one over its limit of 15, throws here, before the row is
            ' in the table.
            rowTmpFENNODEX_AIMS_TradeImportRow.ItemArray = columnValuesArray
            ' Adding checks the unique constraint on ID. If a row with the same ID is already
            ' present, for example one loaded with that negative value, the add throws and the row
            ' stays detached.
            Me.Rows.Add(rowTmpFENNODEX_AIMS_TradeImportRow)
            Return rowTmpFENNODEX_AIMS_TradeImportRow
        End Function
        
        ''' <summary>
        ''' Finds a row by the ID primary key set in InitClass and returns Nothing when no row has
        ''' that ID. In a fresh table, FindByID(-1) returns the first row made by NewRow, if that
        ''' row was added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As TmpFENNODEX_AIMS_TradeImportRow
            Return CType(Me.Rows.Find(New Object() {ID}),TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, and creates the copy
            ' through CreateInstance, which is why the cast to this type holds.
            Dim cln As TmpFENNODEX_AIMS_TradeImportDataTable = CType(MyBase.Clone,TmpFENNODEX_AIMS_TradeImportDataTable)
            ' InitVars fills the clone's column fields from its own Columns by name, so the
            ' clone's accessor properties return the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Gives the base table a new empty instance of this type, which Clone and similar
            ' copies then fill.
            Return New TmpFENNODEX_AIMS_TradeImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by exact column name. A name not found in Columns yields Nothing
            ' rather than throwing, so a schema lacking a column leaves that field, and its
            ' accessor, Nothing.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the ItemArray built in
            ' AddTmpFENNODEX_AIMS_TradeImportRow expects.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' ID is added first so it sits at position 0, matching the Nothing placed first in the
            ' array that AddTmpFENNODEX_AIMS_TradeImportRow builds.
            MyBase.Columns.Add(Me.columnID)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnStockCode = New Global.System.Data.DataColumn("StockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCode)
            Me.columnBuySellFlag = New Global.System.Data.DataColumn("BuySellFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuySellFlag)
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleDate)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnTotalAmount = New Global.System.Data.DataColumn("TotalAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmount)
            Me.columnTotalAccInt = New Global.System.Data.DataColumn("TotalAccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAccInt)
            Me.columnBrokerage = New Global.System.Data.DataColumn("Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerage)
            Me.columnBroker = New Global.System.Data.DataColumn("Broker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBroker)
            Me.columnTrustee = New Global.System.Data.DataColumn("Trustee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrustee)
            Me.columnStampDuty = New Global.System.Data.DataColumn("StampDuty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampDuty)
            Me.columnClearingFee = New Global.System.Data.DataColumn("ClearingFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClearingFee)
            Me.columnGstSst = New Global.System.Data.DataColumn("GstSst", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGstSst)
            Me.columnForTax = New Global.System.Data.DataColumn("ForTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForTax)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnTranNo = New Global.System.Data.DataColumn("TranNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranNo)
            Me.columnCancelFlag = New Global.System.Data.DataColumn("CancelFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelFlag)
            Me.columnCouponRate = New Global.System.Data.DataColumn("CouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouponRate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnMkt = New Global.System.Data.DataColumn("Mkt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkt)
            Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnCrossTrade = New Global.System.Data.DataColumn("CrossTrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrossTrade)
            Me.columnFileName = New Global.System.Data.DataColumn("FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName)
            Me.columnFileType = New Global.System.Data.DataColumn("FileType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileType)
            Me.columnProcessFlag = New Global.System.Data.DataColumn("ProcessFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcessFlag)
            Me.columnImportDate = New Global.System.Data.DataColumn("ImportDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportDate)
            Me.columnErrorMsg = New Global.System.Data.DataColumn("ErrorMsg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorMsg)
            ' The last argument marks this unique constraint on ID as the primary key, which
            ' Rows.Find in FindByID needs. Two rows with equal IDs in the table throw a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With seed -1 and step -1 the IDs handed out run -1, -2, -3 and so on. They stay
            ' below zero, so they never equal any zero or positive ID already in the table.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID may not be DBNull, and ReadOnly makes assigning a new ID to a row in the table
            ' throw. Unique repeats the rule already set by the constraint above.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' FundName and StockCode take at most 15 characters and BuySellFlag at most 3. Storing
            ' a longer string throws instead of truncating it.
            Me.columnFundName.MaxLength = 15
            Me.columnStockCode.MaxLength = 15
            Me.columnBuySellFlag.MaxLength = 3
            Me.columnBroker.MaxLength = 15
            Me.columnTrustee.MaxLength = 15
            Me.columnForTax.MaxLength = 28
            Me.columnTranNo.MaxLength = 10
            ' CancelFlag, CrossTrade and FileType each hold at most one character, and ProcessFlag
            ' at most two.
            Me.columnCancelFlag.MaxLength = 1
            Me.columnMkt.MaxLength = 15
            Me.columnCrossTrade.MaxLength = 1
            Me.columnFileName.MaxLength = 255
            Me.columnFileType.MaxLength = 1
            Me.columnProcessFlag.MaxLength = 2
            ' A limit of Integer.MaxValue leaves ErrorMsg in effect unlimited.
            Me.columnErrorMsg.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTmpFENNODEX_AIMS_TradeImportRow() As TmpFENNODEX_AIMS_TradeImportRow
            ' Returns a new detached row whose ID is already drawn from the auto-increment
            ' sequence and whose other columns are DBNull. It joins the table only when passed to
            ' the row overload of AddTmpFENNODEX_AIMS_TradeImportRow.
            Return CType(Me.NewRow,TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table creates rows through this method. The casts to
            ' TmpFENNODEX_AIMS_TradeImportRow in this class only succeed because every row comes
            ' from here.
            Return New TmpFENNODEX_AIMS_TradeImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class this table builds, matching the class that
            ' NewRowFromBuilder returns.
            Return GetType(TmpFENNODEX_AIMS_TradeImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when its hidden event
            ' field shows at least one handler, so no event argument is built when nothing
            ' listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangedEvent) Is Nothing) Then
                ' The row and action pass through unchanged, with the row only cast to the typed
                ' row class.
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanged(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before a row change takes effect, with the same base-first order and handler
            ' check as OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowChangingEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowChanging(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs after deletion, when the row's RowState is Deleted; reading current values from
            ' e.Row in a handler throws, so handlers that need the data should use the Deleting
            ' event or the Original row version.
            MyBase.OnRowDeleted(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleted(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the row is marked Deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.TmpFENNODEX_AIMS_TradeImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent TmpFENNODEX_AIMS_TradeImportRowDeleting(Me, New TmpFENNODEX_AIMS_TradeImportRowChangeEvent(CType(e.Row,TmpFENNODEX_AIMS_TradeImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTmpFENNODEX_AIMS_TradeImportRow(ByVal row As TmpFENNODEX_AIMS_TradeImportRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted, so no Deleted
            ' row is left behind for GetChanges or a data adapter to see. Passing a row that is
            ' not in this table throws.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
