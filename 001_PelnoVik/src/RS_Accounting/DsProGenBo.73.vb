' Strongly typed row classes for result tables of the DsProGenBo dataset, each exposing table
' columns as typed properties over the base DataRow indexer. Every accessor uses a cached
' reference to the row's typed table to pick the DataColumn object. Reads convert the boxed cell
' with CType, and writes store the value back through the same indexer, so DataRow change tracking
' and column constraints apply as for any untyped write. Null handling differs from column to
' column. Some getters turn a DBNull read into a StrongTypingException and come with matching
' Is…Null and Set…Null methods, while others let the raw InvalidCastException escape and offer no
' null test. The two constructors shown cache the typed table reference right after the base
' DataRow constructor attaches the row to its table.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pPriceChangeCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the Alert cell of this pPriceChangeCheck row by storing DBNull.Value, the marker
        ''' that DataRow.IsNull tests for. On an attached row in the Unchanged state, this write
        ''' moves RowState to Modified, just like any other cell assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAlertNull()
            ' Indexing by the DataColumn object instead of by column name skips a name lookup and
            ' ties the write to this row's own table. tablepPriceChangeCheck must therefore
            ' already refer to the table that owns this row.
            Me(Me.tablepPriceChangeCheck.AlertColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetRebateAmtListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the table that owns this row, set once in the constructor. Every
        ''' accessor below reaches its DataColumn through it. It is the same object as Me.Table,
        ''' held with the typed class so the column properties can be used without a cast on each
        ''' access.
        ''' </summary>
        Private tablesp_GetRebateAmtList As sp_GetRebateAmtListDataTable
        
        ''' <summary>
        ''' Builds a row for sp_GetRebateAmtList from the DataRowBuilder that the table supplies.
        ''' Because the constructor is Friend, code outside this assembly cannot create rows
        ''' directly and has to go through the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor has to run first, because it attaches the row to the builder's
            ' table. Before that call Me.Table is not set, so the cast on the next line would have
            ' nothing to convert.
            MyBase.New(rb)
            ' If the builder belonged to a table of any other type, this CType would throw
            ' InvalidCastException and the row would never exist. Every successfully built row
            ' therefore has a non-null typed table reference.
            Me.tablesp_GetRebateAmtList = CType(Me.Table,sp_GetRebateAmtListDataTable)
        End Sub
        
        ''' <summary>
        ''' qStockCode is one of the columns that may hold DBNull. Callers should test
        ''' IsqStockCodeNull before reading it, or be ready to catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' The Try covers only the conversion. The only failure caught is a cast failure,
                ' which for a string column is what a DBNull cell produces.
                Try 
                    ' CType from Object to String fails with InvalidCastException when the cell
                    ' holds DBNull.Value, and that is the case the Catch below turns into a typed
                    ' error.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException and keeps the original cast error as the
                    ' inner exception. The message always blames DBNull, even though the catch
                    ' fires on any InvalidCastException from the conversion.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetRebateAmtList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes straight through the row indexer, so the table's DataColumn type and
                ' constraints decide whether the value is accepted. To store DBNull, use
                ' SetqStockCodeNull.
                Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike qStockCode, qFundCode has no Try block and no Is…Null or Set…Null pair. A DBNull
        ''' cell surfaces to the caller as a plain InvalidCastException instead of a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Direct CType with no guard: a reader of this row must already know that the
                ' qFundCode cell is filled.
                Return CType(Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetRebateAmtList.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RebateFeeRate allows DBNull. For example, after SetRebateFeeRateNull,
        ''' IsRebateFeeRateNull returns True and this getter throws StrongTypingException. After
        ''' assigning 0.0125D, the getter returns 0.0125D and the null test returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateFeeRate() As Decimal
            Get
                Try 
                    ' CType to Decimal converts the boxed cell value. DBNull.Value cannot be
                    ' converted and raises the InvalidCastException caught below.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception carries the original cast failure, which is useful when
                    ' the cell held something other than DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'sp_GetRebateAmtList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value replaces any DBNull in the cell, so IsRebateFeeRateNull turns
                ' False straight after this setter runs.
                Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueFC follows the unguarded pattern of qFundCode: there is no null test, and a
        ''' DBNull cell raises InvalidCastException from the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' The boxed cell is converted with CType to Decimal. When the cell is empty, the
                ' cast error reaches the caller unchanged.
                Return CType(Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_GetRebateAmtList.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RebateAmt follows the guarded pattern. A typical read is: If Not row.IsRebateAmtNull()
        ''' Then total += row.RebateAmt. Skipping the test on an empty cell raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RebateAmt() As Decimal
            Get
                Try 
                    ' Same Decimal conversion as RebateFeeRate. Only DBNull, or another value that
                    ' cannot be converted, ends up in the Catch.
                    Return CType(Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and the table, so an error log shows which of
                    ' the guarded columns was empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RebateAmt' in table 'sp_GetRebateAmtList' is DBNull.", e)
                End Try
            End Get
            Set
                ' A plain indexer write. The row's RowState changes exactly as it would for an
                ' untyped assignment.
                Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the qStockCode cell holds DBNull. This is the check to make before the
        ''' qStockCode getter to avoid its StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' DataRow.IsNull reads the row's current version, so on a deleted row it raises the
            ' same error as any other read of current values.
            Return Me.IsNull(Me.tablesp_GetRebateAmtList.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into qStockCode. This is the way to empty the cell, because the typed setter
        ''' only writes whatever value it is given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Convert.DBNull is the same singleton as DBNull.Value, which is the value IsNull
            ' checks for.
            Me(Me.tablesp_GetRebateAmtList.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for RebateFeeRate. It pairs with SetRebateFeeRateNull and guards the
        ''' RebateFeeRate getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRebateFeeRateNull() As Boolean
            ' Tests the current cell value for DBNull through the cached typed table's column
            ' object.
            Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn)
        End Function
        
        ''' <summary>
        ''' Empties RebateFeeRate. A later read of the property will throw StrongTypingException
        ''' until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRebateFeeRateNull()
            ' The write goes through the row indexer, so any AllowDBNull setting on the table's
            ' column is enforced here.
            Me(Me.tablesp_GetRebateAmtList.RebateFeeRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for RebateAmt. Use it before reading the RebateAmt property, which throws on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRebateAmtNull() As Boolean
            ' The result depends only on whether the current cell holds DBNull. A stored zero
            ' counts as not null.
            Return Me.IsNull(Me.tablesp_GetRebateAmtList.RebateAmtColumn)
        End Function
        
        ''' <summary>
        ''' Clears RebateAmt to DBNull, which is distinct from storing 0D: IsRebateAmtNull reports
        ''' True only after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRebateAmtNull()
            ' The same indexer write as the typed setter, but with the DBNull marker, and with the
            ' same effect on RowState.
            Me(Me.tablesp_GetRebateAmtList.RebateAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds a row for the pvLorvoVexPositionMstHstGetBidHoldingSelect table. It is Friend, so
        ''' rows come from the table's own row-creation path and not from outside callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table first. The cast on the
            ' next line needs Me.Table to be set.
            MyBase.New(rb)
            ' Caches the typed table for every accessor in this class. If the row's table is of
            ' any other type, this cast throws and construction stops.
            Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetBidHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' None of this class's properties guard against DBNull, and the class offers no null
        ''' tests. Reading any empty cell, such as this Integer flag, throws InvalidCastException
        ''' from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' CType to Integer converts the boxed cell value. A DBNull cell cannot be
                ' converted and the cast error goes straight to the caller.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column read with CType to Date. An empty cell fails in the same unguarded way as
        ''' the other properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is stored as a String. Together with HistoryDate and the other identifier
        ''' columns it describes the holding this row belongs to, but the row class itself enforces
        ''' no key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are independent Date cells. The row does
        ''' not check their order against each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a String identifier read and written without any conversion beyond CType to
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The money and amount columns from here on are Decimal, while ExchgRate, CheckValReturn,
        ''' Ratio, PriceCurr, PurchaseYTM and ValueYTM further down are Double. Mixing the two in
        ''' arithmetic needs an explicit conversion on the caller's side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate cells. The row does not derive one from the other; both
        ''' are filled and read as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is an unconstrained String here. Whatever values it may take are decided by
        ''' whatever fills the table, not by this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are two separate Decimal cells, each with its own column.
        ''' Writing one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC, MarketValueFC, RefMarketValueFC and LastMarketValue are read as stored.
        ''' No value is recalculated when another one changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is a Double, unlike the Decimal amounts around it. For example, multiplying
        ''' CostFC by it needs CType(row.ExchgRate, Decimal) or a Double result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStock is a Decimal amount, and the DRGainsStock and CRGainsStock String
        ''' cells that follow it are stored in separate columns. The row keeps no link between the
        ''' amount and those strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String column, read with CType to String. An empty cell throws InvalidCastException,
        ''' because no null test exists for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg mirrors UnrealisedGainsStock: a Decimal amount followed by its own
        ''' DRGainsExchg and CRGainsExchg String columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The T-prefixed Decimal columns from TIncome to TUnrealisedGainsExchg are separate cells.
        ''' None of them is summed or derived inside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a plain Decimal cell, and CheckValReturn and Ratio after it are Double. All
        ''' three are simply read and written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn is a Double. Comparing it for exact equality after a round trip through
        ''' Decimal values may not match, because the two types store fractions differently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CheckValReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr, PurchaseYTM and ValueYTM are Double cells. Their setters store the Double
        ''' through the indexer, and the column's DataType governs any conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PriceCurrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is a Decimal, followed by the DRAccruedInt and CRAccruedInt String
        ''' columns, the same layout as the gains columns above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last column accessor. Like every property in this class, it throws
        ''' InvalidCastException on a DBNull cell and writes its value straight through the row
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn),String)
            End Get
            Set
                ' Setting a value on an attached Unchanged row marks it Modified, which decides
                ' whether a later DataAdapter update sends the row.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CRAccruedIntColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
