' Gives typed access to one table of the DsProGenBo DataSet, one column property for each of the
' 39 columns that InitVars binds, from position data such as dates, fund and stock codes, through
' cost, book and market values, to rates and swap fields. InitVars looks each column up by name
' and caches it in a field, and every column property simply returns that field, so InitVars must
' have run on a table whose columns already exist before those properties give anything but
' Nothing. Rows go in through the two Add overloads, come back by position through Item or by the
' three-part key through FindByqMasterFlagHistoryDateqMasterID, and Clone reruns InitVars so a
' copy's properties point at its own columns. Option Strict Off allows implicit narrowing and late
' binding throughout, while Option Explicit On still forces every variable to be declared.
Option Strict Off
Option Explicit On


Namespace RS_SysaVel

    Partial Public Class DsProGenBo
        Inherits DataSet

        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)

            ''' <summary>
            ''' Each column property returns the field that InitVars cached rather than searching
            ''' Columns by name on every call, so it stays Nothing if InitVars has not run or found
            ''' no column called PurchaseDate. PurchaseDate is the fifth value in the array built by
            ''' the value-taking Add overload, which supplies it as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property

            ''' <summary>
            ''' MarketValueDate sits sixth in the Add overload's value array and in InitVars, so the
            ''' two lists must keep the same order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property

            ''' <summary>
            ''' MaturityDate is the seventh positional value; moving it in either list would shift
            ''' every later value into the wrong column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property

            ''' <summary>
            ''' qFundCode is eighth in the value array and arrives as a String; it is not part of
            ''' the key that Find searches on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property

            ''' <summary>
            ''' FundName is ninth; the Add overload passes it as a String next to qFundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property

            ''' <summary>
            ''' qStockCode is tenth in positional order and arrives as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            ''' <summary>
            ''' UnitFaceValue is eleventh and is the first of the Decimal values that Add passes,
            ''' which run up to AccruedInterest at twentieth, apart from Status.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property

            ''' <summary>
            ''' CostSC is twelfth in the value array, supplied as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property

            ''' <summary>
            ''' CostFC is thirteenth, directly after CostSC, also as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property

            ''' <summary>
            ''' Status is fourteenth and arrives as a String in the middle of the Decimal run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property

            ''' <summary>
            ''' BookValue is fifteenth, supplied as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property

            ''' <summary>
            ''' BookValue1Int is sixteenth; its name stands as given and Add treats it as a Decimal
            ''' like BookValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property

            ''' <summary>
            ''' MarketValueSC is seventeenth in positional order, as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property

            ''' <summary>
            ''' MarketValueFC is eighteenth, as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property

            ''' <summary>
            ''' LastMarketValue is nineteenth, as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property

            ''' <summary>
            ''' AccruedInterest is twentieth and closes the run of Decimal values that began with
            ''' UnitFaceValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property

            ''' <summary>
            ''' LCD is twenty-first and is passed as a Date; because Date is a value type, the Add
            ''' overload cannot leave it empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property

            ''' <summary>
            ''' NCD is twenty-second, also passed as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property

            ''' <summary>
            ''' UTFlag is twenty-third and is the only Short parameter of the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property

            ''' <summary>
            ''' PurchaseYTM is twenty-fourth and is the first of the Double values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property

            ''' <summary>
            ''' PriceCurr is twenty-fifth, supplied as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property

            ''' <summary>
            ''' Frequency is twenty-sixth and arrives as an Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property

            ''' <summary>
            ''' DayCountBasis is twenty-seventh and arrives as an Integer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property

            ''' <summary>
            ''' FixedRate is twenty-eighth, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property

            ''' <summary>
            ''' ValueYTM is twenty-ninth, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property

            ''' <summary>
            ''' fRefPrice is thirtieth in the value array, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property

            ''' <summary>
            ''' WSPrice is thirty-first, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property WSPriceColumn() As DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property

            ''' <summary>
            ''' ValCode is thirty-second and arrives as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property

            ''' <summary>
            ''' FloatIndex is thirty-third and arrives as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property FloatIndexColumn() As DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property

            ''' <summary>
            ''' SecFixedRate is thirty-fourth, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecFixedRateColumn() As DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property

            ''' <summary>
            ''' SecFloatIndex is thirty-fifth and arrives as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property

            ''' <summary>
            ''' SecondPrincipal is thirty-sixth and is the only Decimal after AccruedInterest.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property

            ''' <summary>
            ''' DerType is thirty-seventh and arrives as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property

            ''' <summary>
            ''' SwapExRate is thirty-eighth, passed as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SwapExRateColumn() As DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property

            ''' <summary>
            ''' StockCurrency is the thirty-ninth and last value in both the Add array and InitVars,
            ''' so a new column added after it must be appended to both lists in the same place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property

            ''' <summary>
            ''' Browsable(False) keeps Count out of design-time property grids, where it would
            ''' otherwise appear as an ordinary table property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Global.System.ComponentModel.Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still holds rows that are marked Deleted until AcceptChanges removes
                    ' them, so this count includes them.
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' Item is the Default property, so table(i) returns the typed row at index i of Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    ' An index outside 0 to Count - 1 makes Rows throw, and CType throws if the
                    ' stored row is not of the typed row class.
                    Return CType(Me.Rows(index), pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                End Get
            End Property

            ''' <summary>
            ''' All four row events share one handler delegate type, so a single method can
            ''' subscribe to changing, changed, deleting and deleted alike.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler

            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler

            ''' <summary>
            ''' Adds a row that the caller has already filled in, normally one made by this table's
            ''' NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Rows.Add throws if the row already belongs to a table, and it also throws if the
                ' row breaks a constraint such as a duplicate primary key, in which case the row
                ' is left out.
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Builds and adds a row in one call from 39 positional values; for example,
            ''' qMasterFlag 1 ends up in the first column and StockCurrency in the thirty-ninth, and
            ''' every value-type parameter prevents that column from being left empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal ParcelID As String, ByVal qMasterID As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal FundName As String, ByVal qStockCode As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal AccruedInterest As Decimal, ByVal LCD As Date, ByVal NCD As Date, ByVal UTFlag As Short, ByVal PurchaseYTM As Double, ByVal PriceCurr As Double, ByVal Frequency As Integer, ByVal DayCountBasis As Integer, ByVal FixedRate As Double, ByVal ValueYTM As Double, ByVal fRefPrice As Double, ByVal WSPrice As Double, ByVal ValCode As String, ByVal FloatIndex As String, ByVal SecFixedRate As Double, ByVal SecFloatIndex As String, ByVal SecondPrincipal As Decimal, ByVal DerType As String, ByVal SwapExRate As Double, ByVal StockCurrency As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' NewRow gives a detached row that already has this table's schema, so setting its
                ' ItemArray cannot affect any other row.
                Dim rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow = CType(Me.NewRow, pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' The array order has to follow the table's column order exactly, because
                ' ItemArray assigns by position and not by name.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, Frequency, DayCountBasis, FixedRate, ValueYTM, fRefPrice, WSPrice, ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal, DerType, SwapExRate, StockCurrency}
                ' Each element goes into the column at the same index; if a value cannot be
                ' converted to its column's type, the assignment throws before the row is added.
                rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow.ItemArray = columnValuesArray
                ' Constraints, including the primary key, are checked only at this point, so a
                ' duplicate key fails here and not during ItemArray.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' Returns the row that is now attached, so the caller can go on editing it or keep
                ' a reference to it.
                Return rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            End Function

            ''' <summary>
            ''' Finds a row by its three-part primary key in the order qMasterFlag, HistoryDate,
            ''' qMasterID; ParcelID is not part of the key even though it lies between HistoryDate
            ''' and qMasterID in column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                ' Rows.Find returns Nothing when no row matches, for example Find(1, someDate,
                ' "A") on an empty table, and it throws if the table has no primary key or the key
                ' does not have exactly three columns.
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}), _
                            pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function

            ''' <summary>
            ''' Returns a copy of the table's structure without its rows, typed as this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the columns and constraints, so the new table has its own
                ' DataColumn objects with the same names.
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = CType(MyBase.Clone, pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
                ' Without this call the copy's cached column fields would not point at the copy's
                ' own columns, and every column property on it would return Nothing.
                cln.InitVars()
                Return cln
            End Function

            ''' <summary>
            ''' The DataTable base class calls CreateInstance when it needs a new table of the same
            ''' kind, as in Clone, which is why the cast in Clone succeeds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returns an empty table; Clone then fills in the schema and rebinds the columns
                ' through InitVars.
                Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            End Function

            ''' <summary>
            ''' Binds each cached column field to the column of the same name in the current Columns
            ''' collection, and has to run again whenever that collection is rebuilt, as Clone does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                ' A name lookup on Columns returns Nothing when no such column exists, so a
                ' misspelt or renamed column leaves its field and property as Nothing instead of
                ' throwing.
                Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
                ' HistoryDate is the second key column used by
                ' FindByqMasterFlagHistoryDateqMasterID, right after qMasterFlag.
                Me.columnHistoryDate = MyBase.Columns("HistoryDate")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                ' qMasterID is the third and last key column, which is why Find passes it in the
                ' third position.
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
                ' StockCurrency is the last of 39 bindings, in the same order as the Add
                ' overload's value array.
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub

        End Class

    End Class

End Namespace
