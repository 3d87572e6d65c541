' Typed row accessors for two result tables in the DsProGenBo DataSet: each property reads or
' writes one cell through the DataRow indexer, using a DataColumn object held by the row's owning
' table, and casts the stored Object to a CLR type. The first row class wraps its String reads so
' that a DBNull cell raises StrongTypingException, and pairs several columns with Is…Null and
' Set…Null methods; callers test with Is…Null before reading and clear a cell with Set…Null. The
' second row class can only be built by its table through a DataRowBuilder, keeps the typed table
' in a field, and its getters cast directly with no wrapper, so a DBNull cell surfaces as a plain
' InvalidCastException. With Option Strict Off, each CType from Object goes through the Visual
' Basic runtime conversions rather than a strict unbox.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The cell is looked up by DataColumn reference, taken from the typed table field,
            ''' rather than by column name, so the indexer does no name search and is unaffected by
            ''' the column's ColumnName text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' The Try is needed because the Visual Basic conversion of a DBNull cell to
                    ' String throws InvalidCastException. The catch rethrows it as
                    ' StrongTypingException, keeping the original as the inner exception, and
                    ' every InvalidCastException from this cast gets the same "is DBNull" message.
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is joined at compile time from two literals split mid-word,
                        ' so a text search for the full table name in source will not find this
                        ' line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pLorvoVexPositionMstHstSelectMVFCByAsset"& _ 
                                "ClassDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer raises the table's ColumnChanging and
                    ' ColumnChanged events, and on a row already in a table it moves the row state
                    ' to Modified; the new value is not checked here beyond what the column itself
                    ' enforces.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same DBNull wrapping as StockName. Example: when the cell holds DBNull,
            ''' IsStockCurrencyNull returns True and this getter would throw StrongTypingException,
            ''' so test first and read only on False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' Under Option Strict Off, a non-null cell of another convertible type is
                        ' turned into its text rather than rejected, so a stored 5 would come back
                        ' as "5".
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pLorvoVexPositionMstHstSelectMVFCByAs"& _ 
                                "setClassDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After any non-null assignment, IsStockCurrencyNull returns False until
                    ' SetStockCurrencyNull is called.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the AccruedInterest cell of this table holds DBNull; the check uses the
            ''' same cached column object as the other accessors, so it always agrees with them
            ''' about which cell is meant.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Convert.DBNull is the same object as DBNull.Value, so IsAccruedInterestNull returns
            ''' True afterwards. Because the write goes through the indexer, it throws
            ''' NoNullAllowedException if the column has AllowDBNull set to False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Shares its column with SetAmortAccreationNull, so calling Set then Is returns True
            ''' until a new value is written into AmortAccreation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn)
            End Function
            
            ''' <summary>
            ''' Clears the AmortAccreation cell; like every setter here it raises the column-change
            ''' events and marks an attached row Modified.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Column names starting with a lower-case q are used exactly as the table defines
            ''' them; this test and SetqAssetClassNull must keep that spelling to bind to the
            ''' generated column property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qAssetClass; a later IsqAssetClassNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the StockName getter: True means a read would throw StrongTypingException,
            ''' False means the cast proceeds and returns the stored text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull in the StockName cell, which is the only way this class offers to clear
            ''' it and leave IsStockNameNull reporting True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the StockCurrency getter, checked against the same column object the
            ''' getter reads.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' Clears StockCurrency so a subsequent read throws StrongTypingException until a value
            ''' is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend limits construction to this assembly, so rows come from the table's row
            ''' factory with a builder rather than from callers. MyBase.New must run first because
            ''' the base constructor is what attaches the row to its table; Me.Table is not
            ''' available before it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast succeeds only when the builder belongs to a
                ' pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable. Caching it spares every
                ' property a recast of Me.Table.
                Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the first row class, this getter has no Try: a DBNull cell throws
            ''' InvalidCastException directly from CType. With Option Strict Off, a non-integer
            ''' number is rounded half to even, so a stored 2.5 would read as 2 and 3.5 as 4.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn),Integer)
                End Get
                Set
                    ' The Integer is boxed into Object for the indexer; if the column's storage
                    ' type differs, the DataRow converts it or throws ArgumentException when it
                    ' cannot.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so the getter has no way to return an absent value; a DBNull
            ''' cell throws InvalidCastException. Assigning Nothing to this property in Visual Basic
            ''' stores Date's default value, not DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull cell here throws InvalidCastException, not the StrongTypingException that
            ''' the first row class raises for its String columns, so error handling written for one
            ''' class does not catch the other's failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned exactly as stored; no trimming or case folding is applied, so comparisons
            ''' against other codes see any padding the source left in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Follows the HistoryDate pattern. Subtracting this from MaturityDate yields a
            ''' TimeSpan, and a difference of 365 days gives Days = 365; that holds only if neither
            ''' cell is DBNull, since either read would throw first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same direct Date cast as HistoryDate; no null guard is offered for this column in
            ''' this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A read on a DBNull cell fails the same way as the other Date columns, so a row
            ''' lacking this date cannot be read through this property at all.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String key returned as stored; with Option Strict Off a numeric cell would come back
            ''' as its text form rather than failing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same direct String cast; a DBNull cell throws InvalidCastException instead of
            ''' returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID is read as text, so comparisons are string comparisons: "10" sorts before
            ''' "9".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParcelIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-ten values exact, so 0.1 plus 0.2 gives exactly 0.3 here, unlike
            ''' the Double columns further down.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are separate cells with no link enforced by this class; writing
            ''' one leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read with the same direct Decimal cast; a DBNull cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Independent of CostFC; setting one does not recompute the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DevCostFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DevCostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as stored text; any set of allowed values is not checked here, so the
            ''' setter accepts any string the column allows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StatusColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BookValue and BookValue1Int are distinct columns, and despite the name the second is
            ''' typed Decimal, so fractional amounts are kept.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Decimal cast like BookValue; reading it on a DBNull cell throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BookValue1Int() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValue1IntColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BookValue1IntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each market value column is its own cell; MarketValueSC, MarketValueFC,
            ''' RefMarketValueFC and LastMarketValue are not derived from one another here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like the other amounts. Multiplying it by the Double ExchgRate makes Visual
            ''' Basic widen the Decimal, so 100.10 times 1.1 gives a Double near 110.11 rather than
            ''' an exact Decimal; wrap the result in CDec if a Decimal is needed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like MarketValueFC, with no coupling between the two cells.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RefMarketValueFC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RefMarketValueFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RefMarketValueFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Direct Decimal cast; a stored DBNull fails rather than reading as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LastMarketValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LastMarketValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed Double, not Decimal, so values such as 0.1 are held as binary approximations;
            ''' exact equality tests against a rate can fail by a tiny margin.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchgRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal amount whose companion DRGainsStock and CRGainsStock columns are text, so
            ''' the three are never combined arithmetically by this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed String although it sits beside amounts; with Option Strict Off, using it in
            ''' arithmetic converts it at run time and throws InvalidCastException if the text is
            ''' not numeric.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String like DRGainsStock; a DBNull cell throws InvalidCastException on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsStock() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsStockColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Mirrors UnrealisedGainsStock for its own column, with the same Decimal cast and
            ''' DBNull failure.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text counterpart to UnrealisedGainsExchg, handled like DRGainsStock.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same shape as CRGainsStock for the exchange columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRGainsExchg() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsExchgColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal total read straight from its cell; nothing here sums the per-row amounts
            ''' into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TIncome() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TIncomeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TIncomeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TRealisedGain and TRealisedGainFX are independent cells; writing one does not adjust
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGain() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same direct Decimal cast as TRealisedGain.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TRealisedGainFX() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainFXColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TRealisedGainFXColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Totals column stored separately from UnrealisedGainsStock; the class does not keep
            ''' the two in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsStock() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsStockColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Separate from UnrealisedGainsExchg in the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TUnrealisedGainsExchg() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsExchgColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.TUnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read with no null guard; a DBNull cell throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValGains() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValGainsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValGainsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double like ExchgRate; under Option Strict Off a Decimal cell would be converted to
            ''' Double on read instead of rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckValReturn() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CheckValReturnColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CheckValReturnColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double value; a Decimal divided by it yields a Double, so 10 divided by 4 gives 2.5
            ''' as a Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Ratio() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RatioColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RatioColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Direct Double cast; a DBNull cell cannot read as zero and throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PriceCurrColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM and ValueYTM are separate Double cells; nothing here computes one from
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Double cast and DBNull behaviour as PurchaseYTM.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValueYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same column name as in the first row class, but that class's IsAccruedInterestNull
            ''' and SetAccruedInterestNull act on their own table's column and cannot be used on
            ''' this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AccruedInterestColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column beside the AccruedInterest amount, with the same run-time conversion
            ''' risk as the other DR and CR strings.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like DRAccruedInt.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Named like the first class's AmortAccreation column but bound to this table's
            ''' column; a DBNull cell throws InvalidCastException here rather than being testable
            ''' through a guard method in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.AmortAccreationColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
