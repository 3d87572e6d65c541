' Gives typed access to the cells of rows in the DsProBndBo DataSet, and defines the
' event-argument objects that pair a typed row with a DataRowAction. Each typed row class keeps a
' reference to its own typed table and reaches every column through that table's column objects.
' Getters convert the stored object to the declared .NET type and turn a failed cast into a
' StrongTypingException. Because of that, callers must call the matching IsXNull function before
' reading a column that may hold DBNull. The SetXNull methods write DBNull so that those checks
' then report True. The event-argument classes only carry a row and an action, fixed when they are
' constructed.
Namespace RS_RadarReport
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class sp_RAMEclGenerateRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr27Null()
            ' Convert.DBNull is DBNull.Value, not Nothing, so IsNull on expyr27Column reports True
            ' afterwards. The write goes through the DataRow indexer, so a column with AllowDBNull
            ' set to False rejects it with NoNullAllowedException at this point rather than later.
            Me(Me.tablesp_RAMEclGenerate.expyr27Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr28Null() As Boolean
            ' DataRow.IsNull reads the current version of the row, which is the proposed value
            ' during an edit. It returns a plain Boolean for DBNull and does not throw the way a
            ' typed conversion of the same cell would.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr28Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr28Null()
            ' Clears expyr28 by storing DBNull through the indexer, so the row's column-change
            ' events fire and an attached row's state moves toward Modified, just as for any other
            ' value.
            Me(Me.tablesp_RAMEclGenerate.expyr28Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr29Null() As Boolean
            ' Looks the column up through the row's cached table reference, so it reads the same
            ' column object that the row's other expyr members use, with no name lookup at run
            ' time.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr29Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr29Null()
            ' Overwrites whatever expyr29 held with DBNull. A later Isexpyr29Null call on this row
            ' returns True until a real value is written again.
            Me(Me.tablesp_RAMEclGenerate.expyr29Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr30Null() As Boolean
            ' Use this test as the guard before any code converts expyr30 to a value type, because
            ' DBNull cannot be cast to one.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr30Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr30Null()
            ' Last of the expyr null setters on this row. Like the others, it can fail only if the
            ' column forbids nulls or the row is in a state where its cells cannot be written, for
            ' example a deleted row.
            Me(Me.tablesp_RAMEclGenerate.expyr30Column) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUpdInvTypeCalcRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, set once in the constructor. Every property and null
        ''' helper below takes its DataColumn from here, so it must already be assigned before any
        ''' of them run.
        ''' </summary>
        Private tablespUpdInvTypeCalc As spUpdInvTypeCalcDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' DataRow exposes no public constructor. The DataRowBuilder supplies the owning table
            ' and the record slot, so rows of this type are created through their table's row
            ' factory instead of by calling New directly.
            MyBase.New(rb)
            ' The base constructor has already set Me.Table, so the cast can run straight after
            ' it. If the builder belongs to a table that is not a spUpdInvTypeCalcDataTable, the
            ' cast throws InvalidCastException and no row is produced.
            Me.tablespUpdInvTypeCalc = CType(Me.Table,spUpdInvTypeCalcDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                ' The Try covers only the conversion. A cell holding DBNull cannot be converted to
                ' String, so the cast fails and control moves to the Catch.
                Try 
                    ' For example, a row loaded where Remarks came back empty from the database
                    ' holds DBNull. Reading this property then throws instead of returning
                    ' Nothing, so check IsRemarksNull first.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.RemarksColumn),String)
                Catch e As InvalidCastException
                    ' The caught exception is passed as the inner exception, so the original
                    ' conversion message stays available. The outer message always names the
                    ' column and the table.
                    Throw New StrongTypingException("The value for column 'Remarks' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer lets the DataColumn check the value against its type
                ' and constraints and raise the table's change events. A value the column rejects
                ' throws here, not when the data is saved.
                Me(Me.tablespUpdInvTypeCalc.RemarksColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Try 
                    ' The stored object is a boxed Date and is unboxed here. If the cell is
                    ' DBNull, the cast throws InvalidCastException, which the Catch below turns
                    ' into a StrongTypingException.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.AccDateColumn),Date)
                Catch e As InvalidCastException
                    ' Same wrapping as the Remarks getter, so callers can catch
                    ' StrongTypingException in one place for every column of this row.
                    Throw New StrongTypingException("The value for column 'AccDate' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing in VB stores Date's default value,
                ' the first of January of year 1, and not a null cell. Use SetAccDateNull to clear
                ' the column.
                Me(Me.tablespUpdInvTypeCalc.AccDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    ' Unboxes the stored Decimal. Example: a cell holding 1250.50 returns 1250.50,
                    ' while a DBNull cell ends up as a StrongTypingException that names Amount.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.AmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing stores 0 and not DBNull, so zero and "no amount" stay distinct
                ' only if SetAmountNull is used for the latter.
                Me(Me.tablespUpdInvTypeCalc.AmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriGL() As String
            Get
                Try 
                    ' Same conversion as Remarks. OriGL is read separately from NewGL, so one can
                    ' be null while the other holds a value, and each has its own null check.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.OriGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'OriGL' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value exactly as given, so whitespace or case in the string is not
                ' changed on the way in.
                Me(Me.tablespUpdInvTypeCalc.OriGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewGL() As String
            Get
                Try 
                    ' Reading NewGL on a row where only OriGL was filled throws, so test
                    ' IsNewGLNull before using the two values as a pair.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.NewGLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'NewGL' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write raises column-change events for NewGL only, so handlers watching OriGL
                ' are not notified.
                Me(Me.tablespUpdInvTypeCalc.NewGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            ' Guard for the Remarks getter. It returns True for DBNull and never throws for that
            ' case, so code can test the cell without a Try block.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.RemarksColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            ' After this call, IsRemarksNull returns True and reading Remarks throws until a
            ' string is assigned again.
            Me(Me.tablespUpdInvTypeCalc.RemarksColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccDateNull() As Boolean
            ' Call this before reading AccDate, because its getter cannot return a null Date and
            ' throws instead.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.AccDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccDateNull()
            ' This is the only way on this row to make AccDate null. Assigning Nothing to the
            ' property stores a default Date instead.
            Me(Me.tablespUpdInvTypeCalc.AccDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            ' Distinguishes a missing amount from an amount of zero, which the Decimal getter
            ' alone cannot do because DBNull makes it throw.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.AmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            ' Stores DBNull rather than 0, so IsAmountNull becomes True while summing code that
            ' skips null cells leaves this row out.
            Me(Me.tablespUpdInvTypeCalc.AmountColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriGLNull() As Boolean
            ' Each GL column has its own check. A True here says nothing about NewGL.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.OriGLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriGLNull()
            ' Clears OriGL alone and leaves NewGL untouched.
            Me(Me.tablespUpdInvTypeCalc.OriGLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewGLNull() As Boolean
            ' Test this before reading NewGL so that a null cell never reaches the String cast.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.NewGLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewGLNull()
            ' Last null setter of the row. It follows the same indexer path as the others, so
            ' column constraints and change events apply here as well.
            Me(Me.tablespUpdInvTypeCalc.NewGLColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EodBndValuationCheckingRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row the event concerns, passed by whoever raises the event and returned unchanged by
        ''' Row.
        ''' </summary>
        Private eventRow As sp_EodBndValuationCheckingRow
        
        ''' <summary>
        ''' Says what happened to the row, such as Add, Change or Delete, so one handler can branch
        ''' on it instead of needing separate events.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodBndValuationCheckingRow, ByVal action As DataRowAction)
            ' Calls the EventArgs constructor before the fields are stored. The argument has no
            ' other state to set up.
            MyBase.New
            ' The row is not checked, so a Nothing row is stored and later returned as Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodBndValuationCheckingRow
            Get
                ' Read-only, so a handler cannot replace the row it was given.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The value is fixed at construction, so every handler attached to the same event
                ' sees the same action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGenerateShadowPortfolioRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for this event. Handlers use it to reach pGenerateShadowPortfolio columns
        ''' without casting.
        ''' </summary>
        Private eventRow As pGenerateShadowPortfolioRow
        
        ''' <summary>
        ''' Kind of change reported with the row, kept alongside it for the lifetime of the argument
        ''' object.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGenerateShadowPortfolioRow, ByVal action As DataRowAction)
            MyBase.New
            ' Both values are copied into fields once. Neither can be changed afterwards because
            ' there are no setters.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGenerateShadowPortfolioRow
            Get
                ' Returns the same row object that was stored, not a copy, so changes made through
                ' it reach the table.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers compare this against DataRowAction members to decide whether the change
                ' affects them.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoBondDataRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row carried by a ReverseRepoBondData change notification.
        ''' </summary>
        Private eventRow As ReverseRepoBondDataRow
        
        ''' <summary>
        ''' Action recorded for the row, for example Delete when the row was removed from its table.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoBondDataRow, ByVal action As DataRowAction)
            MyBase.New
            ' Stored without validation. The row and the action are taken as the caller supplies
            ' them.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoBondDataRow
            Get
                ' Gives handlers the typed row directly, so reading its columns needs no cast from
                ' DataRow.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Read-only accessor for the action fixed at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoRDListingDataRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row that the ReverseRepoRDListingData change event is about.
        ''' </summary>
        Private eventRow As ReverseRepoRDListingDataRow
        
        ''' <summary>
        ''' What happened to that row, carried with it so one handler can serve several kinds of
        ''' change.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoRDListingDataRow, ByVal action As DataRowAction)
            MyBase.New
            ' Keeps the reference as given. The argument object does not own the row, which still
            ' belongs to its table.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoRDListingDataRow
            Get
                ' The row returned here is the live table row, so edits made through it raise the
                ' table's own events.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Constant for the life of this object, because it is set only in the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoREListingDataRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row passed to handlers of ReverseRepoREListingData changes.
        ''' </summary>
        Private eventRow As ReverseRepoREListingDataRow
        
        ''' <summary>
        ''' Action describing the change, set together with the row and never altered later.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoREListingDataRow, ByVal action As DataRowAction)
            MyBase.New
            ' Neither argument is checked here, so any DataRowAction value, including Nothing, is
            ' accepted.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoREListingDataRow
            Get
                ' Returns the stored row reference unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Lets handlers tell, for example, Add from Change without inspecting the row's
                ' state.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RPTMSTTRNDetailsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row of sp_RPTMSTTRNDetails involved in the change.
        ''' </summary>
        Private eventRow As sp_RPTMSTTRNDetailsRow
        
        ''' <summary>
        ''' The reported kind of change for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RPTMSTTRNDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            ' Row and action are bound together here, so every handler of one event receives a
            ' consistent pair.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RPTMSTTRNDetailsRow
            Get
                ' Typed accessor, so handlers can read the row's columns without casting.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Value given at construction, unchanged since.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetBndMstFundViewRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' sp_GetBndMstFundView row that the event reports on.
        ''' </summary>
        Private eventRow As sp_GetBndMstFundViewRow
        
        ''' <summary>
        ''' Kind of change, recorded next to the row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetBndMstFundViewRow, ByVal action As DataRowAction)
            MyBase.New
            ' The reference is stored as given. No copy of the row is taken.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetBndMstFundViewRow
            Get
                ' Same object the table holds, so reading it shows the row's values as they are
                ' now, not a snapshot taken when the event was raised.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Fixed action for this event instance.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetBndMstStockViewRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' sp_GetBndMstStockView row carried by the event.
        ''' </summary>
        Private eventRow As sp_GetBndMstStockViewRow
        
        ''' <summary>
        ''' Change kind paired with that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetBndMstStockViewRow, ByVal action As DataRowAction)
            MyBase.New
            ' Like the other event-argument constructors here, it only stores the two arguments
            ' and performs no checks or lookups.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetBndMstStockViewRow
            Get
                ' Returns the typed row stored at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Read-only, so the reported action cannot be rewritten by an earlier handler
                ' before a later one sees it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_ECLUpdateMstSPPIRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' sp_ECLUpdateMstSPPI row that the event concerns.
        ''' </summary>
        Private eventRow As sp_ECLUpdateMstSPPIRow
        
        ''' <summary>
        ''' Action applied to that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_ECLUpdateMstSPPIRow, ByVal action As DataRowAction)
            MyBase.New
            ' The row is kept by reference, so the argument stays tied to the row in its table.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_ECLUpdateMstSPPIRow
            Get
                ' Typed row for handlers of sp_ECLUpdateMstSPPI changes.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The stored action, unchanged since construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_PSECL_UpdateMstRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' sp_PSECL_UpdateMst row reported by the event.
        ''' </summary>
        Private eventRow As sp_PSECL_UpdateMstRow
        
        ''' <summary>
        ''' Kind of change reported with it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_PSECL_UpdateMstRow, ByVal action As DataRowAction)
            MyBase.New
            ' Assigned once. The class offers no way to change it afterwards.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_PSECL_UpdateMstRow
            Get
                ' Returns the row exactly as stored.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers branch on this value to react only to the actions they care about.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAASPPIHstRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' BoAAASPPIHst row involved in the change.
        ''' </summary>
        Private eventRow As BoAAASPPIHstRow
        
        ''' <summary>
        ''' Action recorded for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAASPPIHstRow, ByVal action As DataRowAction)
            MyBase.New
            ' The pair is fixed here, so the argument object can be handed to several handlers in
            ' turn without changing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAASPPIHstRow
            Get
                ' Live row reference, not a copy.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Read-only view of the action given to the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ECLDiminutionReportRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' ECLDiminutionReport row that the event carries.
        ''' </summary>
        Private eventRow As ECLDiminutionReportRow
        
        ''' <summary>
        ''' Reported change for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ECLDiminutionReportRow, ByVal action As DataRowAction)
            MyBase.New
            ' Stored without checks, so a Nothing row passes straight through to Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ECLDiminutionReportRow
            Get
                ' Typed row for ECLDiminutionReport handlers.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Action set at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SPPIPassFailReportRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' SPPIPassFailReport row reported by the event.
        ''' </summary>
        Private eventRow As SPPIPassFailReportRow
        
        ''' <summary>
        ''' Kind of change to that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SPPIPassFailReportRow, ByVal action As DataRowAction)
            MyBase.New
            ' Binds the row to this argument object for its whole lifetime.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SPPIPassFailReportRow
            Get
                ' Returns the stored typed row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Fixed for the life of the event argument.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexDiminutionPriceHstRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' LorvoVexDiminutionPriceHst row involved in the change.
        ''' </summary>
        Private eventRow As LorvoVexDiminutionPriceHstRow
        
        ''' <summary>
        ''' Action paired with that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexDiminutionPriceHstRow, ByVal action As DataRowAction)
            MyBase.New
            ' Kept by reference, so the argument reflects later edits to the same row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexDiminutionPriceHstRow
            Get
                ' Typed accessor for handlers of this table's events.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Reports the action recorded at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RAMEclGenerateRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' sp_RAMEclGenerate row, the same row type whose expyr null helpers appear earlier,
        ''' carried by this event.
        ''' </summary>
        Private eventRow As sp_RAMEclGenerateRow
        
        ''' <summary>
        ''' Change kind for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RAMEclGenerateRow, ByVal action As DataRowAction)
            MyBase.New
            ' Row and action are taken as given. Nothing here validates that the action fits the
            ' row's current state.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RAMEclGenerateRow
            Get
                ' Returns the typed row, so a handler can call helpers such as Isexpyr28Null on it
                ' directly.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action given to the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class spUpdInvTypeCalcRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' spUpdInvTypeCalc row that the event reports, the row type that exposes Remarks, AccDate,
        ''' Amount, OriGL and NewGL above.
        ''' </summary>
        Private eventRow As spUpdInvTypeCalcRow
        
        ''' <summary>
        ''' Kind of change made to that row, stored next to it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spUpdInvTypeCalcRow, ByVal action As DataRowAction)
            ' Only the EventArgs base needs initialising. The two fields hold all of this
            ' argument's state.
            MyBase.New
            ' Keeps a reference to the live row, so reading its typed properties in a handler
            ' shows the row's current values and still throws StrongTypingException for DBNull
            ' cells.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
End Namespace
