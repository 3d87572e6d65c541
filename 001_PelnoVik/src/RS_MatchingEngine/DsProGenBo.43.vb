' Gives typed access to a DataTable of holding rows inside the DsProGenBo DataSet, where each row
' carries 39 values, from qMasterFlag through StockCurrency. InitVars looks up each DataColumn by
' name in the table's Columns collection and caches it in a field, and the typed column properties
' hand back those cached fields. Rows enter through the two Add overloads, are read back by index
' or found by the key qMasterFlag, HistoryDate and qMasterID, and Count reports how many there
' are. Clone and CreateInstance keep copies of the table in this typed class, and Clone re-runs
' InitVars so the copy's cached fields point at the copy's own columns. InitVars has to run once
' the columns exist; until it does, every column property returns Nothing.
Imports System.ComponentModel

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Inherits TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            
            ''' <summary>
            ''' Returns the cached PurchaseDate column rather than looking it up by name on each
            ''' call. The field is set only in InitVars, so a table whose InitVars has not run yet,
            ''' or whose columns lack that name, yields Nothing here. The long Add overload fills
            ''' this column from its 5th argument, a Date, at array index 4.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseDateColumn() As DataColumn
                Get
                    Return Me.columnPurchaseDate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. The long Add overload fills it from its 6th argument, a Date, so
            ''' this column has to sit at ordinal 5 for the positional ItemArray write to land here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueDateColumn() As DataColumn
                Get
                    Return Me.columnMarketValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. The long Add overload fills it from its 7th argument, a Date, at
            ''' ordinal 6.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled by the long Add overload from its 8th argument, a String,
            ''' at ordinal 7. A Nothing argument leaves the value that NewRow gave the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 9th Add argument, a String, at ordinal 8.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 10th Add argument, a String, at ordinal 9.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 11th Add argument, a Decimal, at ordinal 10.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 12th Add argument, a Decimal, at ordinal 11.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 13th Add argument, a Decimal, at ordinal 12.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 14th Add argument, a String, at ordinal 13.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 15th Add argument, a Decimal, at ordinal 14.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValueColumn() As DataColumn
                Get
                    Return Me.columnBookValue
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 16th Add argument, a Decimal, at ordinal 15.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BookValue1IntColumn() As DataColumn
                Get
                    Return Me.columnBookValue1Int
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 17th Add argument, a Decimal, at ordinal 16.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueSCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueSC
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 18th Add argument, a Decimal, at ordinal 17.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MarketValueFCColumn() As DataColumn
                Get
                    Return Me.columnMarketValueFC
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 19th Add argument, a Decimal, at ordinal 18.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 20th Add argument, a Decimal, at ordinal 19.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 21st Add argument, a Date, at ordinal 20.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 22nd Add argument, a Date, at ordinal 21.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 23rd Add argument, a Short, at ordinal 22.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UTFlagColumn() As DataColumn
                Get
                    Return Me.columnUTFlag
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 24th Add argument, a Double, at ordinal 23.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PurchaseYTMColumn() As DataColumn
                Get
                    Return Me.columnPurchaseYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 25th Add argument, a Double, at ordinal 24.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PriceCurrColumn() As DataColumn
                Get
                    Return Me.columnPriceCurr
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 26th Add argument, an Integer, at ordinal 25.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FrequencyColumn() As DataColumn
                Get
                    Return Me.columnFrequency
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 27th Add argument, an Integer, at ordinal 26.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DayCountBasisColumn() As DataColumn
                Get
                    Return Me.columnDayCountBasis
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 28th Add argument, a Double, at ordinal 27.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FixedRateColumn() As DataColumn
                Get
                    Return Me.columnFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 29th Add argument, a Double, at ordinal 28.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueYTMColumn() As DataColumn
                Get
                    Return Me.columnValueYTM
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 30th Add argument, a Double, at ordinal 29.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fRefPriceColumn() As DataColumn
                Get
                    Return Me.columnfRefPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 31st Add argument, a Double, at ordinal 30.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WSPriceColumn() As DataColumn
                Get
                    Return Me.columnWSPrice
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 32nd Add argument, a String, at ordinal 31.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValCodeColumn() As DataColumn
                Get
                    Return Me.columnValCode
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 33rd Add argument, a String, at ordinal 32.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FloatIndexColumn() As DataColumn
                Get
                    Return Me.columnFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 34th Add argument, a Double, at ordinal 33.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFixedRateColumn() As DataColumn
                Get
                    Return Me.columnSecFixedRate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 35th Add argument, a String, at ordinal 34.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnSecFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 36th Add argument, a Decimal, at ordinal 35.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecondPrincipalColumn() As DataColumn
                Get
                    Return Me.columnSecondPrincipal
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 37th Add argument, a String, at ordinal 36.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeColumn() As DataColumn
                Get
                    Return Me.columnDerType
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 38th Add argument, a Double, at ordinal 37.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SwapExRateColumn() As DataColumn
                Get
                    Return Me.columnSwapExRate
                End Get
            End Property
            
            ''' <summary>
            ''' Cached by InitVars. Filled from the 39th and last Add argument, a String, at ordinal
            ''' 38. This is why the value array in Add holds exactly 39 elements.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            ''' <summary>
            ''' Passes through Rows.Count, so rows marked Deleted but not yet accepted are still
            ''' counted until AcceptChanges removes them. Browsable(False) keeps the property out of
            ''' designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(False)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Reads the row at a zero-based position in Rows and casts it to the typed row class.
            ''' An index below 0 or at or above Count throws, and the cast assumes the stored row is
            ''' of this typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    Return CType(Me.Rows(index),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four row events share one handler type, so a single handler method can serve
            ''' Changing, Changed, Deleting and Deleted alike. Callers attach with AddHandler or
            ''' WithEvents.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that already exists to Rows. The row should come from this table's
            ''' NewRow. Adding a row that belongs to another table, or the same row twice, throws,
            ''' and a duplicate key raises a constraint error from Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call, then returns it in the Added state.
            ''' NewRow makes a detached row carrying the column defaults. The 39 arguments are then
            ''' copied by position through ItemArray, and only after that is the row added, so key
            ''' and constraint checks run once against the complete row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                Dim rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                ' ItemArray is positional: element i goes to the column at ordinal i, so this list
                ' must follow the table's column order exactly. Swapping two entries, or
                ' reordering the columns, silently puts values in the wrong fields. A value that
                ' cannot be converted to its column's type makes the assignment throw, and a
                ' String left as Nothing is skipped, keeping the column's default.
                Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, PriceCurr, Frequency, DayCountBasis, FixedRate, ValueYTM, fRefPrice, WSPrice, ValCode, FloatIndex, SecFixedRate, SecFloatIndex, SecondPrincipal, DerType, SwapExRate, StockCurrency}
                rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow.ItemArray = columnValuesArray
                ' Adding the row is the step that enforces the table's constraints, so a duplicate
                ' of the key (qMasterFlag, HistoryDate, qMasterID) fails here rather than at the
                ' ItemArray assignment.
                Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
                Return rowpvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key through Rows.Find, passing the three values in the
            ''' order qMasterFlag, HistoryDate, qMasterID, which must match the key's column order.
            ''' For example, flag 1, a date and ID "A" return the matching row, or Nothing when no
            ''' row has that key. Rows.Find throws when the table has no primary key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema only, with no rows. MyBase.Clone builds the new instance through
            ''' CreateInstance, which is why the cast to the typed table succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable)
                ' The copy's cached column fields have to be rebound to its own Columns. If this
                ' step were skipped, every column property on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base class calls this whenever it needs a fresh empty table of the
            ''' same kind, for example inside Clone. Returning this typed class keeps the cast in
            ''' Clone valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn by name from the table's Columns collection. It has to run
            ''' after the columns exist and again on every clone. A name missing from Columns stores
            ''' Nothing, and that name's property then returns Nothing with no error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
