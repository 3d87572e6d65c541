Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class fn_GetUTFFloatPriceRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' DebuggerNonUserCode marks this member as non-user code. With Just My Code on,
            ''' stepping passes over it and goes on into the calling code.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As fn_GetUTFFloatPriceRow, ByVal action As Global.System.Data.DataRowAction)
                ' Row and action are stored as given. Nothing here checks that the action agrees
                ' with the row's RowState, so handlers should not assume they match.
                Me.eventRow = row
                ' Both values are set only in this constructor and exposed through read-only
                ' properties. Every handler attached to the same event therefore gets the same row
                ' and action.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row has no setter, so a handler cannot point the argument at a different row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As fn_GetUTFFloatPriceRow
                Get
                    ' Returns the same object passed to the constructor, not a copy. A handler
                    ' that writes to it changes that row, and later handlers see the change.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action has no setter. Handlers can read what happened to the row but cannot report a
            ''' different action to later handlers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' When Action is Delete, reading the row's current column values may throw
                    ' DeletedRowInaccessibleException. Check Action before reading any field, and
                    ' use DataRowVersion.Original for deleted rows.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' The typed DataSet generator named in the attribute writes the classes in this file.
        ''' Updating the service reference rewrites the file, so hand edits made here are lost.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoUTFDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the row given to the constructor. It is typed as BoUTFDistTrnRow, so code that
            ''' reads it through Row gets the typed members with no cast from DataRow.
            ''' </summary>
            Private eventRow As BoUTFDistTrnRow
            
            ''' <summary>
            ''' DataRowAction is an enumeration and so a value type. This field keeps its own copy
            ''' of the action, and nothing the caller later does to its own variable can change it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor is Public, so any code can build this argument, not only the
            ''' dataset. A hand-built instance may pair a row with an action that never happened to
            ''' it. Neither parameter is checked: a Nothing row is stored, and so is a numeric
            ''' action with no named member, such as 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoUTFDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' Stored without a null check or a copy, under the same rules as the other
                ' row-change event classes in this file.
                Me.eventRow = row
                ' The action is assigned after the row, but the order has no effect. No member
                ' reads either field until the constructor has returned.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' A handler declared with this class's own delegate gets a BoUTFDistTrnRow here
            ''' directly. If the constructor was given Nothing, the getter returns Nothing, so test
            ''' e.Row IsNot Nothing wherever instances may be built by hand.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoUTFDistTrnRow
                Get
                    ' Returns the constructor's reference. Writes made through it reach the same
                    ' BoUTFDistTrnRow every other handler holds.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration: Delete is 1, Change 2, Rollback 4, Commit 8,
            ''' Add 16, ChangeOriginal 32 and ChangeCurrentAndOriginal 64. An equality test against
            ''' Change is false for 64, so a handler must test each member it means to react to.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For a Delete action, read this before touching the row's current values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries an fn_UTFSetProcessAccDateRow and its DataRowAction. The fields are set once in
        ''' the constructor and read through getter-only properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class fn_UTFSetProcessAccDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The fn_UTFSetProcessAccDateRow carried by the event. It is Private and reachable
            ''' from outside only through Row, which has no setter, so after construction it never
            ''' points at another row.
            ''' </summary>
            Private eventRow As fn_UTFSetProcessAccDateRow
            
            ''' <summary>
            ''' The enum's default, DataRowAction.Nothing (0), appears here only when a caller
            ''' passes it, because the constructor always assigns this field.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' This is the class's only constructor, so every instance gets both values. There is
            ''' no parameterless form and no way to create the argument with only a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As fn_UTFSetProcessAccDateRow, ByVal action As Global.System.Data.DataRowAction)
                ' There is no null check. New fn_UTFSetProcessAccDateRowChangeEvent(Nothing,
                ' DataRowAction.Add) succeeds, and the failure only appears later, when a handler
                ' reads a column through Row.
                Me.eventRow = row
                ' Once this line runs the pair is complete, and no member of this class changes
                ' either field again.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as fn_UTFSetProcessAccDateRow instead of the general row type, so a handler
            ''' reaches the row's own properties without a cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As fn_UTFSetProcessAccDateRow
                Get
                    ' The same instance passed in. No copy is made.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A handler that should react only to new rows tests Action = DataRowAction.Add (16).
            ''' Any other value passed to the constructor, such as Commit (8) or Rollback (4), fails
            ''' that test and is ignored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Test for Delete before reading current values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a tmpUTFDailyIncomeDistTrnRow and its DataRowAction. The pair is fixed at
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpUTFDailyIncomeDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row reference for the event, typed as tmpUTFDailyIncomeDistTrnRow. A handler that
            ''' stores the whole argument also keeps this row reachable for as long as it holds the
            ''' argument.
            ''' </summary>
            Private eventRow As tmpUTFDailyIncomeDistTrnRow
            
            ''' <summary>
            ''' The enum is stored as an Integer. To test one flag, use (Action And
            ''' DataRowAction.Delete) &lt;&gt; 0, which is true for Delete (1) or for 3 and false
            ''' for Add (16).
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row parameter accepts only a tmpUTFDailyIncomeDistTrnRow, so passing a row of
            ''' another typed table here is a compile error, not a runtime failure.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpUTFDailyIncomeDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' Only the reference is stored. The row's own RowState can keep changing after
                ' this point, so a handler that reads RowState sees the state at the moment it
                ' reads, not at construction.
                Me.eventRow = row
                ' The action, unlike the row, is a snapshot and stays what the constructor
                ' received.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Getter-only: in Visual Basic, writing e.Row = x inside a handler does not compile.
            ''' The members of the returned row stay writable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpUTFDailyIncomeDistTrnRow
                Get
                    ' The same instance passed in. A Nothing given to the constructor comes back
                    ' here unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Select Case e.Action with Case DataRowAction.Add, DataRowAction.Change matches exact
            ''' values only. A combined flags value such as 3 matches neither case and falls to Case
            ''' Else.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored value unchanged. Two reads in one handler always agree,
                    ' because no member of the class writes this field after construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a spGenDailyIncomeDistTrnRow and its DataRowAction. Both are read-only after
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGenDailyIncomeDistTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row for a spGenDailyIncomeDistTrnRowChangeEvent. The field is not declared ReadOnly,
            ''' yet within this class only the constructor assigns it.
            ''' </summary>
            Private eventRow As spGenDailyIncomeDistTrnRow
            
            ''' <summary>
            ''' The same applies to the action: only the constructor assigns it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Each instance holds just two fields and subscribes to nothing, so apart from the row
            ''' it keeps no other object alive.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGenDailyIncomeDistTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' A Nothing row is stored as Nothing. A handler can tell this case apart only by
                ' testing e.Row Is Nothing.
                Me.eventRow = row
                ' This is the final step and nothing else needs setting up, so the instance is
                ' usable as soon as New returns.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Each read returns the stored reference, so two reads in one handler give the same
            ''' object and e.Row Is e.Row is True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGenDailyIncomeDistTrnRow
                Get
                    ' The same instance passed in. Edits made through it are seen by every handler
                    ' of the event.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' ChangeOriginal (32) marks a change to the row's original version only. A handler
            ''' that compares only current values may find nothing different for that action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The getter just returns the field, with no computation, so calling it
                    ' repeatedly inside a handler costs nothing extra.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a spUTFMatchingProcessRetailRow and its DataRowAction. Both are fixed when the
        ''' argument is built.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUTFMatchingProcessRetailRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed row for the event. A handler that keeps this reference after returning still
            ''' points at the live row, whose values can change afterwards.
            ''' </summary>
            Private eventRow As spUTFMatchingProcessRetailRow
            
            ''' <summary>
            ''' Before the constructor runs, the field would read DataRowAction.Nothing (0). The
            ''' constructor always overwrites it with the value the caller passed.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are ByVal. For a reference type this copies the reference, not the
            ''' row, so the field and the caller's variable name the same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUTFMatchingProcessRetailRow, ByVal action As Global.System.Data.DataRowAction)
                ' Arguments are evaluated before New is entered. If the caller's expression for
                ' either argument throws, no instance is created and no half-built object can be
                ' seen.
                Me.eventRow = row
                ' With both fields set by the same call, Row and Action always answer from one
                ' construction.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The return type ties this argument to spUTFMatchingProcessRetailRow. A handler
            ''' written for another table's argument class cannot be passed this one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUTFMatchingProcessRetailRow
                Get
                    ' The same instance passed in. No copy is made.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' To test one flag inside a combined value, use
            ''' e.Action.HasFlag(DataRowAction.Change). It is True for 2 and for 3 (Delete plus
            ''' Change), and False for 64.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Delete, Commit and Rollback can all arrive here, not only Add and Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries an aaUTFSecurityPdfRow and its DataRowAction. Both are read-only after
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaUTFSecurityPdfRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The aaUTFSecurityPdfRow carried by the event. It is held by reference for as long as
            ''' this argument object lives.
            ''' </summary>
            Private eventRow As aaUTFSecurityPdfRow
            
            ''' <summary>
            ''' Because the enumeration carries the Flags attribute, a stored value of 3 prints as
            ''' "Delete, Change" through ToString, which helps when logging actions that are
            ''' combined.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' There are no overloads and no optional parameters, so both the row and the action
            ''' must be supplied every time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaUTFSecurityPdfRow, ByVal action As Global.System.Data.DataRowAction)
                ' The row is stored without checking that it belongs to any table, so a detached
                ' row is accepted.
                Me.eventRow = row
                ' The constructor returns no status and cannot fail by itself, since it only
                ' copies two values.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The getter has no side effects and does not touch the row, so reading e.Row never
            ''' changes the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaUTFSecurityPdfRow
                Get
                    ' The same instance passed in. A Nothing given to the constructor comes back
                    ' unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Row and Action are read independently. When Row is Nothing, Action still returns
            ''' whatever value was passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The value is returned as a copy. A handler that assigns it to a local and
                    ' then changes the local leaves this field as it was.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a sp_GetCommisionChargesRateRow and its DataRowAction. Both are fixed when the
        ''' argument is built.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetCommisionChargesRateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row for the event. The name sp_GetCommisionChargesRateRow has exactly this spelling,
            ''' and handlers must refer to the type by it.
            ''' </summary>
            Private eventRow As sp_GetCommisionChargesRateRow
            
            ''' <summary>
            ''' Stored next to the row. The two fields have no link except that the same constructor
            ''' call sets them.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' This argument carries no sender. The delegate passes the sender separately, so a
            ''' handler that needs the source object reads its first parameter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetCommisionChargesRateRow, ByVal action As Global.System.Data.DataRowAction)
                ' The row is stored as given; the class makes no copy of it.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Because the row is live, a handler that reads several columns sees a consistent set
            ''' only if no other code edits the row between the reads.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetCommisionChargesRateRow
                Get
                    ' The same instance passed in. Edits made through it reach every handler of
                    ' the event.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction.Nothing (0) means no action was recorded. A handler that receives it
            ''' has no change to react to and can return at once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a tmpUTFDailyIncomeWithFundNameRow and its DataRowAction. Both are read-only
        ''' after construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpUTFDailyIncomeWithFundNameRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row for the event, typed as tmpUTFDailyIncomeWithFundNameRow and exposed only
            ''' through the getter-only Row.
            ''' </summary>
            Private eventRow As tmpUTFDailyIncomeWithFundNameRow
            
            ''' <summary>
            ''' Stored next to the row, and set only in the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Instances are plain objects with no Dispose, so they need no cleanup and are
            ''' collected once no handler holds them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpUTFDailyIncomeWithFundNameRow, ByVal action As Global.System.Data.DataRowAction)
                ' The stored reference is whatever the caller passed, including Nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' A handler that changes columns through this row changes the row itself, so later
            ''' readers of that row see the new values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpUTFDailyIncomeWithFundNameRow
                Get
                    ' The same instance passed in. No copy is made.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Add (16) and Change (2) share no bits, so (Action And DataRowAction.Change) &lt;&gt;
            ''' 0 is False for a pure Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a sp_tmpUTFDailyIncomeDistTrnGetDataRow and its DataRowAction. Both are fixed at
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_tmpUTFDailyIncomeDistTrnGetDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The sp_tmpUTFDailyIncomeDistTrnGetDataRow carried by the event. Only the constructor
            ''' in this class sets it.
            ''' </summary>
            Private eventRow As sp_tmpUTFDailyIncomeDistTrnGetDataRow
            
            ''' <summary>
            ''' Holds the action the caller passed. No member recomputes it from the row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row type in the parameter list differs from tmpUTFDailyIncomeDistTrnRow, so this
            ''' constructor accepts only its own table's rows, even though the names look alike.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_tmpUTFDailyIncomeDistTrnGetDataRow, ByVal action As Global.System.Data.DataRowAction)
                ' The reference is stored without validation.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' If the argument is built with Nothing, this getter returns Nothing, so code that
            ''' follows Row into its members should check first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_tmpUTFDailyIncomeDistTrnGetDataRow
                Get
                    ' The same instance passed in. A Nothing given to the constructor comes back
                    ' unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action describes the row at the moment the argument was built. A later change to the
            ''' row does not update it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries a FoUTFLoaddataorderRow and its DataRowAction. Both are read-only after
        ''' construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoUTFLoaddataorderRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row for the FoUTFLoaddataorderRow event. The field is private and read only through
            ''' Row.
            ''' </summary>
            Private eventRow As FoUTFLoaddataorderRow
            
            ''' <summary>
            ''' The action passed to the constructor, kept unchanged for every handler that reads
            ''' it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' This constructor is public like the others in this file, so handlers cannot assume
            ''' the dataset itself raised an instance they receive.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoUTFLoaddataorderRow, ByVal action As Global.System.Data.DataRowAction)
                ' The row is stored as a reference, with no copy and no check.
                Me.eventRow = row
                ' The final assignment. After it, neither field changes for the life of the
                ' instance.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The getter returns the live row. A handler that must not alter shared state should
            ''' read columns and leave them unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoUTFLoaddataorderRow
                Get
                    ' The same instance passed in. Edits made through it are seen by every handler
                    ' of the event.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A Delete (1) combined with another flag still has bit 1 set, so test (Action And
            ''' DataRowAction.Delete) &lt;&gt; 0 rather than equality before reading current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For a Delete action, reading current column values may throw. Use the
                    ' Original version instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Each delegate takes sender As Object and its matching event class. The sender must be
        ''' cast before any table member is used. TryCast gives Nothing when the sender is some
        ''' other type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_GetUTFFloatPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_GetUTFFloatPriceRowChangeEvent)
        
        ''' <summary>
        ''' Same shape as every delegate in this group: sender As Object plus the row-change
        ''' argument for its own row type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFDistTrnRowChangeEvent)
        
        ''' <summary>
        ''' A handler must match this signature exactly under Option Strict On. Visual Basic's
        ''' relaxed delegate conversion also lets a Sub with no parameters be attached with
        ''' AddressOf.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub fn_UTFSetProcessAccDateRowChangeEventHandler(ByVal sender As Object, ByVal e As fn_UTFSetProcessAccDateRowChangeEvent)
        
        ''' <summary>
        ''' Delegate types are multicast. Each AddHandler appends to the invocation list, and the
        ''' handlers run in the order they were added.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenDailyIncomeDistTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenDailyIncomeDistTrnRowChangeEvent)
        
        ''' <summary>
        ''' If one handler throws, the exception leaves the invocation, and the handlers after it in
        ''' the list do not run.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRetailRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRetailRowChangeEvent)
        
        ''' <summary>
        ''' The delegate is a Sub, so handlers return nothing. A handler can pass information back
        ''' only by writing to e.Row, which the argument leaves writable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFSecurityPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFSecurityPdfRowChangeEvent)
        
        ''' <summary>
        ''' Declared inside DsProUTFFo, so code outside the class names it
        ''' DsProUTFFo.sp_GetCommisionChargesRateRowChangeEventHandler.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetCommisionChargesRateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetCommisionChargesRateRowChangeEvent)
        
        ''' <summary>
        ''' Attaching the same method twice puts it in the list twice, so it runs twice for each
        ''' event. Each RemoveHandler call removes one entry.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFLoaddataorderRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFLoaddataorderRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnSettleDateRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnSettleDateRowChangeEvent)
        
        ''' <summary>
        ''' sender is Object. DirectCast to the expected type throws InvalidCastException when the
        ''' sender is of another type, while TryCast returns Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnRowChangeEvent)
        
        ''' <summary>
        ''' RemoveHandler needs the same method and, for an instance method, the same target object.
        ''' The same method on another instance is not removed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingTrnRowChangeEvent)
        
        ''' <summary>
        ''' An event source that outlives its subscribers keeps each subscriber's object reachable
        ''' until RemoveHandler is called.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAUPricingInputTrnPerfEqualRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAUPricingInputTrnPerfEqualRowChangeEvent)
        
        ''' <summary>
        ''' A lambda written as Sub(s, e) takes its parameter types from this signature, so e is
        ''' already typed with no declaration.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessGrpCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFProcessSequenceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFProcessSequenceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Option Strict Off in this file does not carry over to handlers in other files. A handler
        ''' in a file with Option Strict On must still cast sender before using it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoUTFUnitPricesTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoUTFUnitPricesTrnRowChangeEvent)
        
        ''' <summary>
        ''' Two delegate types with the same signature are still separate types. A variable of one
        ''' cannot hold an instance of the other without creating a new delegate from it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' A separate type from the handler above, so the two events keep separate invocation lists
        ''' even though their shapes match.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoUTFPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoUTFPositionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, but calling Invoke on a delegate
        ''' variable that is Nothing throws NullReferenceException.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TempVVMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As TempVVMappingRowChangeEvent)
        
        ''' <summary>
        ''' The leading underscore is part of the type name, and the matching event class uses the
        ''' same name.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _SettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _SettingRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spAutoCreateMaturedFundOPOrderRowChangeEventHandler(ByVal sender As Object, ByVal e As spAutoCreateMaturedFundOPOrderRowChangeEvent)
        
        ''' <summary>
        ''' Every handler in the list receives the same e instance, and none can replace it for the
        ''' handlers after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaUTFCorporateEventSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As paaUTFCorporateEventSelectStatusRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetCrCnSumbyValueDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetCrCnSumbyValueDateRowChangeEvent)
        
        ''' <summary>
        ''' An exception thrown by a handler goes back to the code that raised the event, so one
        ''' failing handler can stop that caller's work.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spResetIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spResetIncomeDistributionRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spIncomeDistAccUnitsDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As spIncomeDistAccUnitsDetailsRowChangeEvent)
        
        ''' <summary>
        ''' A delegate has no thread affinity. Handlers run on whichever thread raises the event, so
        ''' UI code must marshal to its own thread before touching controls.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGenIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spGenIncomeDistributionRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetIncDistributionUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetIncDistributionUnitRowChangeEvent)
        
        ''' <summary>
        ''' Handler parameters are positional. A method whose parameters have other names but the
        ''' same types still matches.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSimulateIncomeDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As spSimulateIncomeDistributionRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetFoUTFTranApprovalByTradeDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetFoUTFTranApprovalByTradeDateRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFundCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spEODUpdateReInvUnitRowChangeEventHandler(ByVal sender As Object, ByVal e As spEODUpdateReInvUnitRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CheckUTFFOPosRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CheckUTFFOPosRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexPositionMstHstSelectUTFCurCorpRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFExecuteModuleRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFExecuteModuleRowChangeEvent)
        
        ''' <summary>
        ''' An event declared As this type gets its add, remove and raise behaviour from the
        ''' language, unless it is written as a Custom Event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub UTFEntryViewRowChangeEventHandler(ByVal sender As Object, ByVal e As UTFEntryViewRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pGetUTFSetDateRowChangeEventHandler(ByVal sender As Object, ByVal e As pGetUTFSetDateRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFAttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFAttributeCodeCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistMethodCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A separate type from aaUTFRSPOrderHstRowChangeEventHandler, so handlers for the two must
        ''' be attached separately.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstArchRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstArchRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessEditRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessEditRowChangeEvent)
        
        ''' <summary>
        ''' Distinct from spUTFMatchingProcessEditRowChangeEventHandler despite the shared prefix.
        ''' Each carries its own argument type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFMatchingProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFMatchingProcessRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFTransactionLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFTransactionLimitCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFRSPOrderHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFRSPOrderHstRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFComCategoryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFComCategoryCalsavoRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFIncomeDistEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFIncomeDistEventRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaUTFCorporateEventRowChangeEventHandler(ByVal sender As Object, ByVal e As aaUTFCorporateEventRowChangeEvent)
        
        ''' <summary>
        ''' GetInvocationList returns the handlers in the order they run. Invoking each one inside
        ''' its own Try block keeps one failure from skipping the rest.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFFoListingRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFFoListingRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFPositionTrnCheckUTFTrnIDStatusRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFTrnProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFTrnProcessRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pFoUTFSwitchTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As pFoUTFSwitchTrnRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spUTFUpdateInterSwitchInValueRowChangeEventHandler(ByVal sender As Object, ByVal e As spUTFUpdateInterSwitchInValueRowChangeEvent)
        
        ''' <summary>
        ''' Like every delegate here, it fixes only the signature. Which events use it, and when
        ''' they are raised, is set by the code that declares and raises them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileMapRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileMapRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnClientBankRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnClientBankRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnRSPRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnRSPRowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnImportFileRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnImportFileRowChangeEvent)
        
        ''' <summary>
        ''' Declared last in DsProUTFFo, in the same shape. Adding handlers to an event of this type
        ''' has no effect on any of the delegate types above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TrnMessageRowChangeEventHandler(ByVal sender As Object, ByVal e As TrnMessageRowChangeEvent)
        
    End Class
    
End Namespace
