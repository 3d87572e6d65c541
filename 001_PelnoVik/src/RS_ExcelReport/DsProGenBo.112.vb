' Defines the event-argument classes that the DsProGenBo typed DataSet uses to report row changes,
' with one class for each typed row type. Each class pairs a typed row with a
' System.Data.DataRowAction. The constructors store both values, and the read-only Row and Action
' properties hand them back unchanged, so nothing here is copied, checked or computed. Callers get
' no setters, so a handler cannot swap the row or the action. The row it receives is still the
' live object, and it can be edited through Row. Option Strict Off lets narrowing conversions into
' these typed parameters compile, and they are checked only when they run.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class spFOAAATrnProcessMJRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Returns the typed row held by this event object. There is no setter, so a handler
            ''' cannot replace the row. Column writes made through the returned object do change
            ''' that row for everyone else who holds the same reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.spFOAAATrnProcessMJRow
                Get
                    ' No copy is made on the way out, so repeated calls return the same reference,
                    ' and comparing the result with Is against the row a handler already holds
                    ' gives True.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a Flags enumeration: Nothing 0, Delete 1, Change 2, Rollback 4,
            ''' Commit 8, Add 16, ChangeOriginal 32, ChangeCurrentAndOriginal 64. A value can
            ''' therefore combine bits. The test (Action And DataRowAction.Change) &lt;&gt; 0
            ''' matches a combined value such as 3, while an equality test against Change alone
            ''' misses it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The stored value comes back without being mapped to a named member. An
                    ' Integer cast into the enum that matches no single name, such as 3, is
                    ' returned as is, and its ToString gives "Delete, Change".
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Carries one spXenosFWDMaturityReconRow together with the DataRowAction that describes
        ''' what happened to it. Inheriting EventArgs lets an instance be the second argument of a
        ''' standard (sender, e) handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spXenosFWDMaturityReconRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by the constructor and by no other member, so Row returns whatever was
            ''' passed in, including Nothing.
            ''' </summary>
            Private eventRow As DsProGenBo.spXenosFWDMaturityReconRow
            
            ''' <summary>
            ''' Before the constructor assigns it, this holds the enum default of 0, which is the
            ''' named member DataRowAction.Nothing.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments as given. Nothing checks that row is not Nothing or that the
            ''' action fits the row's current state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.spXenosFWDMaturityReconRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs holds no data, so this base call adds nothing beyond what an implicit
                ' call would do. In VB, when the base constructor call is written, it must be the
                ' first statement, as here.
                MyBase.New()
                ' Keeps the reference, not a copy, so later edits to the row show up for anyone
                ' who reads Row from this object.
                Me.eventRow = row
                ' The two assignments do not depend on each other, so their order has no effect.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' If Action is Delete and the row is already in the Deleted state, reading its current
            ''' column values throws DeletedRowInaccessibleException. Those values can still be read
            ''' with DataRowVersion.Original.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.spXenosFWDMaturityReconRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Rollback (4) corresponds to RejectChanges and Commit (8) to AcceptChanges, not to an
            ''' edit of column values. A handler that should react only to edits needs to filter
            ''' these two out.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Typed to BoAAAPHMTempTrnRow, so a handler can read that row's typed members through Row
        ''' without a cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMTempTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private but not ReadOnly. The class never reassigns it after construction, and that
            ''' is what keeps Row stable for the life of the event object.
            ''' </summary>
            Private eventRow As DsProGenBo.BoAAAPHMTempTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Under Option Strict Off a caller may pass an Integer such as 16 for action. It
            ''' converts implicitly and is stored as DataRowAction.Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.BoAAAPHMTempTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the parameterless EventArgs constructor, which sets no fields, before the
                ' two assignments.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.BoAAAPHMTempTrnRow
                Get
                    ' Returns Nothing if the constructor received Nothing. A handler that then
                    ' reads a column through it gets a NullReferenceException.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' ChangeOriginal (32) reports a change to the row's original values only, and
                    ' ChangeCurrentAndOriginal (64) a change to both versions. A handler that
                    ' tracks current values alone can treat 32 differently from 2.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for changes to LorvoVexNavTwrrHstRow. Handlers receive the row and the action
        ''' exactly as the constructor got them, without validation.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexNavTwrrHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Because Row exposes only a getter, this field is the one place inside the event
            ''' object where the row is kept.
            ''' </summary>
            Private eventRow As DsProGenBo.LorvoVexNavTwrrHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' With Option Strict Off in this file, a caller that passes a variable typed as plain
            ''' DataRow still compiles. The cast to LorvoVexNavTwrrHstRow then happens at run time and
            ''' throws InvalidCastException if the row is of another type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.LorvoVexNavTwrrHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                ' No conversion happens at this assignment. The parameter already has the typed
                ' row type, so any cast was applied to the caller's argument before the body ran.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.LorvoVexNavTwrrHstRow
                Get
                    ' A handler that holds the event in a variable typed Object can still read Row
                    ' late-bound under Option Strict Off. The member is then looked up by name at
                    ' run time, and a misspelling fails only at that point.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Because of the Flags layout, Select Case on Action matches exact values
                    ' only. A combined value such as Change Or ChangeOriginal (34) falls through
                    ' to Case Else.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Equals is not overridden, so equality is by reference. Two instances built from the same
        ''' row and the same action are still unequal objects.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateTrnDefLCDNCDMatDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row reference is shared with whatever code supplied it. This class neither owns
            ''' the row nor tracks its lifetime, although holding the event object keeps the row
            ''' reachable.
            ''' </summary>
            Private eventRow As DsProGenBo.spUpdateTrnDefLCDNCDMatDateRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both arguments are required, and this class offers no overload that takes the row
            ''' alone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.spUpdateTrnDefLCDNCDMatDateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.spUpdateTrnDefLCDNCDMatDateRow
                Get
                    ' Reading Row leaves the row's RowState, versions and errors exactly as
                    ' construction or later code left them.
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
        
        ''' <summary>
        ''' Instances carry no sender. The object that raises the event passes itself separately as
        ''' the handler's first argument, so this class knows only the row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BoHoldingCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as sp_BoHoldingCheckRow, so storing a row of another typed table here fails to
            ''' compile, unless Option Strict Off turns the check into a run-time cast.
            ''' </summary>
            Private eventRow As DsProGenBo.sp_BoHoldingCheckRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_BoHoldingCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_BoHoldingCheckRow
                Get
                    ' For Add (16), a handler reading RowState may find Detached or Added,
                    ' depending on whether the row had been inserted into its table by the time
                    ' the handler runs. Code should not rely on just one of these.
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
        
        ''' <summary>
        ''' Event arguments for pv_LorvoVexPositionTrnSelectUnSettleTrnRow, holding the row and the
        ''' DataRowAction reported for it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Only the row's type is enforced here. Nothing ties the row to one particular table
            ''' instance.
            ''' </summary>
            Private eventRow As DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores row and action without raising anything. Building the object and delivering
            ''' it to handlers are separate steps, and both belong to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' Every call returns the same reference, so a handler may read Row as often as
                    ' it likes and always gets the same row.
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
        
        ''' <summary>
        ''' The constructor is the only way data gets in, and both properties are getters. One
        ''' instance can therefore go to several handlers in turn without any of them changing which
        ''' row and which action the next one sees, though the row's contents can still change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnBatchProcessEQTAvgRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.spFOAAATrnBatchProcessEQTAvgRow
            
            ''' <summary>
            ''' Stored as a value copy of the enum argument, so a later change to the caller's
            ''' variable does not reach this field.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.spFOAAATrnBatchProcessEQTAvgRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.spFOAAATrnBatchProcessEQTAvgRow
                Get
                    ' No locking is used. The fields are written once in the constructor and only
                    ' read afterward, so concurrent reads of Row return the same reference.
                    ' Concurrent edits to the row itself are not guarded here.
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
        
        ''' <summary>
        ''' Holds one sp_BBG_ZALRORENTranCshRow and its action. Nothing in this class checks that the two
        ''' agree; a handler must not assume that an Add action always comes with a non-Nothing row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranCshRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_BBG_ZALRORENTranCshRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_BBG_ZALRORENTranCshRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs sets up no state, so this explicit call behaves the same as the
                ' implicit base call would.
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_BBG_ZALRORENTranCshRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' As a value type, Action always holds some DataRowAction and is never a
                    ' missing value. It defaults to 0, the named member DataRowAction.Nothing.
                    ' HasFlag(DataRowAction.Nothing) is True for every value because its bit
                    ' pattern is 0, so test for it with equality instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event arguments for sp_CYSATIX_DailyPositionRow. The properties only return what the
        ''' constructor stored and compute nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CYSATIX_DailyPositionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Held by reference, so column values read through Row show the row as it is when
            ''' read, not as it was when this object was built.
            ''' </summary>
            Private eventRow As DsProGenBo.sp_CYSATIX_DailyPositionRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Combined flags are accepted unchanged. A caller can pass DataRowAction.Change Or
            ''' DataRowAction.Commit, which is 2 + 8 = 10, and Action will later return 10.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_CYSATIX_DailyPositionRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_CYSATIX_DailyPositionRow
                Get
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
        
        ''' <summary>
        ''' Event arguments for sp_RENNOTIA_DailyTransactionRow, with the row and action fixed at
        ''' construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_RENNOTIA_DailyTransactionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Declared with the nested type DsProGenBo.sp_RENNOTIA_DailyTransactionRow, so it
            ''' cannot hold a row of a like-named type declared outside DsProGenBo.
            ''' </summary>
            Private eventRow As DsProGenBo.sp_RENNOTIA_DailyTransactionRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Construction has no side effects beyond the two assignments: nothing is logged,
            ''' raised or validated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_RENNOTIA_DailyTransactionRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_RENNOTIA_DailyTransactionRow
                Get
                    ' DebuggerNonUserCode makes the debugger step over this getter when Just My
                    ' Code is on. Stepping into a handler's read of e.Row therefore lands after it
                    ' rather than inside it.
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
        
        ''' <summary>
        ''' Event arguments for sp_BBG_ZALRORENTranBndEqtCisRow. The row and the action are both
        ''' readable, but neither can be set.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_BBG_ZALRORENTranBndEqtCisRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are ByVal, but for a reference type ByVal copies only the reference.
            ''' The stored row is the very object the caller holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_BBG_ZALRORENTranBndEqtCisRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_BBG_ZALRORENTranBndEqtCisRow
                Get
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
        
        ''' <summary>
        ''' Event arguments for sp_BBG_ZALRORENTranCisRow. Its layout matches
        ''' sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent, but the row types differ, so one cannot be passed
        ''' where the other is expected.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranCisRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_BBG_ZALRORENTranCisRow
            
            ''' <summary>
            ''' Independent of eventRow. A Delete action can sit beside a row in any state, because
            ''' nothing links the two fields.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_BBG_ZALRORENTranCisRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_BBG_ZALRORENTranCisRow
                Get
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
        
        ''' <summary>
        ''' The leading underscore is part of the identifier. It must appear in every reference,
        ''' including DsProGenBo._RadarAuditTrnRow in the field and property types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _RadarAuditTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Stays Nothing if the constructor was given Nothing. The class never substitutes an
            ''' empty row.
            ''' </summary>
            Private eventRow As DsProGenBo._RadarAuditTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo._RadarAuditTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo._RadarAuditTrnRow
                Get
                    ' A handler can reach the row's table through the returned row. This event
                    ' object keeps no table reference of its own.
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
        
        ''' <summary>
        ''' Holds one spRollTBRow and its action. The class follows the same store-then-read pattern
        ''' as its neighbours.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spRollTBRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.spRollTBRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The field, this parameter and the Row property all use spRollTBRow. If one of them
            ''' is retyped, the others must follow, because Row returns eventRow with no conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.spRollTBRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.spRollTBRow
                Get
                    ' Returns the row as stored. Its RowState is whatever the row reports at the
                    ' moment of the read, not a snapshot taken at construction.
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
        
        ''' <summary>
        ''' Event arguments for sp_UpdateRatingStageFrmBPAMStaticRow. The only state is the row
        ''' reference and the action value.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateRatingStageFrmBPAMStaticRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Reachable only through Row. No other member reads or writes it after construction.
            ''' </summary>
            Private eventRow As DsProGenBo.sp_UpdateRatingStageFrmBPAMStaticRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_UpdateRatingStageFrmBPAMStaticRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_UpdateRatingStageFrmBPAMStaticRow
                Get
                    ' Compare rows with Is, not =. Equality on the returned row is reference
                    ' identity, and two rows with identical column values are still different
                    ' objects.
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
        
        ''' <summary>
        ''' Event arguments for sp_UpdateBNDStagePdfHstRow, fixed at construction like the other
        ''' classes in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateBNDStagePdfHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_UpdateBNDStagePdfHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Any DataRowAction value is accepted, including Nothing (0). A handler that switches
            ''' on Action should decide what a 0 means for this row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_UpdateBNDStagePdfHstRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_UpdateBNDStagePdfHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored enum. Converting it with CInt gives the raw bits, for
                    ' example 1 for Delete and 17 for Delete Or Add.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event arguments for pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow. The row parameter,
        ''' the field and the property all use this one row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow the event is about.
            ''' Because it is private, derived or outside code can read it only through Row.
            ''' </summary>
            Private eventRow As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
                Get
                    ' A handler that keeps this row after the event has run still holds the live
                    ' row, and the row may change again before it is read.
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
        
        ''' <summary>
        ''' Event arguments for sp_AccountMovementRow. There is one instance per reported change,
        ''' and it carries no history of earlier actions on the row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_AccountMovementRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_AccountMovementRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Given Nothing for row, this still succeeds. The failure appears later, in whichever
            ''' handler dereferences Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_AccountMovementRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_AccountMovementRow
                Get
                    ' Edits made through this reference inside a handler take effect on the row at
                    ' once, while other handlers are still due to run.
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
        
        ''' <summary>
        ''' Event arguments for sp_EodPriceCheckUTFRow, holding the typed row and the action it was
        ''' built with.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckUTFRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_EodPriceCheckUTFRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Under Option Strict Off, a plain DataRow argument compiles here and is cast at run
            ''' time. It throws InvalidCastException unless the object really is an
            ''' sp_EodPriceCheckUTFRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_EodPriceCheckUTFRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_EodPriceCheckUTFRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns exactly the value passed in. Delete (1) stays Delete even if the row
                    ' was later restored with RejectChanges.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event arguments for sp_ClientViewTransRow, with both values readable and neither
        ''' settable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_ClientViewTransRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_ClientViewTransRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_ClientViewTransRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_ClientViewTransRow
                Get
                    ' Returns Nothing only when Nothing was passed to the constructor, because no
                    ' member clears the field.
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
        
        ''' <summary>
        ''' Event arguments for aaServiceViewRow, following the same layout as the other nested
        ''' event classes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaServiceViewRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.aaServiceViewRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Keeps the caller's row and action as given. Passing the same pair twice creates two
            ''' separate, unequal event objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.aaServiceViewRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.aaServiceViewRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler can pass Action to [Enum].IsDefined to tell single named values
                    ' from combinations. For example, 2 is defined, while 34 is not.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event arguments for sp_AccountViewListingRow. The class only carries data and performs
        ''' no work of its own.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_AccountViewListingRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_AccountViewListingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_AccountViewListingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_AccountViewListingRow
                Get
                    ' Because this getter is DebuggerNonUserCode, a breakpoint inside it may be
                    ' skipped when Just My Code is on.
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
        
        ''' <summary>
        ''' Event arguments for sp_ClientViewListingRow, the last row-change argument class in
        ''' DsProGenBo here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_ClientViewListingRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As DsProGenBo.sp_ClientViewListingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair without touching the row. The row's RowState and values are exactly
            ''' what the caller left.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As DsProGenBo.sp_ClientViewListingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New()
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As DsProGenBo.sp_ClientViewListingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action unchanged. A handler that wants only edits can test
                    ' (Action And (DataRowAction.Change Or DataRowAction.Add)) <> 0, which is a
                    ' mask of 18.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
End Namespace
