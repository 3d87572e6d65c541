' Gives typed access to columns of DataRow subclasses and wraps rows of this DataSet in
' event-argument objects. Each row class keeps one reference to its own typed table and uses that
' table's column objects as keys for the DataRow indexer. For each column there is a typed
' read/write property plus an IsXNull test and a SetXNull writer that stores DBNull. The typed
' getters catch the InvalidCastException raised when a cell holds DBNull and rethrow it as
' StrongTypingException, so callers test IsXNull before reading. Each event-argument class pairs
' one typed row with a DataRowAction in its constructor and never changes either afterward.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_Setting
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RAMEclGenerateRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull rather than Nothing, so IsNull on the same column reports True afterward.
        ''' The write goes through the DataRow indexer, so the column's rules still apply: a
        ''' read-only column or one with AllowDBNull set to False can reject it with an exception
        ''' instead of keeping the old value. DebuggerNonUserCode makes the debugger step over this
        ''' member by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr27Null()
            ' Takes the column object from the row's own table reference, so the write cannot land
            ' on a same-named column of another table. A value write through the indexer turns an
            ' Unchanged row into Modified.
            Me(Me.tablesp_RAMEclGenerate.expyr27Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull reads the row's default version: the proposed value while an edit is
        ''' open, the current value otherwise. On a deleted row there is no default version, and
        ''' DataRow raises DeletedRowInaccessibleException instead of returning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr28Null() As Boolean
            ' Example: calling Setexpyr28Null and then this returns True; any non-null assignment
            ' to the column in between makes it return False again.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr28Column)
        End Function
        
        ''' <summary>
        ''' Clearing a column that already holds DBNull still performs a write. The table's
        ''' ColumnChanging and ColumnChanged events are raised again for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr28Null()
            ' The table holds only one expyr28 column object. Renaming or retyping that column
            ' means changing this pair and any typed accessor for it together.
            Me(Me.tablesp_RAMEclGenerate.expyr28Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns a plain Boolean and does not throw when the cell is DBNull, so it serves as the
        ''' guard before any typed read of expyr29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr29Null() As Boolean
            ' Compares against DBNull only. A stored numeric zero or any other real value counts
            ' as not null.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr29Column)
        End Function
        
        ''' <summary>
        ''' Pairs with Isexpyr29Null above. After this call, that test returns True until a real
        ''' value is written to the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr29Null()
            ' If an edit is open on the row, this changes only the proposed value. The current
            ' value stays as it was until the edit ends.
            Me(Me.tablesp_RAMEclGenerate.expyr29Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same pattern as the checks above, applied to the expyr30 column. It is the only way on
        ''' this row to tell a missing expyr30 from a stored value without catching exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isexpyr30Null() As Boolean
            ' Evaluated on every call, so the answer reflects writes made since the previous
            ' check.
            Return Me.IsNull(Me.tablesp_RAMEclGenerate.expyr30Column)
        End Function
        
        ''' <summary>
        ''' Clears expyr30 only; the other expyr columns keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setexpyr30Null()
            ' Like the other null setters, this can fail when the column disallows DBNull, and the
            ' exception then reaches the caller.
            Me(Me.tablesp_RAMEclGenerate.expyr30Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed row with five columns: Remarks, OriGL and NewGL as String, AccDate as Date and Amount
    ''' as Decimal. Each column has a typed property and an IsXNull/SetXNull pair. The constructor
    ''' is Friend, so code outside this assembly cannot create these rows directly and gets them
    ''' through a DataRowBuilder.
    ''' </summary>
    Public Class spUpdInvTypeCalcRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Assigned once in the constructor and never reassigned, so every accessor below uses the
        ''' table the row was built for without repeating the cast.
        ''' </summary>
        Private tablespUpdInvTypeCalc As spUpdInvTypeCalcDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first: it binds the row to the table carried by the
            ' builder, and the next line reads that Table property.
            MyBase.New(rb)
            ' CType throws InvalidCastException when the builder's table is not a
            ' spUpdInvTypeCalcDataTable, so a row of this type cannot exist on any other table.
            Me.tablespUpdInvTypeCalc = CType(Me.Table,spUpdInvTypeCalcDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                ' A DBNull cell cannot convert to String. The resulting InvalidCastException is
                ' caught and rethrown as StrongTypingException, keeping the original exception as
                ' the inner one.
                Try 
                    Return CType(Me(Me.tablespUpdInvTypeCalc.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is fixed text naming only the column and table. A handler that
                    ' needs to know which row failed must keep the row reference itself.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, where the column's rules apply. A successful
                ' non-DBNull write makes IsRemarksNull return False.
                Me(Me.tablespUpdInvTypeCalc.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                ' Date is a value type, so this getter cannot signal a missing date with Nothing.
                ' A DBNull cell ends in the StrongTypingException instead.
                Try 
                    ' For a cell holding a Date, CType unboxes it directly. A DBNull cell makes
                    ' CType raise InvalidCastException, and that exception is what sends control
                    ' into the Catch.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.AccDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccDate' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value parameter is a Date, so assigning Nothing from Visual Basic stores
                ' Date.MinValue, not DBNull. Use SetAccDateNull to clear the column.
                Me(Me.tablespUpdInvTypeCalc.AccDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                ' Example: after SetAmountNull, IsAmountNull returns True and reading Amount
                ' throws StrongTypingException. After Amount = 12.50D, IsAmountNull returns False
                ' and Amount returns 12.50.
                Try 
                    ' Only the DBNull case is caught here. Other failures during the read pass to
                    ' the caller unchanged.
                    Return CType(Me(Me.tablespUpdInvTypeCalc.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing yields 0D and stores a real zero. Zero and missing therefore
                ' stay distinct only when SetAmountNull is used for the missing case.
                Me(Me.tablespUpdInvTypeCalc.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriGL() As String
            Get
                ' Reading this after SetOriGLNull raises StrongTypingException. Any string value
                ' stored in the column comes back unchanged.
                Try 
                    Return CType(Me(Me.tablespUpdInvTypeCalc.OriGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rethrowing keeps the original InvalidCastException as InnerException, so the
                    ' underlying conversion failure stays visible.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriGL' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the new value over the current one. Whether OriGL and NewGL must differ
                ' is not checked here.
                Me(Me.tablespUpdInvTypeCalc.OriGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewGL() As String
            Get
                ' Follows the same read path as OriGL, but through NewGLColumn. A null in one
                ' column says nothing about the other.
                Try 
                    Return CType(Me(Me.tablespUpdInvTypeCalc.NewGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text calls the cell DBNull, but the Catch takes every
                    ' InvalidCastException raised by this read.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewGL' in table 'spUpdInvTypeCalc' is DBNull.", e)
                End Try
            End Get
            Set
                ' Unlike the Date and Decimal setters, a String setter receives Nothing as a null
                ' reference and passes it on to DataRow. Use SetNewGLNull when DBNull is
                ' specifically required.
                Me(Me.tablespUpdInvTypeCalc.NewGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRemarksNull() As Boolean
            ' The safe check before reading Remarks. It returns False for any stored string,
            ' however short.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRemarksNull()
            ' Stores DBNull so the Remarks getter will throw until a new value is assigned.
            Me(Me.tablespUpdInvTypeCalc.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccDateNull() As Boolean
            ' Checks the row's default version, so during an open edit it reports the proposed
            ' date, not the committed one.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.AccDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccDateNull()
            ' The only member of this row that puts DBNull into AccDate; the property setter
            ' cannot do it.
            Me(Me.tablespUpdInvTypeCalc.AccDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmountNull() As Boolean
            ' Returns True only for DBNull. An Amount of 0D returns False.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmountNull()
            ' Clears Amount. This is the only way through this row to mark the amount missing
            ' instead of zero.
            Me(Me.tablespUpdInvTypeCalc.AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOriGLNull() As Boolean
            ' Call this before reading OriGL when the column may be empty, to avoid the
            ' StrongTypingException path.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.OriGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOriGLNull()
            ' Clears only OriGL. NewGL and the other columns keep their values, so a row can hold
            ' one GL column and not the other.
            Me(Me.tablespUpdInvTypeCalc.OriGLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNewGLNull() As Boolean
            ' Same DBNull test against NewGLColumn. It is independent of IsOriGLNull.
            Return Me.IsNull(Me.tablespUpdInvTypeCalc.NewGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNewGLNull()
            ' After this, both IsNewGLNull and the NewGL getter report the null state: the first
            ' returns True, the second throws.
            Me(Me.tablespUpdInvTypeCalc.NewGLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EodBndValuationCheckingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the row, not a copy. A handler that reads it later sees the row's
        ''' values as they are at that moment.
        ''' </summary>
        Private eventRow As sp_EodBndValuationCheckingRow
        
        ''' <summary>
        ''' A DataRowAction value such as Add, Change, Delete, Commit or Rollback. It tells a
        ''' handler which kind of change this object reports.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodBndValuationCheckingRow, ByVal action As Global.System.Data.DataRowAction)
            ' Neither argument is checked. A Nothing row is accepted here and later returned as is
            ' from Row.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodBndValuationCheckingRow
            Get
                ' Returns the stored reference. There is no setter, so the row cannot be replaced
                ' after construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given to the constructor, unchanged for the life of this
                ' object.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGenerateShadowPortfolioRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same row-plus-action pattern, typed to pGenerateShadowPortfolioRow so handlers need no
        ''' cast.
        ''' </summary>
        Private eventRow As pGenerateShadowPortfolioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGenerateShadowPortfolioRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores both arguments and does nothing else. Creating this object does not touch the
            ' row or its table.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGenerateShadowPortfolioRow
            Get
                ' The reference handed to the constructor, returned as is.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoBondDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to ReverseRepoBondDataRow; the constructor accepts no other row class.
        ''' </summary>
        Private eventRow As ReverseRepoBondDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoBondDataRow, ByVal action As Global.System.Data.DataRowAction)
            ' Both fields are set here and only read afterward, so every reader of this object
            ' sees the same pair.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoBondDataRow
            Get
                ' Returns the same row object that was passed in, so changes made through it
                ' affect the table that owns the row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets a handler tell, for example, an Add from a Delete for the same
                ' ReverseRepoBondDataRow.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoRDListingDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Keeps the ReverseRepoRDListingDataRow reference passed to the constructor.
        ''' </summary>
        Private eventRow As ReverseRepoRDListingDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoRDListingDataRow, ByVal action As Global.System.Data.DataRowAction)
            ' Records the row and action exactly as given, with no validation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoRDListingDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Action is read-only, so one instance always describes a single change.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ReverseRepoREListingDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the ReverseRepoREListingDataRow; because it is only a reference, it does not
        ''' preserve earlier values of the row.
        ''' </summary>
        Private eventRow As ReverseRepoREListingDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ReverseRepoREListingDataRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs constructor runs first; the two fields follow and are never
            ' assigned again.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ReverseRepoREListingDataRow
            Get
                ' Returns the row unchanged; no conversion or lookup happens here.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RPTMSTTRNDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to sp_RPTMSTTRNDetailsRow, so reading Row needs no cast.
        ''' </summary>
        Private eventRow As sp_RPTMSTTRNDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RPTMSTTRNDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            ' Accepts any DataRowAction value, including Nothing, and stores it unchanged.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RPTMSTTRNDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action, so repeated reads give the same value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetBndMstFundViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the sp_GetBndMstFundViewRow concerned.
        ''' </summary>
        Private eventRow As sp_GetBndMstFundViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetBndMstFundViewRow, ByVal action As Global.System.Data.DataRowAction)
            ' Assigns both fields once. No other member here writes to them.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetBndMstFundViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Reports which kind of change is being signalled for the fund-view row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetBndMstStockViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the sp_GetBndMstStockViewRow concerned; it is separate from the fund-view
        ''' class above, so the two types cannot be swapped.
        ''' </summary>
        Private eventRow As sp_GetBndMstStockViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetBndMstStockViewRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the pair without copying the row.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetBndMstStockViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only action value, fixed at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_ECLUpdateMstSPPIRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to sp_ECLUpdateMstSPPIRow.
        ''' </summary>
        Private eventRow As sp_ECLUpdateMstSPPIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_ECLUpdateMstSPPIRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the row and action in the order given; no checks or side effects.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_ECLUpdateMstSPPIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Same read-only action access as the other event classes here.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_PSECL_UpdateMstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to sp_PSECL_UpdateMstRow.
        ''' </summary>
        Private eventRow As sp_PSECL_UpdateMstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_PSECL_UpdateMstRow, ByVal action As Global.System.Data.DataRowAction)
            ' Keeps the exact references passed in; Nothing is stored if given.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_PSECL_UpdateMstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action fixed at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAASPPIHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to BoAAASPPIHstRow.
        ''' </summary>
        Private eventRow As BoAAASPPIHstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAASPPIHstRow, ByVal action As Global.System.Data.DataRowAction)
            ' Assigns the two fields once, making the object a fixed pair from here on.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAASPPIHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only; no member of this class changes it after the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class ECLDiminutionReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to ECLDiminutionReportRow.
        ''' </summary>
        Private eventRow As ECLDiminutionReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As ECLDiminutionReportRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores both values as given, with no validation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As ECLDiminutionReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action value exactly as passed to the constructor.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SPPIPassFailReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to SPPIPassFailReportRow.
        ''' </summary>
        Private eventRow As SPPIPassFailReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SPPIPassFailReportRow, ByVal action As Global.System.Data.DataRowAction)
            ' Records the row and action; nothing else is done at construction.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SPPIPassFailReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Same fixed action access as the other event classes.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexDiminutionPriceHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a LorvoVexDiminutionPriceHstRow and its action, both fixed at construction.
        ''' </summary>
        Private eventRow As LorvoVexDiminutionPriceHstRow
        
        ''' <summary>
        ''' No member of this class writes to this field after construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexDiminutionPriceHstRow, ByVal action As Global.System.Data.DataRowAction)
            ' Accepts the row and action without checking either.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexDiminutionPriceHstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RAMEclGenerateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to sp_RAMEclGenerateRow, the row class whose expyr null helpers appear at the top
        ''' of this file.
        ''' </summary>
        Private eventRow As sp_RAMEclGenerateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RAMEclGenerateRow, ByVal action As Global.System.Data.DataRowAction)
            ' Stores the pair, so a handler can call those IsExpyr null checks on Row before
            ' reading values.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_RAMEclGenerateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action fixed at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class spUpdInvTypeCalcRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the spUpdInvTypeCalcRow the change concerns, the typed row class defined
        ''' earlier in this file.
        ''' </summary>
        Private eventRow As spUpdInvTypeCalcRow
        
        ''' <summary>
        ''' The kind of change reported for that row, fixed once set.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spUpdInvTypeCalcRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs constructor, then stores the row and action; neither field is
            ' validated or reassigned here.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
End Namespace
