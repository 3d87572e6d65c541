' Defines event-argument types for the typed DataSet dsCALSAVOGeneral, one per row type. Each type
' pairs a typed row with the DataRowAction that says what happened to that row. A caller passes
' both values to the constructor, which stores them in two private fields, and the read-only Row
' and Action properties return them to the code that handles the event. No constructor checks its
' inputs, so a row passed as Nothing is returned as Nothing. In the non-partial classes only the
' constructor writes the fields, so an instance's row and action are fixed once it is built.
Option Strict On
Option Explicit On

Imports System
Imports System.Data

Namespace RS_RadarReport
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Gives a handler the row already typed as aaDORDAVIOPriceChangeLimitCalsavoRow, so it
        ''' needs no cast under Option Strict On. With Just My Code enabled, the DebuggerNonUserCode
        ''' attribute makes the debugger step over this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOPriceChangeLimitCalsavoRow
            Get
                ' Returns eventRow as stored, with no check, so a row that was supplied as Nothing
                ' comes back as Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action is a DataRowAction value, which is an enum and a value type, so unlike Row it can
        ''' never be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Check this value before reading the row's columns. Once a row is deleted,
                ' reading its current values throws DeletedRowInaccessibleException, while reading
                ' with DataRowVersion.Original still works until the deletion is accepted.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _CollateParamRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed as _CollateParamRow rather than the base DataRow, so handlers reach its columns
        ''' through typed members. With Option Strict On, storing a plain DataRow here would need an
        ''' explicit conversion.
        ''' </summary>
        Private eventRow As _CollateParamRow
        
        ''' <summary>
        ''' Holds the action reported with the row. If it were left unassigned it would hold the
        ''' enum's default, the member named Nothing, but the constructor always sets it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and action that the Row and Action properties will later return. Neither
        ''' argument is validated, and both are stored exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _CollateParamRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor. EventArgs carries no data of its own,
            ' so all of this object's state lives in the two fields.
            MyBase.New
            ' The two assignments can run in either order, because neither field depends on the
            ' other and nothing reads them before the constructor returns.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row, so a handler can read its columns directly instead of indexing a
        ''' DataRow by column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _CollateParamRow
            Get
                ' Worked example: New _CollateParamRowChangeEvent(r, DataRowAction.Add) makes this
                ' return r and Action return Add. Both stay fixed because nothing outside the
                ' constructor writes the fields.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports which change happened to the row, such as an add, a change, a delete, a commit
        ''' or a rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns eventAction as it was passed in. No mapping or default is applied here.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _CollateParamSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the _CollateParamSettingRow this event describes. The field is private, and in
        ''' this class only the constructor assigns it.
        ''' </summary>
        Private eventRow As _CollateParamSettingRow
        
        ''' <summary>
        ''' The action value is kept apart from the row. The row's own RowState can differ from it,
        ''' for example when the action is Commit and the row is already Unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument in one step. A caller that has only a base DataRow must convert it
        ''' to _CollateParamSettingRow before calling, because Option Strict On forbids an implicit
        ''' narrowing conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _CollateParamSettingRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs is the base required for this type to serve as the second argument of a
            ' standard event handler.
            MyBase.New
            Me.eventRow = row
            ' After this line the object is complete. The class has no setters, so later code
            ' cannot replace the row or the action.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _CollateParamSettingRow
            Get
                ' Returns the reference that was given to the constructor. No new row is created,
                ' and nothing is looked up in any table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' When Action is Rollback, the row's current values have returned to their
                ' original values, so reading Row then shows the restored data rather than the
                ' discarded edits.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_CollateParamInsertUpdateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the sp_CollateParamInsertUpdateRow for this event. The type is distinct from every
        ''' other row type here, so a row of another table cannot be stored by mistake.
        ''' </summary>
        Private eventRow As sp_CollateParamInsertUpdateRow
        
        ''' <summary>
        ''' A single DataRowAction value. Code that compares it under Option Strict On must use
        ''' DataRowAction members rather than plain integers.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CollateParamInsertUpdateRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the base constructor first, as VB requires when MyBase.New is written
            ' explicitly in a constructor.
            MyBase.New
            Me.eventRow = row
            ' No defaulting is done: an action passed in as DataRowAction.Nothing is stored and
            ' reported as Nothing.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_CollateParamInsertUpdateRow
            Get
                ' A handler that branches on Action with Select Case can use this row in every
                ' branch, but it should read current values only in the branches where the row has
                ' not been deleted.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A value of Add means the row has just been added, so none of its values have yet
                ' been committed.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOSqlEnqCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for the aaDORDAVIOSqlEnqCalsavoRow. Because it is private, callers can reach
        ''' it only through the read-only Row property.
        ''' </summary>
        Private eventRow As aaDORDAVIOSqlEnqCalsavoRow
        
        ''' <summary>
        ''' Records what happened to the row when this argument was built. A later change to the row
        ''' does not update this value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor is the only way to supply the pair, because the class exposes no
        ''' settable member.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOSqlEnqCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action without checking it against the row's state. A mismatched pair is
            ' kept exactly as given.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOSqlEnqCalsavoRow
            Get
                ' Row and Action are independent reads of two fields, so they can be called in any
                ' order and any number of times with the same results.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Change reports an edit to the row's current values. ChangeOriginal and
                ' ChangeCurrentAndOriginal report edits that also touch the original version.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _RptMailListRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the _RptMailListRow for this event, in the same way as the other argument classes
        ''' in dsCALSAVOGeneral.
        ''' </summary>
        Private eventRow As _RptMailListRow
        
        ''' <summary>
        ''' Private storage for the action, read back only through the Action property.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both parameters are passed ByVal. The row variable is copied into this object, so
        ''' reassigning the caller's variable afterward does not change what Row returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _RptMailListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Completes construction. No event is raised and no table is touched here; the object
            ' only carries data.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _RptMailListRow
            Get
                ' Returns the stored _RptMailListRow as it was supplied, and may be Nothing if the
                ' caller passed Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action. Commit means the row's pending changes have been
                ' accepted, so its current and original versions now match.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _RptWidgetUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row reference for _RptWidgetUserRow events. Its strong type lets handlers use typed
        ''' column members without late binding, which Option Strict On would reject.
        ''' </summary>
        Private eventRow As _RptWidgetUserRow
        
        ''' <summary>
        ''' Action paired with that row. It is never Nothing in the VB null sense, because
        ''' DataRowAction is a value type.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Creates the argument from an existing row and action. It does not copy or inspect the
        ''' row's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _RptWidgetUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The same assignment pattern appears in every class here, which keeps each Row and
            ' Action pair consistent across all the row types.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _RptWidgetUserRow
            Get
                ' Returns the _RptWidgetUserRow given at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' For a handler that must treat additions and edits alike, compare against both
                ' DataRowAction.Add and DataRowAction.Change.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _RptWidgetRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for _RptWidgetRow. This type differs from _RptWidgetUserRow, so the two
        ''' event classes cannot be used in place of each other.
        ''' </summary>
        Private eventRow As _RptWidgetRow
        
        ''' <summary>
        ''' Records the DataRowAction for the _RptWidget row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No overload exists, so both the row and the action must be supplied to create this
        ''' argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _RptWidgetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The last write of the object's state. From here on, Row and Action always return
            ' these values.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _RptWidgetRow
            Get
                ' Returns eventRow unchanged, with no null check.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The Nothing member of DataRowAction means no change is reported. Do not confuse
                ' it with a VB Nothing reference, which this property cannot return.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _BudgetRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the _BudgetRow for this event. It is written once, in the constructor below.
        ''' </summary>
        Private eventRow As _BudgetRow
        
        ''' <summary>
        ''' Holds the action for the _BudgetRow.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Worked example: New _BudgetRowChangeEvent(b, DataRowAction.Delete) makes Row return b
        ''' and Action return Delete. A handler should then read b's values with
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _BudgetRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Assigned after the row. Swapping the order would not change the result.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _BudgetRow
            Get
                ' Returns the _BudgetRow exactly as passed; no new row or copy of its values is
                ' made.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the Budget action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOAuditLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the aaDORDAVIOAuditLogRow this event concerns.
        ''' </summary>
        Private eventRow As aaDORDAVIOAuditLogRow
        
        ''' <summary>
        ''' Stores the action for the audit-log row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Accepts any row of this type in any state, including a detached row or Nothing, because
        ''' no check is made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOAuditLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action. The constructor has no other effects.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOAuditLogRow
            Get
                ' Returns the audit-log row stored at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action. Use it to tell an added row from an edited one before
                ' reading its values.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class FoDORDAVIOQuotationTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the FoDORDAVIOQuotationTrnRow. It is the only row type this class accepts.
        ''' </summary>
        Private eventRow As FoDORDAVIOQuotationTrnRow
        
        ''' <summary>
        ''' Action for the quotation-transaction row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The signature matches the other argument classes here, with the row first and the action
        ''' second, so callers build each of them the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As FoDORDAVIOQuotationTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Completes the pair. Row and Action now return these two values for the life of the
            ' object.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As FoDORDAVIOQuotationTrnRow
            Get
                ' Returns the FoDORDAVIOQuotationTrnRow without touching its data.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action. The value Rollback means any edits to the row were
                ' discarded.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOMngCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for aaDORDAVIOMngCalsavoRow events.
        ''' </summary>
        Private eventRow As aaDORDAVIOMngCalsavoRow
        
        ''' <summary>
        ''' Action that accompanies the aaDORDAVIOMngCalsavo row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOMngCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Base EventArgs construction. It adds no state of its own.
            MyBase.New
            Me.eventRow = row
            ' Both fields are now set. No other member of this class assigns them.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOMngCalsavoRow
            Get
                ' Returns the row given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given to the constructor. No mapping or translation is
                ' applied.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOGeneralStaticCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores the aaDORDAVIOGeneralStaticCalsavoRow for this event.
        ''' </summary>
        Private eventRow As aaDORDAVIOGeneralStaticCalsavoRow
        
        ''' <summary>
        ''' Stores the action for the aaDORDAVIOGeneralStaticCalsavo row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the typed row and its action. Under Option Strict On, a row of another type must
        ''' not be converted to this one, because the conversion would fail at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOGeneralStaticCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action last, completing the immutable pair.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticCalsavoRow
            Get
                ' Returns the static-calsavo row as stored.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action. For a delete, read the row only with
                ' DataRowVersion.Original.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOGeneralStaticHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIOGeneralStaticHstRow. Its type is distinct from
        ''' aaDORDAVIOGeneralStaticCalsavoRow, even though the two names are alike.
        ''' </summary>
        Private eventRow As aaDORDAVIOGeneralStaticHstRow
        
        ''' <summary>
        ''' The DataRowAction for the history row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument for a history row. As in every class here, neither argument is
        ''' checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOGeneralStaticHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action. This object now holds everything it reports.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOGeneralStaticHstRow
            Get
                ' Returns the history row, or Nothing if Nothing was passed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the history row's action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOEnquiryCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row field for aaDORDAVIOEnquiryCalsavoRow.
        ''' </summary>
        Private eventRow As aaDORDAVIOEnquiryCalsavoRow
        
        ''' <summary>
        ''' Action field for the enquiry row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Creates the pair. The caller is responsible for passing an action that matches what
        ''' happened to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOEnquiryCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Final assignment. The fields stay constant afterward.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOEnquiryCalsavoRow
            Get
                ' Returns the enquiry row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the enquiry row's action. The value ChangeCurrentAndOriginal means both
                ' versions of the row were changed together.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOEventLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIOEventLogRow this argument describes.
        ''' </summary>
        Private eventRow As aaDORDAVIOEventLogRow
        
        ''' <summary>
        ''' The action reported for the event-log row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Constructor for event-log row arguments. Its shape is the same as in the classes above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOEventLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action, with no side effects.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOEventLogRow
            Get
                ' Returns the event-log row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the event-log action. It cannot be Nothing as a reference, because it is
                ' an enum value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed row field for aaDORDAVIOFileUploadOptionCalsavoRow.
        ''' </summary>
        Private eventRow As aaDORDAVIOFileUploadOptionCalsavoRow
        
        ''' <summary>
        ''' Action for the file-upload option row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Requires both values. No other way exists to create this argument with a different row
        ''' or action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOFileUploadOptionCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Completes construction of the upload-option argument.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOFileUploadOptionCalsavoRow
            Get
                ' Returns the upload-option row unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the upload-option action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOFileUploadHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIOFileUploadHstRow, which is kept separate from the upload-option row
        ''' type.
        ''' </summary>
        Private eventRow As aaDORDAVIOFileUploadHstRow
        
        ''' <summary>
        ''' Action reported for the upload-history row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the history row and its action without checking either one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOFileUploadHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Final field write. The object's state stays fixed afterward.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOFileUploadHstRow
            Get
                ' Returns the upload-history row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the upload-history action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _EmailNotificationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for _EmailNotificationRow.
        ''' </summary>
        Private eventRow As _EmailNotificationRow
        
        ''' <summary>
        ''' The action that accompanies the notification row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument for a notification row. A Nothing row is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _EmailNotificationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action and finishes construction.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _EmailNotificationRow
            Get
                ' Returns the notification row as supplied.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the notification action. Check for Delete before reading the row's
                ' current column values.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIOMngExtMapCashCPPdfRow.
        ''' </summary>
        Private eventRow As aaDORDAVIOMngExtMapCashCPPdfRow
        
        ''' <summary>
        ''' Action for the aaDORDAVIOMngExtMapCashCPPdf row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Same pattern as the other constructors here: store the row, store the action, validate
        ''' nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOMngExtMapCashCPPdfRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Completes the pair for this row type.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIOMngExtMapCashCPPdfRow
            Get
                ' Returns the aaDORDAVIOMngExtMapCashCPPdf row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action for that row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _EmailNotificationAttachmentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for _EmailNotificationAttachmentsRow, which is distinct from
        ''' _EmailNotificationRow.
        ''' </summary>
        Private eventRow As _EmailNotificationAttachmentsRow
        
        ''' <summary>
        ''' Action for the attachment row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Constructor for attachment-row arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _EmailNotificationAttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action and finishes construction.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _EmailNotificationAttachmentsRow
            Get
                ' Returns the attachment row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the attachment row's action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pConvertNoToLetterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the pConvertNoToLetterRow for this event.
        ''' </summary>
        Private eventRow As pConvertNoToLetterRow
        
        ''' <summary>
        ''' Action reported with that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pConvertNoToLetterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Both fields are set, and the object does not change afterward.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pConvertNoToLetterRow
            Get
                ' Returns the pConvertNoToLetter row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the pConvertNoToLetter action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class _EmailSettingRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed field for _EmailSettingRow.
        ''' </summary>
        Private eventRow As _EmailSettingRow
        
        ''' <summary>
        ''' Action for the e-mail setting row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument for an e-mail setting row. No input is checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As _EmailSettingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores the action, completing the object.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As _EmailSettingRow
            Get
                ' Returns the e-mail setting row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the e-mail setting action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaDORDAVIORepWizCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIORepWizCalsavoRow.
        ''' </summary>
        Private eventRow As aaDORDAVIORepWizCalsavoRow
        
        ''' <summary>
        ''' The action for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Constructor for this row type, taking the row first and the action second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIORepWizCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Completes the pair. It is read back through Row and Action.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaDORDAVIORepWizCalsavoRow
            Get
                ' Returns the aaDORDAVIORepWizCalsavo row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns that row's action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class aaDORDAVIOBlockedBackDatedLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the aaDORDAVIOBlockedBackDatedLogRow. The field is private, so other types cannot
        ''' read it directly.
        ''' </summary>
        Private eventRow As aaDORDAVIOBlockedBackDatedLogRow
        
        ''' <summary>
        ''' Stores the action for the blocked back-dated log row, as a DataRowAction value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the log row and its action. As elsewhere here, neither argument is validated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaDORDAVIOBlockedBackDatedLogRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs base constructor before the fields are set.
            MyBase.New
            Me.eventRow = row
            ' Stores the action after the row. The two assignments are independent, so their order
            ' does not affect the result.
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
End Namespace
