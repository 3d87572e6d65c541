Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            ''' <summary>
            ''' This and the following column properties return the cached field without a lookup.
            ''' They depend on InitVars having run on this same instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this column to a row indexer, as row(table.PurchaseDateColumn),
                    ' reads the field through the column object instead of a name. Its value is
                    ' the fifth argument of the Add overload, ItemArray index 4, and arrives as a
                    ' Date.
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueDate is sixth in the Add overload's value order, ItemArray index 5,
            ''' between PurchaseDate and MaturityDate. Two adjacent Date arguments can be swapped
            ''' without a compile error, and each date is then stored in the other's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns the field bound by the MarketValueDate line of InitVars, so the name
                    ' string there must match the schema for this to be non-Nothing.
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate is seventh, ItemArray index 6, and is the last of three Date arguments
            ''' in a row that can be swapped silently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode is eighth, ItemArray index 7, and taken as a String. A Nothing argument
            ''' compiles and reaches ItemArray, which the Date and number arguments cannot do.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' FundName is ninth, ItemArray index 8, right after qFundCode. Both are Strings, so
            ''' swapping them compiles and only shows when the values are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' qStockCode is tenth, ItemArray index 9, the last String before the three Decimal
            ''' arguments UnitFaceValue, CostSC and CostFC.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is eleventh, ItemArray index 10, passed as a Decimal. Decimal keeps
            ''' base-ten fractions exact, so 0.1 plus 0.2 is exactly 0.3 here, unlike the Double
            ''' arguments further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' CostSC is twelfth, ItemArray index 11, and CostFC follows at index 12. Both are
            ''' Decimal, so passing one in the other's place is not caught by the compiler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Status is fourteenth, ItemArray index 13. With Option Strict Off, a number passed
            ''' here converts to a String without a compile error, so 5 would be stored as "5".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue is fifteenth, ItemArray index 14, and starts a run of six Decimal
            ''' arguments that ends with AccruedInterest at index 19.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' BookValue1Int is sixteenth, ItemArray index 15. The Add overload takes it as a
            ''' Decimal like BookValue, so a fractional value passes through without rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueSC is seventeenth, ItemArray index 16, and is followed directly by
            ''' MarketValueFC at index 17.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' MarketValueFC sits at ItemArray index 17. As with the cost pair, the two market
            ''' value arguments share a type, so their order is checked by nothing but position.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' LastMarketValue is nineteenth, ItemArray index 18, again passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' AccruedInterest is twentieth, ItemArray index 19, the last of the six consecutive
            ''' Decimal arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' LCD is twenty-first, ItemArray index 20, and taken as a Date, so the Add overload
            ''' always stores a real date here and never DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' NCD is twenty-second, ItemArray index 21, the second Date of the pair with LCD.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' UTFlag is twenty-third, ItemArray index 22, passed as a Short with range -32768 to
            ''' 32767. With Option Strict Off an Integer such as 40000 compiles as an argument and
            ''' throws OverflowException when the call converts it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' PurchaseYTM is twenty-fourth, ItemArray index 23, and is a Double. Doubles are
            ''' binary floating point, so 0.1 plus 0.2 is not exactly 0.3 here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' PriceCurr is twenty-fifth, ItemArray index 24, and the second Double before the two
            ''' Integer arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Frequency is twenty-sixth, ItemArray index 25, passed as an Integer. With Option
            ''' Strict Off a Double argument converts with banker's rounding, so 2.5 becomes 2 and
            ''' 3.5 becomes 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' DayCountBasis is twenty-seventh, ItemArray index 26, also an Integer, so the same
            ''' rounding applies to a fractional argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            ''' <summary>
            ''' FixedRate is twenty-eighth, ItemArray index 27, and starts four Double arguments in
            ''' a row ending with WSPrice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' ValueYTM is twenty-ninth, ItemArray index 28, a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' fRefPrice is thirtieth, ItemArray index 29, a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' WSPrice is thirty-first, ItemArray index 30, the last of the four consecutive
            ''' Doubles.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            ''' <summary>
            ''' ValCode is thirty-second, ItemArray index 31, taken as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' FloatIndex is thirty-third, ItemArray index 32, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' SecFixedRate is thirty-fourth, ItemArray index 33. It is a Double between the
            ''' Strings FloatIndex and SecFloatIndex, so under Option Strict Off a numeric string
            ''' passed in either neighbour's place still compiles.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' SecFloatIndex is thirty-fifth, ItemArray index 34, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' SecondPrincipal is thirty-sixth, ItemArray index 35, and is the only Decimal
            ''' argument after AccruedInterest.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' DerType is thirty-seventh, ItemArray index 36, a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' SwapExRate is thirty-eighth, ItemArray index 37, a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            ''' <summary>
            ''' StockCurrency is the thirty-ninth and last value, ItemArray index 38, so the Add
            ''' overload's array has length 39.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Count is the upper bound for Item: with three rows the valid indexes are 0, 1 and 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count also counts rows marked Deleted until their changes are accepted.
                    ' A loop up to Count can therefore reach rows whose fields cannot be read.
                    ' Browsable(False) only hides this from designer property grids.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Because this property is Default, table(0) and table.Item(0) are the same call, and
            ''' the typed result needs no cast to reach its fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    ' An index outside 0 to Count minus 1 throws from Rows. The CType throws if
                    ' the stored row is not this typed row class.
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four events use one handler type, so a single method with that signature can be
            ''' attached to any of them with AddHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' A handler attached to any of these events stays referenced by the table until it is
            ''' removed with RemoveHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' Unlike the other overload, this one sets no values and returns nothing. The table
            ''' stores whatever fields were set on the row before the call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Rows.Add throws if the row already belongs to this or another table. Create the
                ' row with this table's NewRow, or use the other overload, so the row has this
                ' table's columns.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds the row in one call and returns the added row, so the caller
            ''' can keep a reference to it. Each argument must fit its column's type. Dates and
            ''' numbers cannot be left empty through this overload; leaving them empty would need
            ''' NewRow and setting fields one by one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow( _
                        ByVal qMasterFlag As Integer,  _
                        ByVal HistoryDate As Date,  _
                        ByVal ParcelID As String,  _
                        ByVal qMasterID As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal FundName As String,  _
                        ByVal qStockCode As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal UTFlag As Short,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal Frequency As Integer,  _
                        ByVal DayCountBasis As Integer,  _
                        ByVal FixedRate As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal fRefPrice As Double,  _
                        ByVal WSPrice As Double,  _
                        ByVal ValCode As String,  _
                        ByVal FloatIndex As String,  _
                        ByVal SecFixedRate As Double,  _
                        ByVal SecFloatIndex As String,  _
                        ByVal SecondPrincipal As Decimal,  _
                        ByVal DerType As String,  _
                        ByVal SwapExRate As Double,  _
                        ByVal StockCurrency As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' NewRow returns a detached row with this table's columns and their default
                ' values. The CType throws InvalidCastException if NewRow returns a row of another
                ' class.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Values are matched to columns by position, not by name. This order must match
                ' the table's column order, which InitVars follows: qMasterFlag first,
                ' StockCurrency last, 39 values in all. If a column is inserted, removed or
                ' reordered, every value after it lands one slot off. That either fails the type
                ' conversion or silently stores a value in the wrong column.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, Frequency, DayCountBasis, FixedRate, ValueYTM, fRefPrice, WSPrice, ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal, DerType, SwapExRate, StockCurrency}
                ' The row is still detached here, so a value that cannot convert to its column's
                ' type throws before the table changes. All Date, Decimal, Double and integer
                ' arguments are value types, so this overload can never store DBNull in those
                ' columns. Only the String arguments can arrive as Nothing.
                rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow.ItemArray = columnValuesArray
                ' Constraints are checked only when the row joins the table. A duplicate primary
                ' key throws here and leaves the row out of the table.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' The returned object is the row now held in Rows, not a copy. Editing its fields
                ' afterwards changes the table's data, and its RowState stays Added until changes
                ' are accepted.
                Return rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            End Function
            
            ''' <summary>
            ''' The three arguments become the array {qMasterFlag, HistoryDate, qMasterID} and are
            ''' compared by position. If the key were declared in another order, a call such as (1,
            ''' d, "A") would compare 1 against the wrong column and would not return the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' Rows.Find needs a primary key on the table and matches these three values
                ' against the key columns in key order. It returns Nothing when no row matches. It
                ' throws if there is no primary key or the key has a different number of columns.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function
            
            ''' <summary>
            ''' The override has to keep DataTable as its return type, so callers CType the result
            ''' back to this class to reach the typed members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema
                ' only, with no rows. The cached column fields belong to each instance and are not
                ' carried over.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
                ' Rebinds the clone's column fields to the clone's own columns. Without it every
                ' column accessor on the clone would return Nothing. Using this instance's fields
                ' instead would point at another table's columns.
                cln.InitVars
                ' The clone starts with no rows. Rows can be brought in afterwards with ImportRow
                ' or Merge, which keep each row's state.
                Return cln
            End Function
            
            ''' <summary>
            ''' Each call returns a new table that shares nothing with this instance.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy create their new table through this method. Returning
                ' the typed class keeps the CType in Clone from failing with an
                ' InvalidCastException.
                Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            End Function
            
            ''' <summary>
            ''' This must run after the columns exist and again on any copy built from the schema.
            ''' It only assigns references, so calling it twice does no harm.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name, and an unknown name yields Nothing rather than an
                ' error. Renaming a column in the schema without changing the matching string here
                ' leaves that field Nothing. The problem only shows later, when the column is
                ' used.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' The Columns lookup falls back to a case-insensitive match, so a name that
                ' differs from the schema only in letter case still binds here.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                ' Each assignment is independent of the others, so their order does not affect the
                ' result. Keeping them in the Add overload's order makes a missing or extra column
                ' easy to spot.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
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
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                ' UTFlagColumn returns this field. Removing this line would make that property
                ' return Nothing even though the column still exists in the table.
                Me.columnUTFlag = MyBase.Columns("UTFlag")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnFrequency = MyBase.Columns("Frequency")
                Me.columnDayCountBasis = MyBase.Columns("DayCountBasis")
                Me.columnFixedRate = MyBase.Columns("FixedRate")
                Me.columnValueYTM = MyBase.Columns("ValueYTM")
                Me.columnfRefPrice = MyBase.Columns("fRefPrice")
                Me.columnWSPrice = MyBase.Columns("WSPrice")
                Me.columnValCode = MyBase.Columns("ValCode")
                Me.columnFloatIndex = MyBase.Columns("FloatIndex")
                Me.columnSecFixedRate = MyBase.Columns("SecFixedRate")
                Me.columnSecFloatIndex = MyBase.Columns("SecFloatIndex")
                Me.columnSecondPrincipal = MyBase.Columns("SecondPrincipal")
                Me.columnDerType = MyBase.Columns("DerType")
                Me.columnSwapExRate = MyBase.Columns("SwapExRate")
                ' StockCurrency is bound last. After this line every column accessor on this
                ' instance returns a column, as long as each name above matched.
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
