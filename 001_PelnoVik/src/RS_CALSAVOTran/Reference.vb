' Defines typed DataSet row classes, row-change delegates and event-argument classes, plus message
' contracts for a service that returns BoAAAUPricingField data. Each row class reads and writes
' its values through the column objects of its owning table, which it caches when it is
' constructed. The Date and Boolean rows wrap a DBNull read in StrongTypingException and offer
' Is...Null and Set...Null helpers, so callers test before reading. Each event-argument class
' pairs one typed row with the DataRowAction that changed it, for handlers with the matching
' delegate signature. The message contracts wrap the request parameters and the result table in
' named XML wrapper elements.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsClSetting
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Handler signature for change notifications on BoAAAUPricingFieldRow; the subscriber
        ''' receives the raising object and a BoAAAUPricingFieldRowChangeEvent that carries the row
        ''' and its DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingFieldRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingFieldRowChangeEvent)
        
        ''' <summary>
        ''' Same shape for aaDORDAVIOFundGrpCalsavo rows; the delegate and its argument class must
        ''' name the same row type, since a handler typed for one row class cannot accept another's
        ''' event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundGrpCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler for sp_GetWorkDay row changes; the row inside the argument exposes WorkDay,
        ''' which throws on DBNull, so a handler checks IsWorkDayNull first.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetWorkDayRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetWorkDayRowChangeEvent)
        
        ''' <summary>
        ''' Handler for fn_CheckGenWrapFeeDate row changes; the argument's row exposes
        ''' CheckWrapDate, which throws unless IsCheckWrapDateNull returns False.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_CheckGenWrapFeeDateRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_CheckGenWrapFeeDateRowChangeEvent)
        
        ''' <summary>
        ''' Handler for sp_GetUPWeekDays row changes, paired with sp_GetUPWeekDaysRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUPWeekDaysRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUPWeekDaysRowChangeEvent)
        
        ''' <summary>
        ''' Handler for sp_GetWeekDays row changes; the argument's Row property is already typed as
        ''' sp_GetWeekDaysRow, so the handler needs no cast.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetWeekDaysRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetWeekDaysRowChangeEvent)
        
        ''' <summary>
        ''' Handler for sp_GetWeekDaysCash row changes, paired with
        ''' sp_GetWeekDaysCashRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetWeekDaysCashRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetWeekDaysCashRowChangeEvent)
        
        ''' <summary>
        ''' Handler for _aaDORDAVIOCycleCalsavo row changes; the leading underscore is part of the
        ''' type name in both the delegate and its argument class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _aaDORDAVIOCycleCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _aaDORDAVIOCycleCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handler for p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow changes; it receives the matching
        ''' argument with the row and the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub p_aaDORDAVIOCycleCalsavoDynamicCycleDetRowChangeEventHandler(ByVal sender As Object, ByVal e As p_aaDORDAVIOCycleCalsavoDynamicCycleDetRowChangeEvent)
        
        ''' <summary>
        ''' Handler for _SettingCategory row changes, paired with _SettingCategoryRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingCategoryRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingCategoryRowChangeEvent)
        
        ''' <summary>
        ''' Handler for _SettingOption row changes, paired with _SettingOptionRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingOptionRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingOptionRowChangeEvent)
        
        ''' <summary>
        ''' Handler for _Setting row changes; the argument's Row is a _SettingRow, whose columns are
        ''' read without any DBNull guard.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingRowChangeEvent)
        
        Partial Public Class _SettingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Integer identifier column of a setting row; the getter converts the stored object
            ''' with CType alone, so a DBNull here surfaces as a plain InvalidCastException rather
            ''' than the StrongTypingException used by the other rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property S_ST_ID() As Integer
                Get
                    ' table_Setting supplies the column object, and indexing by DataColumn avoids
                    ' looking the column up by name on every read.
                    Return CType(Me(Me.table_Setting.S_ST_IDColumn),Integer)
                End Get
                Set
                    ' Writing through the DataRow indexer stores the value in the row's current
                    ' version and runs the table's column-change events and constraints, so a
                    ' value the column cannot accept is rejected at this point.
                    Me(Me.table_Setting.S_ST_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer ordering column of the setting, read and written the same way as S_ST_ID
            ''' with no null test.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property S_PlaceOrder() As Integer
                Get
                    ' A DBNull in this column fails the Integer conversion and throws
                    ' InvalidCastException.
                    Return CType(Me(Me.table_Setting.S_PlaceOrderColumn),Integer)
                End Get
                Set
                    Me(Me.table_Setting.S_PlaceOrderColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer column S_PutLineAfter, with the same unguarded access pattern as the other
            ''' integer columns of this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property S_PutLineAfter() As Integer
                Get
                    Return CType(Me(Me.table_Setting.S_PutLineAfterColumn),Integer)
                End Get
                Set
                    Me(Me.table_Setting.S_PutLineAfterColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String caption column; no IsNull helper goes with it, so a caller that must handle a
            ''' missing caption tests the column with DataRow.IsNull before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property S_CaptionLine() As String
                Get
                    Return CType(Me(Me.table_Setting.S_CaptionLineColumn),String)
                End Get
                Set
                    Me(Me.table_Setting.S_CaptionLineColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setting's value is held as a String, so any numeric or date use of it requires
            ''' parsing by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property S_Value() As String
                Get
                    Return CType(Me(Me.table_Setting.S_ValueColumn),String)
                End Get
                Set
                    Me(Me.table_Setting.S_ValueColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetWorkDayRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, cached once by the constructor so each member
            ''' can reach WorkDayColumn without casting Me.Table again.
            ''' </summary>
            Private tablesp_GetWorkDay As sp_GetWorkDayDataTable
            
            ''' <summary>
            ''' Friend keeps construction inside this assembly; the DataRowBuilder argument is
            ''' supplied by the DataTable when it creates a new row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the builder's table, which must happen
                ' before Me.Table is read on the next line.
                MyBase.New(rb)
                ' The cast assumes the builder came from an sp_GetWorkDayDataTable; a row built
                ' for any other table type makes this line throw InvalidCastException.
                Me.tablesp_GetWorkDay = CType(Me.Table,sp_GetWorkDayDataTable)
            End Sub
            
            ''' <summary>
            ''' Date column of the row. Trace: while the column holds DBNull, IsWorkDayNull returns
            ''' True and reading WorkDay throws StrongTypingException; after a Date is assigned,
            ''' IsWorkDayNull returns False and the getter returns that Date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WorkDay() As Date
                Get
                    ' The Try only turns a failed cast into a more specific exception; when a Date
                    ' is stored the read is a plain unboxing.
                    Try 
                        Return CType(Me(Me.tablesp_GetWorkDay.WorkDayColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' DBNull cannot convert to Date, so the InvalidCastException is rewrapped
                        ' as StrongTypingException, and the original is kept as the inner
                        ' exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WorkDay' in table 'sp_GetWorkDay' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes only a Date, which cannot carry DBNull, so clearing the
                    ' column goes through SetWorkDayNull instead.
                    Me(Me.tablesp_GetWorkDay.WorkDayColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWorkDayNull() As Boolean
                ' Testing the column through its DataColumn object is the check callers make
                ' before reading WorkDay.
                Return Me.IsNull(Me.tablesp_GetWorkDay.WorkDayColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWorkDayNull()
                ' Stores DBNull.Value, the marker DataRow uses for an absent value; afterwards
                ' IsWorkDayNull returns True.
                Me(Me.tablesp_GetWorkDay.WorkDayColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class fn_CheckGenWrapFeeDateRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed owning table, cached for direct access to CheckWrapDateColumn.
            ''' </summary>
            Private tablefn_CheckGenWrapFeeDate As fn_CheckGenWrapFeeDateDataTable
            
            ''' <summary>
            ''' Runs with the DataRowBuilder that the fn_CheckGenWrapFeeDate table passes in when it
            ''' creates a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the row was built for a table of another
                ' type.
                Me.tablefn_CheckGenWrapFeeDate = CType(Me.Table,fn_CheckGenWrapFeeDateDataTable)
            End Sub
            
            ''' <summary>
            ''' Boolean result column; a DBNull here is neither True nor False, so
            ''' IsCheckWrapDateNull is how callers tell a missing answer apart from False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CheckWrapDate() As Boolean
                Get
                    ' The read runs inside Try so that a missing value becomes a
                    ' StrongTypingException naming the column and the table.
                    Try 
                        Return CType(Me(Me.tablefn_CheckGenWrapFeeDate.CheckWrapDateColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split into two literals joined with &, which still gives
                        ' one continuous message text at run time.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CheckWrapDate' in table 'fn_CheckGenWrapFeeDate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Boolean replaces any DBNull previously stored in the column.
                    Me(Me.tablefn_CheckGenWrapFeeDate.CheckWrapDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCheckWrapDateNull() As Boolean
                ' Returns True only while the column holds DBNull; callers check it before reading
                ' CheckWrapDate to avoid the exception.
                Return Me.IsNull(Me.tablefn_CheckGenWrapFeeDate.CheckWrapDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCheckWrapDateNull()
                ' Resets the column to DBNull, so every later CheckWrapDate read throws until a
                ' Boolean is assigned again.
                Me(Me.tablefn_CheckGenWrapFeeDate.CheckWrapDateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetUPWeekDaysRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table, set once in the constructor and used by every member of this
            ''' row.
            ''' </summary>
            Private tablesp_GetUPWeekDays As sp_GetUPWeekDaysDataTable
            
            ''' <summary>
            ''' Same construction path as the other rows: the owning table passes in a
            ''' DataRowBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The typed table reference is taken after the base constructor has run, so
                ' Me.Table is already set.
                Me.tablesp_GetUPWeekDays = CType(Me.Table,sp_GetUPWeekDaysDataTable)
            End Sub
            
            ''' <summary>
            ''' Date column named WeekDays; each row holds one date value, or DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WeekDays() As Date
                Get
                    Try 
                        ' Unboxing the stored object to Date fails on DBNull, and the Catch below
                        ' handles that case.
                        Return CType(Me(Me.tablesp_GetUPWeekDays.WeekDaysColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' Wraps the cast failure so the caller sees which column and which table
                        ' held DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDays' in table 'sp_GetUPWeekDays' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes a Date through the indexer, replacing any DBNull that was stored
                    ' before.
                    Me(Me.tablesp_GetUPWeekDays.WeekDaysColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWeekDaysNull() As Boolean
                ' Check this before reading WeekDays; True means the getter would throw.
                Return Me.IsNull(Me.tablesp_GetUPWeekDays.WeekDaysColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWeekDaysNull()
                ' The property setter takes a non-nullable Date, so this method is the only member
                ' of the row that marks WeekDays as absent.
                Me(Me.tablesp_GetUPWeekDays.WeekDaysColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAUPricingFieldRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row the event refers to, captured at construction and exposed read-only through
            ''' Row.
            ''' </summary>
            Private eventRow As BoAAAUPricingFieldRow
            
            ''' <summary>
            ''' The kind of change applied to the row, such as Add, Change, Delete or Commit, as
            ''' reported by DataRowAction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both values are fixed at construction and the class offers no setter, so every
            ''' handler sees the same row and action throughout the dispatch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAUPricingFieldRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base EventArgs holds no data, so this call only completes construction.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the same row instance that was passed in, not a copy, so edits made through
            ''' it change the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAUPricingFieldRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Lets a handler branch on the kind of change, for example reacting to
            ''' DataRowAction.Add while ignoring Rollback.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOFundGrpCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row whose change this event reports.
            ''' </summary>
            Private eventRow As aaDORDAVIOFundGrpCalsavoRow
            
            ''' <summary>
            ''' The kind of change applied to that row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair unchanged; nothing here checks the row, so a Nothing row is kept and
            ''' later returned by Row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOFundGrpCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor, so handlers receive an aaDORDAVIOFundGrpCalsavoRow without casting
            ''' from DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOFundGrpCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action recorded at construction, unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetWorkDayRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_GetWorkDayRow carried by this event.
            ''' </summary>
            Private eventRow As sp_GetWorkDayRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the row and the action with no validation; Row later returns whatever
            ''' reference was passed here, Nothing included.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetWorkDayRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Handlers that read Row.WorkDay should check IsWorkDayNull first, because a DBNull
            ''' value throws there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetWorkDayRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' When the action is Delete, reading the row's current values may throw
            ''' DeletedRowInaccessibleException, so handlers check Action before touching columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class fn_CheckGenWrapFeeDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The fn_CheckGenWrapFeeDateRow this event describes.
            ''' </summary>
            Private eventRow As fn_CheckGenWrapFeeDateRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Keeps the row and action exactly as given, for the two read-only properties below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As fn_CheckGenWrapFeeDateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed access to the changed row; its CheckWrapDate may be DBNull and then throws
            ''' when read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As fn_CheckGenWrapFeeDateRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Which DataRowAction produced this event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetUPWeekDaysRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_GetUPWeekDaysRow this event describes.
            ''' </summary>
            Private eventRow As sp_GetUPWeekDaysRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records the row and action; neither can change afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetUPWeekDaysRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row reference; reading WeekDays through it throws if that column
            ''' holds DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetUPWeekDaysRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Kind of change reported for the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetWeekDaysRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_GetWeekDaysRow this event describes.
            ''' </summary>
            Private eventRow As sp_GetWeekDaysRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Pairs the row with its action for handlers of sp_GetWeekDaysRowChangeEventHandler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetWeekDaysRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed row accessor; it returns the reference given to the constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetWeekDaysRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action that accompanied the row change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetWeekDaysCashRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_GetWeekDaysCashRow this event describes.
            ''' </summary>
            Private eventRow As sp_GetWeekDaysCashRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records the row and action for handlers of sp_GetWeekDaysCashRowChangeEventHandler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetWeekDaysCashRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row as sp_GetWeekDaysCashRow, so no cast is needed in the handler.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetWeekDaysCashRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change kind recorded at construction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _aaDORDAVIOCycleCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The _aaDORDAVIOCycleCalsavoRow this event describes.
            ''' </summary>
            Private eventRow As _aaDORDAVIOCycleCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action unchanged; there is no null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _aaDORDAVIOCycleCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor for the changed row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _aaDORDAVIOCycleCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Which change was applied to the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class p_aaDORDAVIOCycleCalsavoDynamicCycleDetRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow this event describes.
            ''' </summary>
            Private eventRow As p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records the row and action used by the matching handler delegate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row reference passed to the constructor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As p_aaDORDAVIOCycleCalsavoDynamicCycleDetRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change kind for that row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _SettingCategoryRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The _SettingCategoryRow this event describes.
            ''' </summary>
            Private eventRow As _SettingCategoryRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records the category row and the action reported with it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _SettingCategoryRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed accessor, so handlers need no cast from DataRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _SettingCategoryRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change kind reported with the category row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _SettingOptionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The _SettingOptionRow this event describes.
            ''' </summary>
            Private eventRow As _SettingOptionRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records the option row and its action, both fixed for the life of the event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _SettingOptionRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the option row exactly as passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _SettingOptionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change kind reported with the option row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _SettingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The _SettingRow this event describes.
            ''' </summary>
            Private eventRow As _SettingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the setting row and action; a handler reading its integer columns should
            ''' expect InvalidCastException on DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _SettingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the setting row that was changed, as the same instance held in the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _SettingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Change kind reported with the setting row; handlers can skip column reads when it is
            ''' Delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace

Namespace RS_CALSAVOTran
    
    ''' <summary>
    ''' Wrapped message contract with no body members, so the request travels as an empty
    ''' GetBoAAAUPricingField wrapper element and the operation takes no arguments;
    ''' DebuggerStepThrough makes the debugger step over it, and EditorBrowsable Advanced hides it
    ''' from default IntelliSense listings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingField", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldRequest
        
        ''' <summary>
        ''' The class has no fields, so this parameterless constructor is its only constructor and
        ''' the one the serializer calls.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper named GetBoAAAUPricingFieldResponse; its single body member carries the
    ''' result table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldResponse
        
        ''' <summary>
        ''' Order 0 places the result as the first body element; IsNullable True means a Nothing
        ''' result is written as a nil element instead of being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public GetBoAAAUPricingFieldResult As dsClSetting.BoAAAUPricingFieldDataTable
        
        ''' <summary>
        ''' Used when a response is deserialized; the result field stays Nothing until the
        ''' serializer fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the result in one step; it stores the table reference
        ''' as given.
        ''' </summary>
        Public Sub New(ByVal GetBoAAAUPricingFieldResult As dsClSetting.BoAAAUPricingFieldDataTable)
            MyBase.New
            Me.GetBoAAAUPricingFieldResult = GetBoAAAUPricingFieldResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped request for the group-filtered lookup; the GetBoAAAUPricingFieldByGroupID wrapper
    ''' element holds the group identifier.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetBoAAAUPricingFieldByGroupID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class GetBoAAAUPricingFieldByGroupIDRequest
        
        ''' <summary>
        ''' Group identifier sent as a string; with IsNullable True, a Nothing value is sent as a
        ''' nil element rather than being omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public v_sGroupID As String
        
        ''' <summary>
        ''' Leaves v_sGroupID as Nothing, which is then serialized as nil.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the group identifier that the serializer writes as the first element in the body.
        ''' </summary>
        Public Sub New(ByVal v_sGroupID As String)
            MyBase.New
            Me.v_sGroupID = v_sGroupID
        End Sub
    End Class
    
End Namespace
