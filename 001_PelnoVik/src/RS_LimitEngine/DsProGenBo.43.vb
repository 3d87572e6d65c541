' Defines part of a typed DataTable for one result set: it exposes each column through a property,
' gives typed row access by position, adds rows either whole or from 39 separate values, finds a
' row by a three-part key, and clones itself. Every column property returns a field that InitVars
' fills by looking the column up by name, so InitVars must run once the Columns collection is
' complete, and again on any clone. The value-taking Add overload fills a row positionally through
' ItemArray, so its argument order must match the column ordinals exactly. FindBy depends on the
' table's primary key being those same three columns in the same order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            ''' <summary>
            ''' Returns the field InitVars caches rather than searching Columns on each call, so it
            ''' is Nothing until InitVars has run. The value-taking Add overload passes this
            ''' column's value as a Date at array index 4, which assumes this column sits at ordinal
            ''' 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Fed from a Date argument at ItemArray index 5 in the value-taking Add overload;
            ''' because that parameter is a value type, that overload can never store DBNull here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars under the exact name "MaturityDate"; if the column is renamed in
            ''' the schema, the lookup string must change too, or this property returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Receives a String at ItemArray index 7. Unlike the Date and numeric columns, a
            ''' String argument of Nothing can reach ItemArray through the value-taking Add
            ''' overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Filled from a String at index 8, directly after qFundCode; swapping those two Add
            ''' arguments compiles fine, since both are String, but silently stores each value in
            ''' the other column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Takes a String at index 9 in the ItemArray built by the value-taking Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' The first of the Decimal columns; its value travels at ItemArray index 10, so a
            ''' column whose DataType is not Decimal-compatible would make the ItemArray assignment
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 11; CostSC and CostFC are adjacent Decimal arguments, so mixing up
            ''' their order is not caught by the compiler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 12, the partner of CostSC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' A String at index 13, set between the cost and book value Decimal arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 14 of the ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 15, immediately after BookValue; the two share a type, so argument
            ''' order is the only thing that keeps them apart.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 16; MarketValueSC and MarketValueFC follow the same SC-then-FC
            ''' order as the cost pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 17.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 18 in the value-taking Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 19, the last of the Decimal run before the LCD and NCD dates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' A Date at index 20; as with the other Date columns, only the overload that takes a
            ''' whole row can leave it DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' A Date at index 21, right after LCD; both are Date arguments and can be swapped
            ''' without a compile error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' The only Short-typed argument, at index 22; under Option Strict Off a wider Integer
            ''' passed here narrows implicitly and can overflow at run time when it exceeds the
            ''' Short range of -32768 to 32767.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' The first Double column, at index 23; Double values are stored without Decimal
            ''' rounding, unlike the monetary columns above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 24 in the ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Takes an Integer at index 25 of the ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' Integer at index 26, next to Frequency; both are Integer, so their Add arguments are
            ''' interchangeable to the compiler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 27; see SecFixedRate for the second-leg counterpart, filled at index
            ''' 33.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 28, kept separate from PurchaseYTM at index 23.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 29, cached by InitVars under the lower-case-initial name
            ''' "fRefPrice".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 30.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            ''' <summary>
            ''' A String at index 31, the first of the trailing String and Double mix.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' String at index 32; its second-leg counterpart SecFloatIndex sits at index 34.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 33, between FloatIndex and SecFloatIndex.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' String at index 34.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Decimal at index 35, the only Decimal argument after AccruedInterest.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' String at index 36.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Double at index 37, the last numeric value in the ItemArray.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            ''' <summary>
            ''' String at index 38, the last of the 39 values; any column added after it would be
            ''' left at its default by the value-taking Add overload, because ItemArray leaves
            ''' columns beyond the array's length unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this count from designer property grids; the value counts
            ''' every row in Rows, including rows marked deleted but not yet accepted.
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
            ''' Default property, so table(i) returns the i-th row; an index outside 0 to Count
            ''' minus 1 makes Rows(index) throw IndexOutOfRangeException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    ' The CType assumes each row in Rows is of the typed row class; a row of
                    ' another type would raise InvalidCastException here.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events share one handler delegate type, so a single handler method can be
            ''' attached to any of them with AddHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an existing row, which must be detached; a row that already belongs to a table
            ''' throws, and a duplicate primary key throws ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Rows.Add runs the table's constraints, so a key clash surfaces here and not
                ' later.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call and returns it, so callers can keep a reference
            ''' without a second lookup. Because every Date and numeric parameter is a value type,
            ''' this overload cannot store DBNull; rows needing null fields have to be built with
            ''' NewRow and passed to the other overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal ParcelID As String, ByVal qMasterID As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal AccruedInterest As Decimal, ByVal LCD As Date, ByVal NCD As Date, ByVal UTFlag As Short, ByVal PurchaseYTM As Double, ByVal PriceCurr As Double, ByVal Frequency As Integer, ByVal DayCountBasis As Integer, ByVal FixedRate As Double, ByVal ValueYTM As Double, ByVal fRefPrice As Double, ByVal WSPrice As Double, ByVal ValCode As String, ByVal FloatIndex As String, ByVal SecFixedRate As Double, ByVal SecFloatIndex As String, ByVal SecondPrincipal As Decimal, ByVal DerType As String, ByVal SwapExRate As Double, ByVal StockCurrency As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' NewRow gives a detached row carrying this table's schema and column defaults,
                ' not yet counted in Rows.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Each value is boxed into an Object array whose order must equal the column
                ' ordinals: for example, index 0 is qMasterFlag and index 38 is StockCurrency, 39
                ' values in all.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, Frequency, DayCountBasis, FixedRate, ValueYTM, fRefPrice, WSPrice, ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal, DerType, SwapExRate, StockCurrency}
                ' ItemArray assigns by position and converts each value to its column's type; an
                ' array longer than the column count throws ArgumentException, and a value that
                ' cannot be converted throws before the row is added.
                rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow.ItemArray = columnValuesArray
                ' Adding only after the values are set means constraints are checked against the
                ' finished row, not against defaults.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key and returns Nothing when none matches. Rows.Find
            ''' throws MissingPrimaryKeyException if the table has no primary key, so the key must
            ''' be set before this is called.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' Key values must follow the primary key's column order. Date equality includes
                ' the time part, so a stored HistoryDate of 10:30 on a day is not found by a
                ' HistoryDate argument that holds midnight of that same day.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies schema but no rows, and builds the new table through
            ''' CreateInstance, which is why the result can be cast to this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
                ' Re-reads the cached column fields from the clone's own Columns collection, so
                ' the accessor properties on the clone return the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this when it needs a new table of the same type, as in
            ''' Clone; returning a plain DataTable would make the CType in Clone throw
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            End Function
            
            ''' <summary>
            ''' Friend, so only code in this assembly can call it. It binds each cached column field
            ''' by name; a name not present in Columns yields Nothing, and the matching accessor
            ''' property then returns Nothing rather than throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The three key columns used by FindBy are bound first, in the same order as the
                ' Add arguments.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                ' From here through AccruedInterest the bound columns are the Decimal-valued ones
                ' in the Add overload, plus Status.
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                ' LCD and NCD are bound by their short names exactly as they stand in the schema.
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' UTFlag is the lone Short-typed column; the Double and Integer columns follow.
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                Me.columnFixedRate = MyBase.Columns("FixedRate")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                ' The remaining columns mix String and Double values and match ItemArray indexes
                ' 31 to 38.
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnFloatIndex = MyBase.Columns("FloatIndex")
                Me.columnSecFixedRate = MyBase.Columns("SecFixedRate")
                Me.columnSecFloatIndex = MyBase.Columns("SecFloatIndex")
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
                Me.columnDerType = MyBase.Columns("DerType")
                Me.columnSwapExRate = MyBase.Columns("SwapExRate")
                ' StockCurrency is the last field bound; any column added to the table also needs
                ' its field bound here for its accessor property to work.
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
