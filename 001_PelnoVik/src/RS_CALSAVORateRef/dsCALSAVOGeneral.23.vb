' Strongly typed DataRow wrappers for the tables of dsCALSAVOGeneral, each exposing one table's
' columns as properties of the right .NET type. Every accessor indexes the underlying DataRow with
' a DataColumn object taken from the row's own typed table. Each getter casts the stored Object to
' the property type, and each setter writes through the same indexer, so the DataTable's column
' checks and change events still run. A row's typed table reference is set once, in its
' constructor, and all its accessors depend on it. Getters never return Nothing for DBNull; they
' throw, and only four _EmailNotificationRow getters translate that into StrongTypingException.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOMngCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' The debugger treats this accessor as non-user code and steps over it, so a failed cast
        ''' inside it is reported at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartRow() As Integer
            Get
                ' The lookup uses the DataColumn object rather than a name string, so it does not
                ' depend on the column's name. The result is unboxed to Integer. A DBNull here
                ' raises a plain InvalidCastException, not StrongTypingException. On a row whose
                ' RowState is Deleted, reading the current version throws
                ' DeletedRowInaccessibleException before the cast is reached.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn),Integer)
            End Get
            Set
                ' Writing through the DataRow indexer makes the table raise ColumnChanging and
                ' ColumnChanged. It rejects a ReadOnly column and moves an attached Unchanged row
                ' to Modified; inside BeginEdit the value stays proposed until EndEdit.
                Me(Me.tableaaDORDAVIOMngCalsavo.StartRowColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUploadDate() As Date
            Get
                ' Date is a value type, so DBNull cannot be represented and the cast throws. A row
                ' without an upload date must be tested with the row's IsNull on this column
                ' before this getter is read.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.LastUploadDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                ' VB's conversion of DBNull to String throws InvalidCastException rather than
                ' yielding Nothing, so string columns are no more null-tolerant through this
                ' getter than the Integer and Date ones.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.qCountryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManagerType() As String
            Get
                ' Same pattern as qCountryID: the stored value is returned as-is after the String
                ' cast, with no trimming or case change, so comparisons against it are exact.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.ManagerTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate and KeyInBy recur on several row types in this set with identical
                ' accessors; each reads its own table's column object, never a shared one.
                Return CType(Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOMngCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' A DBNull KeyInBy surfaces as InvalidCastException at the caller, since this
                ' getter has no Try block.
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
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once by the constructor and read by every
        ''' accessor below to reach its column objects. Because it is cached, Me.Table is not recast
        ''' on each property access.
        ''' </summary>
        Private tableaaDORDAVIOGeneralStaticCalsavo As aaDORDAVIOGeneralStaticCalsavoDataTable
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The DataRowBuilder argument is only
        ''' obtainable from a DataTable creating its rows, so instances come from the table, not
        ''' from callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table. It must run first because Me.Table
            ' is only meaningful after it.
            MyBase.New(rb)
            ' The cast assumes the builder belongs to an aaDORDAVIOGeneralStaticCalsavoDataTable. It throws
            ' InvalidCastException for any other table type.
            Me.tableaaDORDAVIOGeneralStaticCalsavo = CType(Me.Table,aaDORDAVIOGeneralStaticCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTable() As String
            Get
                ' qTable and qColumn are plain text values; nothing here checks that they match
                ' any real table or column.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qTableColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qColumn() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.qColumnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Active() As Boolean
            Get
                ' Boolean cannot hold DBNull, so an unset flag throws InvalidCastException instead
                ' of reading as False. Callers needing a default must test IsNull first.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn),Boolean)
            End Get
            Set
                ' The Boolean is boxed when stored. Assigning Nothing from VB passes False, not
                ' DBNull, because Nothing for a value type is its default.
                Me(Me.tableaaDORDAVIOGeneralStaticCalsavo.ActiveColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOGeneralStaticHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for this row; every property of aaDORDAVIOGeneralStaticHstRow reaches
        ''' its column through it.
        ''' </summary>
        Private tableaaDORDAVIOGeneralStaticHst As aaDORDAVIOGeneralStaticHstDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the builder's table is not an
            ' aaDORDAVIOGeneralStaticHstDataTable, so this row type cannot be created by any other
            ' table.
            Me.tableaaDORDAVIOGeneralStaticHst = CType(Me.Table,aaDORDAVIOGeneralStaticHstDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                ' The Integer ID is read from the current version of the row, so after a pending
                ' edit it reflects the new value, not the originally loaded one.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' EffectiveDate keeps the full DateTime stored in the column, including any time
                ' part, and Kind, which this cast does not alter.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.EffectiveDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.IDCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableName() As String
            Get
                ' TableName and FieldName do not collide with any DataRow member, so they need no
                ' Shadows keyword; DataRow's own table is still reached through Table.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.TableNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FieldName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.FieldNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is named Value, the same as the setter's implicit parameter; since VB is
        ''' case-insensitive, read the Set block with that in mind.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As String
            Get
                ' The getter does not touch the setter parameter; it reads the column through the
                ' indexer and casts to String like the others.
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn),String)
            End Get
            Set
                ' Inside Set, value binds to the setter's parameter, because a local shadows the
                ' enclosing member. This line does not call the property recursively.
                Me(Me.tableaaDORDAVIOGeneralStaticHst.ValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOGeneralStaticHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference for enquiry rows, set once by the constructor below and used by
        ''' all six accessors.
        ''' </summary>
        Private tableaaDORDAVIOEnquiryCalsavo As aaDORDAVIOEnquiryCalsavoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same two-step order as the other rows: base binding first, then the cast that throws
            ' for any foreign table type.
            Me.tableaaDORDAVIOEnquiryCalsavo = CType(Me.Table,aaDORDAVIOEnquiryCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEnquiryID() As String
            Get
                ' qEnquiryID is read as text; no format or length rule is applied here, whatever
                ' the column defines.
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.qEnquiryIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Source() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceType() As String
            Get
                ' Source and SourceType are independent columns; setting one does not touch the
                ' other, so keeping them consistent is left to the caller.
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.SourceTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Like every Date getter here, this throws for DBNull; it does not fall back to a
                ' default date.
                Return CType(Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEnquiryCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for event log rows; its column objects are what each accessor below
        ''' passes to the DataRow indexer.
        ''' </summary>
        Private tableaaDORDAVIOEventLog As aaDORDAVIOEventLogDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' If this row was created by any other table type, the cast fails here and the row is
            ' never completed.
            Me.tableaaDORDAVIOEventLog = CType(Me.Table,aaDORDAVIOEventLogDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventId() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDateTime() As Date
            Get
                ' EventDateTime is returned exactly as stored. Whether it is local or UTC depends
                ' on what was written, since the cast does no conversion.
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDateTimeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.qEventTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventSource() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventSourceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventMethod() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventMethodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventNum() As String
            Get
                ' EventNum is typed String, so any sorting or comparison of these values goes by
                ' text, e.g. "10" orders before "9" unless parsed first.
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventNumColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventNumColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventDesc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventDescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventDescColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventUserID() As String
            Get
                ' EventUserID and EventComputer are stored as given; the row does not fill them
                ' from the current user or machine.
                Return CType(Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOEventLog.EventUserIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference for upload option rows, assigned once in the constructor and read
        ''' by all four accessors.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadOptionCalsavo As aaDORDAVIOFileUploadOptionCalsavoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cast order matters: MyBase.New must already have attached the row so Me.Table is not
            ' the wrong type when cast.
            Me.tableaaDORDAVIOFileUploadOptionCalsavo = CType(Me.Table,aaDORDAVIOFileUploadOptionCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionName() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.OptionNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadPath() As String
            Get
                ' UploadPath is returned as stored text; it is not checked for existence, combined
                ' with other paths or normalised here.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadOptionCalsavo.UploadPathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileFilter() As String
            Get
                ' FileFilter is returned unchanged as a String, with no parsing or validation
                ' performed by the row.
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
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference for upload history rows, used by the Id, OptionCode,
        ''' UploadedFilePath, UploadedBy and UploadedDate accessors.
        ''' </summary>
        Private tableaaDORDAVIOFileUploadHst As aaDORDAVIOFileUploadHstDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException for a builder from any table other than
            ' aaDORDAVIOFileUploadHstDataTable.
            Me.tableaaDORDAVIOFileUploadHst = CType(Me.Table,aaDORDAVIOFileUploadHstDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                ' Id is unboxed straight to Integer; a DBNull Id, for example on a freshly created
                ' row before a value is assigned, throws InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OptionCode() As String
            Get
                ' OptionCode here is a separate column from OptionCode on the upload option rows;
                ' this row holds no reference to that row.
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.OptionCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedFilePath() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedFilePathColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFileUploadHst.UploadedByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadedDate() As Date
            Get
                ' UploadedDate throws for DBNull like the other Date getters, so history rows
                ' missing it cannot be read through this property.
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
        Inherits DataRow
        
        ''' <summary>
        ''' The constructor sets table_EmailNotification, which every accessor of this row then
        ''' reads for its column objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a _EmailNotificationDataTable.
            Me.table_EmailNotification = CType(Me.Table,_EmailNotificationDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.table_EmailNotification.IdColumn),Integer)
            End Get
            Set
                Me(Me.table_EmailNotification.IdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupIdentifier() As System.Guid
            Get
                ' This getter and those for EmailCc, MsgId and StatusReason catch the
                ' InvalidCastException a DBNull causes and rethrow it as StrongTypingException.
                ' The message names the column and table, and the original exception is kept as
                ' the inner one.
                Try 
                    ' For example, a row whose GroupIdentifier holds DBNull fails this unboxing to
                    ' Guid; the Catch below turns that into StrongTypingException.
                    Return CType(Me(Me.table_EmailNotification.GroupIdentifierColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'GroupIdentifier' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing from VB passes Guid.Empty, a real value, not DBNull. Clearing
                ' the column needs a direct indexer write of DBNull.Value.
                Me(Me.table_EmailNotification.GroupIdentifierColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailTo() As String
            Get
                ' EmailTo has no Try block, so a DBNull here escapes as InvalidCastException.
                ' Handlers written only for StrongTypingException, as EmailCc throws, will not
                ' catch it.
                Return CType(Me(Me.table_EmailNotification.EmailToColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailToColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailCc() As String
            Get
                Try 
                    ' EmailCc still never yields Nothing for DBNull; callers wanting an empty Cc
                    ' must test IsNull on the column first.
                    Return CType(Me(Me.table_EmailNotification.EmailCcColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmailCc' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.EmailCcColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailSubject() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailSubjectColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailSubjectColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmailBody() As String
            Get
                Return CType(Me(Me.table_EmailNotification.EmailBodyColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.EmailBodyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is plain text; this row does not restrict it to any set of values or link
                ' it to StatusReason.
                Return CType(Me(Me.table_EmailNotification.StatusColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInDate() As Date
            Get
                ' LastKeyInDate, like KeyInDate on the other rows, throws InvalidCastException for
                ' DBNull because it has no Try block.
                Return CType(Me(Me.table_EmailNotification.LastKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastKeyInBy() As String
            Get
                Return CType(Me(Me.table_EmailNotification.LastKeyInByColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.LastKeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MsgId() As String
            Get
                Try 
                    ' MsgId follows the same DBNull-to-StrongTypingException pattern as
                    ' GroupIdentifier and EmailCc.
                    Return CType(Me(Me.table_EmailNotification.MsgIdColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MsgId' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.MsgIdColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusReason() As String
            Get
                Try 
                    ' StatusReason is one of the four wrapped getters, so an empty reason stored
                    ' as DBNull reads as StrongTypingException rather than Nothing.
                    Return CType(Me(Me.table_EmailNotification.StatusReasonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StatusReason' in table '_EmailNotification' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.table_EmailNotification.StatusReasonColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReportType() As String
            Get
                ' ReportType uses the unwrapped cast, so DBNull here raises InvalidCastException,
                ' unlike the neighbouring StatusReason.
                Return CType(Me(Me.table_EmailNotification.ReportTypeColumn),String)
            End Get
            Set
                Me(Me.table_EmailNotification.ReportTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
