Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionSettMasterDetailSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members when Just My Code is on.
        ''' A cast failure inside an accessor is then reported at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Rows are only created through a DataRowBuilder, which the owning table supplies from
            ' NewRow or while loading data. This constructor is Friend, so code outside the
            ' assembly cannot call it.
            MyBase.New(rb)
            ' The cast requires the builder to come from a
            ' pLorvoVexPositionSettMasterDetailSelectDataTable. A row built by any other table type
            ' fails here with InvalidCastException.
            Me.tablepLorvoVexPositionSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionSettMasterDetailSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' qSettleID reads and writes through the DataColumn object cached on the owning table
        ''' instead of a column name, so no name lookup happens on each access. Indexing with a
        ''' column that belongs to another table raises ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                ' None of this row's getters guard against DBNull. Reading a column that holds
                ' DBNull raises InvalidCastException from CType itself, not StrongTypingException.
                ' Callers must check the row's IsNull for that DataColumn first when a value may
                ' be missing.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn),String)
            End Get
            Set
                ' Assigning through the DataColumn raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified. Inside BeginEdit
                ' the value stays proposed until EndEdit, and a read-only column throws
                ' ReadOnlyException.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other accessors, this property holds no value of its own. It is a typed view
        ''' over the row's record, so a read reflects the latest assignment, including one made
        ''' through the untyped indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' Indexing by DataColumn reads the default version, which is the proposed value
                ' while the row is being edited. Once the row is deleted, this read throws
                ' DeletedRowInaccessibleException.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn),String)
            End Get
            Set
                ' The setter boxes the String to Object, and the DataColumn converts it to the
                ' column's DataType. A value the column cannot store raises ArgumentException from
                ' this line.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The returned Date keeps its time of day. Comparing two settlement dates with = treats
        ''' midnight and 09:30 on the same day as different, so compare their .Date parts when only
        ''' the day matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' A DBNull settlement date fails the cast here rather than coming back as
                ' Date.MinValue or Nothing.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn),Date)
            End Get
            Set
                ' Assigning Nothing to this Date property stores Date.MinValue, the Visual Basic
                ' default for Date. Nothing therefore cannot be used here to mark the settlement
                ' date as missing.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the scale it was stored with. 1234.5D and 1234.50D compare equal but print
        ''' as 1234.5 and 1234.50, so display code should fix the number of places itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                ' A DBNull amount throws instead of reading as zero, so an unset SettleAmt is
                ' never silently treated as 0.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn),Decimal)
            End Get
            Set
                ' Nothing assigned to SettleAmt becomes 0D. An amount copied from an uninitialised
                ' Decimal therefore reads back as a real zero rather than as missing.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The code comes back exactly as stored, with no trimming or case folding. "ABC " and
        ''' "ABC" are different values to any comparison made on the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' CType from Object to String uses the Visual Basic runtime conversion rather than
                ' a plain cast. A stored non-String value would be turned into its text instead of
                ' failing.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn),String)
            End Get
            Set
                ' Assigning the value that is already stored still raises the column events.
                ' Outside BeginEdit it still moves an Unchanged row to Modified, so compare first
                ' if unchanged rows must stay Unchanged.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The account is kept as text, so leading zeros and separators survive as stored. Nothing
        ''' in this accessor checks its format or length.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                ' A read made from a ColumnChanging handler for this column still sees the old
                ' value, because that event fires before the new value is applied.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                ' If a ColumnChanging handler replaces e.ProposedValue, the row stores the
                ' replacement, not the value passed to this setter.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The row holds only the code itself. Nothing here resolves qCPCode to anything else, so
        ''' any lookup based on it is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' A read inside a ColumnChanged handler for this column returns the new value,
                ' since ColumnChanged fires after the assignment is applied.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                ' Outside BeginEdit, the edit ends inside this assignment. When the DataSet
                ' enforces constraints, a unique or foreign-key violation on this column therefore
                ' surfaces here as an exception, not at a later save.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this accessor fills in KeyInBy. Whichever code creates or edits the row has
        ''' to assign it explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Because the getter does not catch the cast failure, a DBNull in KeyInBy reaches
                ' the caller as an exception whose message does not name the column.
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No time-zone conversion happens here. The Date comes back as the DataColumn holds it,
        ''' Kind included, so this accessor does not reconcile local and UTC values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn),Date)
            End Get
            Set
                ' A Date passed in with a time part is stored with that time. To record only the
                ' day, pass value.Date.
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any branching on qTrnCode is done by callers. An unexpected code passes through this
        ''' property unchecked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccDate is independent of SettleDate and KeyInDate. The row keeps no ordering among the
        ''' three, so an AccDate earlier than SettleDate is accepted as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.AccDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodExchangeCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Unlike the other two row classes here, this one is not declared Partial. Members cannot
        ''' be added to it from a separate file; they would have to go in this declaration.
        ''' </summary>
        Private tablesp_EodExchangeCheck As sp_EodExchangeCheckDataTable
        
        ''' <summary>
        ''' The constructor runs once per row. The table cast below is therefore paid once and
        ''' reused by every accessor and by each Is...Null and Set...Null method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first: it binds the row to its table through the builder, and
            ' Me.Table only refers to that table after it returns.
            MyBase.New(rb)
            ' Every accessor in this row relies on this cached table; the cast fails unless the
            ' row was built by an sp_EodExchangeCheckDataTable.
            Me.tablesp_EodExchangeCheck = CType(Me.Table,sp_EodExchangeCheckDataTable)
        End Sub
        
        ''' <summary>
        ''' FundCurrency and StockCurrency are separate columns. Nothing in this row compares them,
        ''' so any check that the two currencies match or differ belongs to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCurrency() As String
            Get
                ' Any column of this row may hold DBNull. The Try turns the InvalidCastException
                ' that CType raises on DBNull into a StrongTypingException naming the column and
                ' table. Check IsFundCurrencyNull before reading rather than relying on the
                ' exception.
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated, and the original is kept as
                    ' InnerException. Any other exception from the read passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning FundCurrency after SetFundCurrencyNull makes IsFundCurrencyNull return
                ' False again and lets the getter succeed. There is no separate flag to reset.
                Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency is guarded the same way as FundCurrency, but each column must be tested
        ''' with its own Is...Null method. A present FundCurrency says nothing about StockCurrency.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and the table. The caller can tell which of
                    ' this row's five guarded getters failed without inspecting the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PassFlag reads back exactly the Integer stored. This class gives no meaning or range to
        ''' its values, so checks such as PassFlag = 1 live in the callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' A missing PassFlag throws rather than reading as 0. That keeps a cleared
                    ' flag distinguishable from a stored zero through IsPassFlagNull.
                    Return CType(Me(Me.tablesp_EodExchangeCheck.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0, not DBNull, because Nothing converts to the Integer
                ' default. Use SetPassFlagNull to clear the flag so that IsPassFlagNull reports
                ' True.
                Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message is free text, returned unaltered. Its length and content are not checked here,
        ''' so display code must cope with long or multi-line text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodExchangeCheck.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FXSource is a Short, so it holds -32768 to 32767. Under Option Strict Off, passing an
        ''' Integer such as 40000 converts implicitly and, with the default overflow checking,
        ''' throws OverflowException at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FXSource() As Short
            Get
                Try 
                    ' CType from Object to Short returns the stored Int16 without widening, so the
                    ' value read equals the one written.
                    Return CType(Me(Me.tablesp_EodExchangeCheck.FXSourceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FXSource' in table 'sp_EodExchangeCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull examines the row's default version, which is the proposed value during BeginEdit.
        ''' After SetFundCurrencyNull inside an edit, this returns True even before EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCurrencyNull() As Boolean
            ' This is the only way to learn that FundCurrency is missing without catching an
            ' exception.
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.FundCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clearing goes through the row indexer. It raises the same column events and row-state
        ''' change as an ordinary assignment and fails the same way on a read-only column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCurrencyNull()
            ' Clearing stores DBNull.Value, not Nothing or an empty string. Afterwards
            ' IsFundCurrencyNull returns True, and the FundCurrency getter throws until a new
            ' value is assigned.
            Me(Me.tablesp_EodExchangeCheck.FundCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null test covers one column. A row can have StockCurrency missing while
        ''' FundCurrency is present, so a comparison of the two needs both tests first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Calling this on a column that already holds DBNull still counts as an assignment and can
        ''' mark an Unchanged row Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablesp_EodExchangeCheck.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsPassFlagNull is the only test here that separates a missing flag from a stored 0,
        ''' which the Integer getter alone cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' After SetPassFlagNull, the PassFlag getter throws StrongTypingException until a value is
        ''' assigned. A loop that reads the flag across rows must test IsPassFlagNull on each row
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodExchangeCheck.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsMessageNull returns False for an empty string. A row whose Message is "" therefore
        ''' counts as having a message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Use SetMessageNull, not an empty string, when the row should read as having no message.
        ''' Only DBNull makes IsMessageNull return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodExchangeCheck.MessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test IsFXSourceNull before reading FXSource. A Short default of 0 never stands in for a
        ''' missing value here; the getter throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFXSourceNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodExchangeCheck.FXSourceColumn)
        End Function
        
        ''' <summary>
        ''' Clearing FXSource leaves the two currency columns as they are. Each nullable column is
        ''' cleared on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFXSourceNull()
            Me(Me.tablesp_EodExchangeCheck.FXSourceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table cached by the constructor. It is not reassigned anywhere in this class, and
        ''' every accessor reaches its DataColumn through it.
        ''' </summary>
        Private tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the row was built by a
            ' pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable. Every accessor below depends
            ' on the field it sets.
            Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding = CType(Me.Table,pvLorvoVexPositionMstHstSelectCurrentUTFHoldingDataTable)
        End Sub
        
        ''' <summary>
        ''' qMasterFlag is returned as stored. Grouping or filtering rows by it is left to the
        ''' caller, for example through DataTable.Select on the owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Both the integer flag and the dates of this row throw InvalidCastException on
                ' DBNull, so a missing value is never read as 0 or as a default date.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                ' Nothing assigned here stores 0, the Integer default. This property cannot store
                ' DBNull in the column.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are independent columns. The
        ''' row does not check their order, so a MaturityDate before PurchaseDate is stored as
        ''' given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.HistoryDateColumn),Date)
            End Get
            Set
                ' A Date with a time part keeps that time. Rows meant to share a HistoryDate match
                ' on = only if their times match too.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is returned as stored text. Nothing here links it to qMasterFlag or checks
        ''' that it is unique within the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The accessor does not normalise case or spacing, so "ab" and "AB" reach the caller as
        ''' different product types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To test for a missing PurchaseDate without catching an exception, call the row's IsNull
        ''' with the table's PurchaseDateColumn before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate is separate from the market-value amounts. Updating MarketValueSC or
        ''' MarketValueFC does not touch this date, so callers must keep the date and amounts in
        ''' step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing assigned to MaturityDate stores Date.MinValue, which IsNull reports as present.
        ''' Only DBNull.Value written through the indexer makes the column read as missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same name as qFundCode on the settlement row, but it uses a different
        ''' DataColumn of a different table. The two row types share no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is returned as stored. Nothing in this accessor checks it against qFundCode
        ''' or ParcelID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is text, so an identifier such as 007 keeps its leading zeros. Comparing parcel
        ''' IDs numerically needs an explicit conversion by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    ' UnitFaceValue is the only column in this row whose getter reports DBNull as
                    ' StrongTypingException. Every other getter here surfaces a bare
                    ' InvalidCastException when its column holds DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two literals join into the full table name
                    ' 'pvLorvoVexPositionMstHstSelectCurrentUTFHolding'. The split is only for line
                    ' length, so any edit must keep both halves together.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'pvLorvoVexPositionMstHstSelectCurrentUTFHo"& _ 
                            "lding' is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing assigned to UnitFaceValue stores 0D, which the getter then returns
                ' normally. A zero face value and a missing one can be told apart only through
                ' IsNull on UnitFaceValueColumn.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' Cost, book value, market value and gains are Decimal, which keeps cent amounts
                ' exact when summed across holdings. For example, adding 0.10D ten times gives
                ' exactly 1.00, where the same sum in Double would not.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostSCColumn),Decimal)
            End Get
            Set
                ' CostSC and CostFC are stored separately, and neither is derived from the other
                ' here. Updating one leaves the other and DevCostFC unchanged.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is read as stored. The row does not compute it from CostFC or any rate, so it
        ''' changes only when assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text with no allowed-value check here. Any string the column accepts is
        ''' stored and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are separate Decimal columns. This class keeps no relation
        ''' between them, and each carries whatever rounding its stored value has.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC and MarketValueFC are both stored, not computed from each other or from
        ''' ExchgRate. Changing one does not change the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC and LastMarketValue are further stored amounts. No market-value
        ''' property reads another, so their values agree only if the code that fills the row makes
        ''' them agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.LastMarketValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is Double, while every amount in this row is Decimal. In Visual Basic,
                ' Decimal combined with Double yields Double, so a product such as MarketValueFC *
                ' ExchgRate loses Decimal exactness. For example, 1000.10D * 3.5R gives a Double
                ' near 3500.35 rather than exactly 3500.350. Converting the rate with CDec before
                ' multiplying keeps the result Decimal.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExchgRateColumn),Double)
            End Get
            Set
                ' The rate is stored as a binary Double. A rate such as 0.1 is held as the nearest
                ' Double and reads back as that value, not as an exact decimal fraction.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.ExchgRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' Unrealised gains are read as stored. This row derives nothing from cost or
                ' market value, so changing either of those properties does not update this one.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock and CRGainsStock are String columns, not amounts. Adding them to
        ''' UnrealisedGainsStock would require parsing them first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.DRGainsStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg is stored separately from UnrealisedGainsStock, and the row does
        ''' not add them. The caller computes any total, e.g. 150.25D + (-20.10D) = 130.15D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentUTFHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
