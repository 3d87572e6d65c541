Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoUTFProcessSequenceCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors while Just My Code is
        ''' on. A cast failure inside them is therefore reported at the caller's line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sequence() As Integer
            Get
                ' Reading Sequence when its column holds DBNull throws InvalidCastException rather
                ' than returning 0, because CType cannot convert DBNull to Integer. The same holds
                ' for every getter in this file, whatever its type.
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.SequenceColumn),Integer)
            End Get
            Set
                ' Writes go through the DataRow indexer. It raises the table's ColumnChanging and
                ' ColumnChanged events and marks an Unchanged row as Modified. It also applies the
                ' column's own rules, so a ReadOnly column throws ReadOnlyException here.
                Me(Me.tableBoUTFProcessSequenceCalsavo.SequenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy reads and writes through the column object that the table holds, not through a
        ''' column name. Renaming that column's ColumnName therefore leaves this property working.
        ''' Handing the DataRow indexer a column that belongs to another table would throw
        ''' ArgumentException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' On a row whose RowState is Deleted, this read throws
                ' DeletedRowInaccessibleException, because the indexer reads the current version
                ' and a deleted row has none. The overload of the indexer that takes
                ' DataRowVersion.Original still returns the removed value.
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.KeyInByColumn),String)
            End Get
            Set
                ' Between BeginEdit and EndEdit this write goes into the row's proposed version,
                ' and the getter above returns that proposed value. The current version stays as
                ' it was until EndEdit commits the change or CancelEdit drops it.
                Me(Me.tableBoUTFProcessSequenceCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a full Date that includes the time of day. Two rows keyed in seconds apart
        ''' therefore compare unequal with =, so compare their KeyInDate.Date values when only the
        ''' day matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                ' The setter neither fills nor adjusts the value. Whatever Date the caller passes,
                ' Date.MinValue included, is written as it is.
                Me(Me.tableBoUTFProcessSequenceCalsavo.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoUTFProcessGrpCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' One row of BoUTFProcessGrpCalsavoDataTable, with two dates, a cycle counter and a flag.
        ''' Every property maps to one column of that table, and none of them accepts DBNull on
        ''' read.
        ''' </summary>
        Private tableBoUTFProcessGrpCalsavo As BoUTFProcessGrpCalsavoDataTable
        
        ''' <summary>
        ''' This constructor is Friend and needs a DataRowBuilder, so code outside the assembly gets
        ''' new rows from the table's NewRow instead of New. A row made that way stays detached
        ''' until it is added to the table's Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the builder's table, and only after it has run
            ' does Me.Table return that table for the cast below. VB also requires the MyBase.New
            ' call to be the constructor's first statement.
            MyBase.New(rb)
            ' The cast succeeds only when the row was built by a BoUTFProcessGrpCalsavoDataTable. A
            ' row from any other table makes it throw InvalidCastException, and the property
            ' accessors below would then have no table to read columns from.
            Me.tableBoUTFProcessGrpCalsavo = CType(Me.Table,BoUTFProcessGrpCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' qUTFProcessGrpID is a plain String that nothing here trims or changes in case. Under
        ''' VB's default binary string comparison, "G1" and "g1 " are two different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFProcessGrpID() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.qUTFProcessGrpIDColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.qUTFProcessGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' An empty string is a value distinct from DBNull and reads back without error.
                ' Storing "" instead of leaving Description unset is therefore one way to keep
                ' this getter from throwing.
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No member of this class changes CurSeq except its own setter, so any stepping of the
        ''' value happens in the caller. Nothing here stops two rows from holding the same CurSeq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurSeq() As Integer
            Get
                ' CurSeq is an Integer. Reading it fails on DBNull, and any value outside the
                ' Integer range must be rejected before assignment.
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.CurSeqColumn),Integer)
            End Get
            Set
                ' VB checks integer arithmetic by default. A caller that computes CurSeq + 1 when
                ' CurSeq is 2147483647 gets OverflowException before this setter runs, and the
                ' stored value stays 2147483647.
                Me(Me.tableBoUTFProcessGrpCalsavo.CurSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCycle() As Short
            Get
                ' qCycle is a Short, so it holds only -32768 to 32767. Converting a larger Integer
                ' into it raises OverflowException before the column is touched.
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.qCycleColumn),Short)
            End Get
            Set
                ' qCycle + 1 is an Integer expression in VB, because the literal 1 is an Integer.
                ' Under Option Strict On it must be narrowed with CShort before this setter
                ' accepts it. At qCycle = 32767, CShort(32768) throws OverflowException, so the
                ' row keeps 32767.
                Me(Me.tableBoUTFProcessGrpCalsavo.qCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No code here relates ProcessDate to LstProcessDate. Each setter accepts any Date, so
        ''' LstProcessDate can be later than, equal to or earlier than ProcessDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessDate() As Date
            Get
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.ProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.ProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LstProcessDate() As Date
            Get
                ' Date is an immutable structure. Calling AddDays or a similar method on the value
                ' returned here produces a new Date and leaves the column unchanged until that
                ' result is assigned back through the setter.
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.LstProcessDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.LstProcessDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcessFlag() As Boolean
            Get
                ' ProcessFlag has no third state here. An empty column throws on read instead of
                ' reading as False.
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.ProcessFlagColumn),Boolean)
            End Get
            Set
                ' Assigning the value the column already holds still goes through the indexer. On
                ' an Unchanged row that is enough to mark it Modified, even though the data is the
                ' same.
                Me(Me.tableBoUTFProcessGrpCalsavo.ProcessFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy here have the same names as the pair in
        ''' BoUTFProcessSequenceCalsavoRow. Each class reads its own table's columns, though, so
        ''' writing one row's pair never changes the other's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessGrpCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoUTFProcessGrpCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaUTFTransactionLimitCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' One row of aaUTFTransactionLimitCalsavoDataTable. It holds a Type, FieldName and FieldValue
        ''' plus a Currency with a MinAmt and MaxAmt pair, all read and written as typed values
        ''' through this field.
        ''' </summary>
        Private tableaaUTFTransactionLimitCalsavo As aaUTFTransactionLimitCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' As in the other row constructors, the base call runs first so that Me.Table is set.
            ' The row then keeps its table in the private field, and every accessor below reads
            ' its column through that field instead of casting Me.Table again.
            MyBase.New(rb)
            ' Same rule as the other row constructors: the cast ties this row to
            ' aaUTFTransactionLimitCalsavoDataTable, and the typed accessors below depend on it.
            Me.tableaaUTFTransactionLimitCalsavo = CType(Me.Table,aaUTFTransactionLimitCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Nothing in this class limits Type to a fixed set of values. The setter passes any text,
        ''' including an empty string, on to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.TypeColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFTransactionLimitCalsavo.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldName() As String
            Get
                ' FieldName and FieldValue are stored as two independent strings. Nothing here
                ' checks that FieldName matches any real column or property, or that FieldValue
                ' parses as a particular type.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFTransactionLimitCalsavo.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldValue() As String
            Get
                ' FieldValue is always text, so a numeric comparison needs a parse by the caller.
                ' Compared as strings, "10" < "9" is True under binary comparison, because the
                ' character "1" sorts before "9", while 10 < 9 is False.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.FieldValueColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFTransactionLimitCalsavo.FieldValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                ' Currency is a free String. MinAmt and MaxAmt carry no currency of their own, so
                ' they mean something only together with this column of the same row.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tableaaUTFTransactionLimitCalsavo.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinAmt() As Decimal
            Get
                ' Neither this setter nor the MaxAmt setter compares the two bounds. A row can
                ' therefore hold a MinAmt above its MaxAmt, or bounds in a Currency different from
                ' the amount being checked.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.MinAmtColumn),Decimal)
            End Get
            Set
                ' MinAmt and MaxAmt are Decimal, so amounts such as 0.1 are stored exactly. That
                ' is unlike the Double rates in the entry row.
                Me(Me.tableaaUTFTransactionLimitCalsavo.MinAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxAmt() As Decimal
            Get
                ' Decimal equality ignores trailing zeros, so a MaxAmt stored as 5000.00 equals
                ' 5000. An amount of exactly 5000 falls inside the range only if the caller's test
                ' uses <= rather than <.
                Return CType(Me(Me.tableaaUTFTransactionLimitCalsavo.MaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableaaUTFTransactionLimitCalsavo.MaxAmtColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class UTFEntryViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to UTFEntryViewDataTable. A row created by any other table
            ' fails here with InvalidCastException.
            Me.tableUTFEntryView = CType(Me.Table,UTFEntryViewDataTable)
        End Sub
        
        ''' <summary>
        ''' qUTFTrnID and qUTFOrderID are separate String columns that this row does not link.
        ''' Several rows may share one qUTFOrderID, and this class rejects no such case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                ' CType does not turn DBNull into Nothing for String properties either. An unset
                ' qUTFTrnID throws on read just like the numeric and date properties do.
                Return CType(Me(Me.tableUTFEntryView.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFOrderID() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qUTFOrderIDColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qUTFOrderIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTrnCode, like the other code properties, is compared by callers as text. Under VB's
        ''' default Option Compare Binary, "sa" and "SA" are different codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The code columns from qFundCode through qChargeCode are each set on their own, and
        ''' clearing one to an empty string leaves the others as they were. An empty string reads
        ''' back without error, unlike a column that was never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCampaignCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qCampaignCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qCampaignCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qChargeCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qChargeCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qChargeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' TradeDate, like ValueDate, ExpSettleDate and SettleDate, is read as a Date. An
                ' empty column throws instead of yielding Date.MinValue, so test IsNull before
                ' reading a date that may not have been filled.
                Return CType(Me(Me.tableUTFEntryView.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No order is enforced among TradeDate, ValueDate, ExpSettleDate and SettleDate. Each
        ''' setter writes only its own column, so a SettleDate earlier than TradeDate is stored
        ''' without complaint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpSettleDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.ExpSettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.ExpSettleDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate - TradeDate yields a TimeSpan that includes the times of day. Two calendar
        ''' days apart, with the later date at 09:00 and the earlier at 15:00, gives a TotalDays of
        ''' 1.75, so subtract the .Date parts when counting days.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableUTFEntryView.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleMethod() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.SettleMethodColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.SettleMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBankAccNo is kept as a String, so leading zeros survive. Converting it to a number
        ''' would turn "00123" into 123 and lose the original form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row does not check ReconKey for uniqueness. Any limit on duplicates has to come
        ''' from the table's own rules, since this setter only writes the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReconKey() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ReconKeyColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ReconKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderUnit, like TranUnit and the amount properties below, is Decimal. Sums of these stay
        ''' exact, for example 0.1D + 0.2D equals 0.3D, which is not true of the Double properties
        ''' in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderUnit() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.OrderUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.OrderUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OrderProceed is an independent column: this row never multiplies OrderUnit by TranPrice
        ''' into it. Changing either of them leaves OrderProceed unchanged until it is assigned
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderProceed() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.OrderProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.OrderProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                ' TranPrice is a Double, while TranUnit and the proceeds and charges are Decimal.
                ' In VB a Decimal times a Double yields a Double. For example, 3D * 0.1 gives
                ' 0.30000000000000004. Convert such a result with CDec before assigning it to a
                ' Decimal property. CDec rounds a Double to 15 significant digits, so that example
                ' stores 0.3.
                Return CType(Me(Me.tableUTFEntryView.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableUTFEntryView.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranUnit and OrderUnit are separate columns, and this row does not require them to
        ''' match. A row may hold a TranUnit different from its OrderUnit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TranUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps 28 to 29 significant digits, so ordinary unit-times-price products fit
        ''' without rounding. Going beyond Decimal's range, about 7.9E28, throws OverflowException
        ''' rather than wrapping around.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.GrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TranCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TranCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NetProceed is not derived here from GrossProceed, TranCost or any fee, because each
        ''' setter writes only its own column. A change to GrossProceed leaves NetProceed as it was
        ''' until the caller recomputes it and assigns the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.NetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                ' UpfrontRate, like BaseCommRate and ExchgRateSF, is a Double. The same
                ' Double-to-Decimal conversion applies whenever a value computed from them is
                ' stored in a Decimal property. Under Option Strict On, assigning the Double
                ' directly does not compile.
                Return CType(Me(Me.tableUTFEntryView.UpfrontRateColumn),Double)
            End Get
            Set
                Me(Me.tableUTFEntryView.UpfrontRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This setter stores the Decimal with all its decimal places and rounds nothing. If a
        ''' caller rounds first with Math.Round, the default is round-half-to-even, so
        ''' Math.Round(2.345D, 2) gives 2.34 and Math.Round(2.355D, 2) gives 2.36.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontCharge() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.UpfrontChargeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.UpfrontChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgUpFrAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CpgUpFrAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.CpgUpFrAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UpfrontRebate takes negative values as readily as positive ones, and nothing here checks
        ''' the sign.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRebate() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.UpfrontRebateColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.UpfrontRebateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.BankChargesColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmount() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.GSTAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.GSTAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommRate() As Double
            Get
                Return CType(Me(Me.tableUTFEntryView.BaseCommRateColumn),Double)
            End Get
            Set
                Me(Me.tableUTFEntryView.BaseCommRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BaseCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.BaseCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.BaseCommAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CpgCommAmt() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CpgCommAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.CpgCommAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CommAdj is stored apart from BaseCommAmt and CpgCommAmt, and this row never adds the
        ''' three together. Any total commission is a sum the caller computes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CommAdj() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.CommAdjColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.CommAdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchFee() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.SwitchFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.SwitchFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tableUTFEntryView.TransferFeeColumn),Decimal)
            End Get
            Set
                Me(Me.tableUTFEntryView.TransferFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRateSF is a Double. Comparing it for equality with a rate read back from elsewhere
        ''' can fail on the last binary digit, so compare within a tolerance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableUTFEntryView.ExchgRateSFColumn),Double)
            End Get
            Set
                ' A Double setter accepts Double.NaN and the infinities. A stored NaN compares
                ' unequal even to itself, so ExchgRateSF = ExchgRateSF is False for it, and a
                ' tolerance test with NaN also fails.
                Me(Me.tableUTFEntryView.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThirdPartyRefId() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ThirdPartyRefIdColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ThirdPartyRefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFTransactionCode() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.EPFTransactionCodeColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.EPFTransactionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReleaseControl() As String
            Get
                Return CType(Me(Me.tableUTFEntryView.ReleaseControlColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ReleaseControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullRedemption() As Boolean
            Get
                ' FullRedemption follows the Boolean rule: an empty column throws rather than
                ' reading as False.
                Return CType(Me(Me.tableUTFEntryView.FullRedemptionColumn),Boolean)
            End Get
            Set
                ' Setting FullRedemption to True does not touch TranUnit, OrderUnit or any amount.
                ' Those columns keep whatever values they already held.
                Me(Me.tableUTFEntryView.FullRedemptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                ' String.IsNullOrEmpty cannot detect an unset Remarks through this getter, because
                ' DBNull makes the getter throw before the test runs. Check IsNull on the column
                ' first.
                Return CType(Me(Me.tableUTFEntryView.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                ' Uploaded is a String column, not a Boolean. Assigning True through this setter
                ' would store its string form rather than a Boolean.
                Return CType(Me(Me.tableUTFEntryView.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.UploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                ' ErrDesc is written like any other column. Assigning it does not set the
                ' DataRow's RowError or any column error, so HasErrors stays False unless those
                ' are set separately.
                Return CType(Me(Me.tableUTFEntryView.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableUTFEntryView.ErrDescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
