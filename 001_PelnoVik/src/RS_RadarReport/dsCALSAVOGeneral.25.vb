' Gives strongly typed property access to the cells of eight tables in the dsCALSAVOGeneral
' DataSet, with one nested DataRow subclass per table. Each row class reaches its columns through
' a reference to its owning typed table. The Friend constructor fills that reference by casting
' Me.Table after the base DataRow constructor has bound the row to the table. Every getter fetches
' the cell through the DataRow indexer and converts the boxed value with CType, so a DBNull cell
' fails at read time instead of returning a default. Four getters on the email-notification row
' turn that failure into a StrongTypingException naming the column, while the rest let the cast
' exception through unchanged. Setters write straight through the indexer, so DataRow's own type
' checks, change events and row-state tracking apply to every assignment.
Option Strict Off
Option Explicit On

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOMngCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The indexer read returns the row's Default version. That is the proposed value while the
        ''' row is inside BeginEdit and the current value otherwise. Once the row is deleted, the
        ''' read throws DeletedRowInaccessibleException. The DebuggerNonUserCode attribute on this
        ''' and every other accessor and constructor here makes the debugger step over them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartRow() As Integer
            Get
                ' CType follows VB conversion rules rather than a bare unbox. An Int32 cell of 7
                ' comes back as 7, a Decimal cell of 2.5 would come back as 2 by banker's
                ' rounding, and 3000000000 would throw OverflowException. A DBNull cell raises
                ' InvalidCastException, which is not caught here.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn),Integer)
            End Get
            Set
                ' Writing through the indexer lets DataRow check the value against the column's
                ' DataType and constraints and raise ColumnChanging and ColumnChanged. On an
                ' attached Unchanged row it also sets RowState to Modified, which GetChanges and a
                ' later adapter update depend on.
                Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastUploadDate is a Date, which is a value type, so this setter can never store DBNull.
        ''' Assigning Nothing passes Date.MinValue, and that is written as an ordinary date.
        ''' Clearing the cell needs a write of DBNull.Value through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUploadDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When the cell holds a String, CType returns it as it is. A DBNull cell is rejected with
        ''' InvalidCastException, so callers that accept a missing value must test the row with
        ''' IsNull on this column before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property puts no limit of its own on the string stored. On write, only the column's
        ''' own settings are enforced by DataRow, for example MaxLength on a string column, which
        ''' raises ArgumentException for longer text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagerType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored Date exactly and does no time-zone or Kind conversion of
        ''' its own. Like LastUploadDate, a DBNull cell makes the cast throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter passes the string through unaltered, with no trimming or case change. Two
        ''' values that differ only in case or trailing spaces stay distinct in the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGeneralStaticCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table reference is cached so each property can reach its DataColumn objects
        ''' without casting Me.Table again. A DataRow stays bound to the table that created it, so
        ''' the reference set once in the constructor stays valid for the row's lifetime.
        ''' </summary>
        Private tableaaDORDAVIOGeneralStaticCalsavo As aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor. The DataRowBuilder it receives
        ''' identifies the owning table and the record slot the row will occupy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Beyond being required as the first statement, the base call is what binds the row to
            ' its table. Me.Table has no value before it returns, so the cast on the next
            ' statement depends on this order.
            MyBase.New(rb)
            ' If the builder belongs to a table that is not an
            ' aaDORDAVIOGeneralStaticCalsavoDataTable, this cast throws InvalidCastException and
            ' no row object is produced.
            Me.tableaaDORDAVIOGeneralStaticCalsavo = CType(Me.Table,aaDORDAVIOGeneralStaticCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTable() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qColumn() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Active is a Boolean, so assigning Nothing stores False rather than DBNull, and a DBNull
        ''' cell makes the getter throw. Code that treats a missing flag differently from False must
        ''' check IsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGeneralStaticHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Serves this row as the cached table field does for the other rows. It is set once in the
        ''' constructor and read by every property below to locate its column.
        ''' </summary>
        Private tableaaDORDAVIOGeneralStaticHst As aaDORDAVIOGeneralStaticHstDataTable
        
        ''' <summary>
        ''' Uses the same two steps as the other row constructors: bind through MyBase.New, then
        ''' cast Me.Table to aaDORDAVIOGeneralStaticHstDataTable and keep it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOGeneralStaticHst = CType(Me.Table,aaDORDAVIOGeneralStaticHstDataTable)
        End Sub
        
        ''' <summary>
        ''' With an Int32 column the getter is a plain unbox. Because Integer is a value type,
        ''' assigning Nothing writes 0. A unique constraint on the column would then reject that
        ''' write if another row already holds 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A freshly created row whose column has no default value holds DBNull here, so reading
        ''' EffectiveDate before assigning it throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property only reads and writes a cell of the row. It does not touch the
        ''' DataTable.TableName of the row's own table, which is reached through Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn),String)
            End Get
            Set
                ' Inside this Set block, value is the setter's implicit parameter. VB ignores case
                ' and the parameter shadows the property of the same name, so this statement
                ' stores the incoming argument instead of calling the Value getter.
                Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOEnquiryCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once by the constructor below and used by each property of this row to look up its
        ''' column.
        ''' </summary>
        Private tableaaDORDAVIOEnquiryCalsavo As aaDORDAVIOEnquiryCalsavoDataTable
        
        ''' <summary>
        ''' Binds the row through the base constructor before casting Me.Table, the same order the
        ''' other row constructors need.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOEnquiryCalsavo = CType(Me.Table,aaDORDAVIOEnquiryCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEnquiryID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Source and SourceType are separate cells, and setting one never changes the other. To
        ''' change both as one edit, call BeginEdit first and EndEdit after. DataRow then defers
        ''' constraint checks and raises RowChanging and RowChanged once, at EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads fail with InvalidCastException on DBNull, as with the other unguarded Date
        ''' properties. Assigning Nothing stores Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOEventLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaDORDAVIOEventLog As aaDORDAVIOEventLogDataTable
        
        ''' <summary>
        ''' Casts the table only after MyBase.New has attached the row. Every property of this row
        ''' reads its column through the reference stored here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOEventLog = CType(Me.Table,aaDORDAVIOEventLogDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventId() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EventDateTime is a Date. DateTime comparison uses ticks and ignores Kind, so two values
        ''' with equal ticks but different Kind sort as equal in a DataView over this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDateTime() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EventNum is stored and returned as text, so sorting or Select comparisons on this column
        ''' are string comparisons. For example "10" orders before "9" because '1' precedes '9'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventNum() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventNumColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventUserID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EventComputer is the last column of this row. Its getter throws on DBNull like every
        ''' other unguarded property here, and its setter writes the string unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventComputer() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventComputerColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventComputerColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFileUploadOptionCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached by the constructor and read by the four properties of this row to find their
        ''' columns.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadOptionCalsavo As aaDORDAVIOFileUploadOptionCalsavoDataTable
        
        ''' <summary>
        ''' Follows the same bind-then-cast order as the other row constructors, which the Me.Table
        ''' cast requires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFileUploadOptionCalsavo = CType(Me.Table,aaDORDAVIOFileUploadOptionCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The path text is stored exactly as given. The accessor does no normalisation, existence
        ''' check or separator conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadPath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The filter string is kept as one opaque cell value. Any splitting or parsing of it
        ''' happens outside this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileFilter() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.FileFilterColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFileUploadHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table reference, set once when the row is built.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadHst As aaDORDAVIOFileUploadHstDataTable
        
        ''' <summary>
        ''' Attaches the row through MyBase.New first so that Me.Table is available for the cast
        ''' that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFileUploadHst = CType(Me.Table,aaDORDAVIOFileUploadHstDataTable)
        End Sub
        
        ''' <summary>
        ''' An Integer property, so Nothing is written as 0 and DBNull cannot be written through it.
        ''' Reads of a DBNull cell throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain string cell. The accessor does not look for a matching value in any
        ''' other table when reading or writing it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedFilePath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing stores Date.MinValue rather than leaving the cell empty. Readers
        ''' cannot tell that value from a real assignment of the same date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _EmailNotificationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Fills table_EmailNotification, which every property of this row uses to find its column.
        ''' The base constructor has to bind the row first so that Me.Table is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table_EmailNotification = CType(Me.Table,_EmailNotificationDataTable)
        End Sub
        
        ''' <summary>
        ''' An unguarded Integer read: a DBNull cell surfaces as the raw InvalidCastException from
        ''' CType, not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.table_EmailNotification.IdColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailNotification.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Try around the conversion turns a failed cast into a StrongTypingException that
        ''' names the column and table. A caller can catch that DataException type for this column,
        ''' or avoid it by checking IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupIdentifier() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.GroupIdentifierColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    ' Passes e as the inner exception, so the original InvalidCastException and
                    ' its stack remain reachable from the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupIdentifier' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.GroupIdentifierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike EmailCc just below, this getter has no Try. A DBNull in EmailTo therefore reaches
        ''' the caller as InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailTo() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailToColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like GroupIdentifier. A DBNull cell here produces a StrongTypingException whose
        ''' message names EmailCc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.EmailCcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailCc' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.EmailCcColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Subject and body are independent string cells written separately. Each write raises its
        ''' own column events unless the row is inside BeginEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailBody() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailBodyColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailBodyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is stored as free text. This accessor enforces no set of allowed values, and a
        ''' DBNull cell fails the unguarded cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.table_EmailNotification.StatusColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date property, so it cannot hold DBNull through this setter, and a DBNull cell makes
        ''' the getter throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like EmailCc: a DBNull MsgId is reported as StrongTypingException, so callers
        ''' must test IsNull before reading a row that may lack one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MsgId() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.MsgIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MsgId' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.MsgIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' One of the four guarded getters on this row, along with GroupIdentifier, EmailCc and
        ''' MsgId. A DBNull cell gives a StrongTypingException that names StatusReason.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusReason() As String
            Get
                Try 
                    Return CType(Me(Me.table_EmailNotification.StatusReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusReason' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.StatusReasonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReportType is the last property and is unguarded. Writes go straight through the
        ''' indexer, and a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportType() As String
            Get
                Return CType(Me(Me.table_EmailNotification.ReportTypeColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.ReportTypeColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
