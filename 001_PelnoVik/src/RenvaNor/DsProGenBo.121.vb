Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstGenerateTBRow. Both values are
        ''' fixed when the object is built: only the constructor writes the two fields, and both
        ''' properties are ReadOnly. The GeneratedCode attribute marks this as typed DataSet
        ''' generator output, so hand edits here are lost when the service reference is regenerated.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds whatever the constructor was given, including Nothing. No check rejects a null
            ''' row.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow
            
            ''' <summary>
            ''' Stored without validation. An integer cast to DataRowAction that matches no named
            ''' member is kept and returned unchanged.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this constructor and both getters
            ''' when Just My Code is on. Inspect the event from the handler side instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs carries no data of its own, so the base call adds nothing and all
                ' event state lives in the two fields.
                MyBase.New
                ' The row is stored before the action, but neither assignment reads the other
                ' field. Swapping the two lines would not change what Row or Action later return.
                Me.eventRow = row
                ' Option Strict Off at the top of the file lets an Integer argument convert to
                ' DataRowAction without a cast. For example, passing 3 stores Delete Or Change,
                ' since Delete is 1 and Change is 2, and Action then returns 3.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row is the only way to reach the stored row from outside the instance. It is typed
            ''' as the specific row class, so a handler reads that row's members without a cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGenerateTBRow
                Get
                    ' Returns the stored value as given, and Nothing if the constructor received
                    ' Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Repeated reads of Row and Action on one instance always agree with each other and
            ''' with the constructor arguments, because no member other than the constructor writes
            ''' either field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' DataRowAction is declared as a flags enumeration, so one value may combine
                    ' members. A bit test with And catches each member where a plain = comparison
                    ' would not.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexSettlementTrnSelectSumGainsRow. It follows the same
        ''' shape as the trial balance event: row and action are set once in the constructor and
        ''' exposed read-only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is not declared with the ReadOnly modifier. Its value stays fixed only
            ''' because the constructor is the one member that assigns it, so any member added to
            ''' this class must keep that rule.
            ''' </summary>
            Private eventRow As pLorvoVexSettlementTrnSelectSumGainsRow
            
            ''' <summary>
            ''' Zero is an accepted value here and equals DataRowAction.Nothing. The constructor
            ''' stores it like any other action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The type is Public and nested in a Public class, so code outside the data set can
            ''' build an instance with any row and any action. The object records the pair but does
            ''' not check that the action took place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow, ByVal action As Global.System.Data.DataRowAction)
                ' This explicitly calls the parameterless EventArgs constructor. Visual Basic
                ' would insert the same call if the line were absent, so it has no extra run-time
                ' effect.
                MyBase.New
                Me.eventRow = row
                ' Worked flags example: Change Or ChangeOriginal, that is 2 Or 32, is stored as
                ' 34. Action returns 34, so (e.Action And DataRowAction.Change) <> 0 is True while
                ' e.Action = DataRowAction.Change is False.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectSumGainsRow
                Get
                    ' Handlers that call this getter get no guard against Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Both getters are plain field reads with no side effects, so a handler may call them
            ''' as often as it likes without altering the event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The stored action is returned unmasked. A value with a bit outside the named
                    ' members, such as 128, comes back as 128.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionTrnSelectSumGainsRow. This type is separate
        ''' from the settlement event above, so a handler for one cannot receive the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnSelectSumGainsRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is typed as the position row class, not the settlement row class of the
            ''' previous event, so the compiler rejects storing a settlement row here.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnSelectSumGainsRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Because both fields are fixed after construction, a handler can pass this instance
            ''' on to other code without that code being able to change Row or Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Once this line runs the object is complete. The constructor performs no further
                ' setup and raises no event.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The empty parentheses after Row mean the same as omitting them, so callers write
            ''' e.Row either way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnSelectSumGainsRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read the same caveat as for the other events: this is a flags enumeration,
                    ' so test bits rather than equality when combined values matter.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow. It holds
        ''' a row and an action that no code after the constructor can replace.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Only the constructor assigns this field, so for the life of the object it refers to
            ''' the one row the event was built for.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The class declares only this two-argument constructor, so Visual Basic generates no
            ''' parameterless one. Fields left at Nothing and 0 therefore arise only if a caller
            ''' passes those values explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' With a ByVal enum parameter the value itself is copied in. Later changes to the
                ' caller's variable leave this field and Action unchanged.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Get
                    ' The getter performs no lookup and no conversion. The declared return type
                    ' matches the field type exactly, so it hands back the object that was given.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Handlers that branch on the action should give the value 0
                    ' (DataRowAction.Nothing) its own branch or a default, since the constructor
                    ' accepts it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_SYSAccCheckingToolRow. Its only state is the row and
        ''' the action captured at construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_SYSAccCheckingToolRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field name and the use of a typed row follow the same pattern as every event
            ''' type in this class. Only the row type differs.
            ''' </summary>
            Private eventRow As sp_SYSAccCheckingToolRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The type checks on the parameters are all this constructor applies. It tests neither
            ''' argument's value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_SYSAccCheckingToolRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Storing the action last has no significance. Both assignments must simply finish
                ' before the instance is handed to any handler, which the constructor guarantees.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_SYSAccCheckingToolRow
                Get
                    ' e.Row Is r is True for the very r given to the constructor, because the
                    ' getter returns the stored reference.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Assigning the result to an Integer is a widening conversion, so Dim n As
                    ' Integer = e.Action compiles under any Option Strict setting and yields 2 for
                    ' DataRowAction.Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexDailyTrialBalanceMstEOYRollingRow. Both members are
        ''' read-only, so a handler cannot alter what later handlers of the same event see through
        ''' this object.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field keeps whatever row the caller supplied. No setter or method in this class
            ''' replaces it afterwards.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' All four members carry DebuggerNonUserCode and GeneratedCode, and neither attribute
            ''' changes run-time behaviour. They affect only how debuggers and tools treat these
            ''' members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Select Case example: a stored value of 34 (Change Or ChangeOriginal) matches
                ' neither Case DataRowAction.Change nor Case DataRowAction.ChangeOriginal. A
                ' Select on Action therefore falls to Case Else for combined values.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Get
                    ' The getter returns Nothing only when the constructor was given Nothing.
                    ' Otherwise it returns the row that was passed in.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' To react only to added rows, a handler can test (e.Action And
                    ' DataRowAction.Add) <> 0. For 16 (Add) this is True, and for 8 (Commit) it is
                    ' False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow. It carries
        ''' only the row and the action; it carries no column or value detail about the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The event holds exactly one row reference, so a change that touches several rows
            ''' produces several instances of this type.
            ''' </summary>
            Private eventRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor packages the pair and does nothing else. Whatever code raises the
            ''' event decides which row and which action are recorded here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this assignment both fields hold their final values. From here on the
                ' object's state never changes.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Get
                    ' Reading Row has no side effect on the row itself. The getter neither locks
                    ' nor copies anything and only reads the field.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Because DataRowAction is a flags type, Action.HasFlag(DataRowAction.Change)
                    ' gives the same answer as the And test. For 34 it returns True and for 16 it
                    ' returns False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one
        ''' pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow. The type name is used
        ''' exactly as declared for its row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' If the row type is renamed, the field, the constructor parameter and the Row
            ''' property all name it and must change together, or this class stops compiling.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor is the only entry point, and it always sets both fields. A fully
            ''' built instance therefore never exposes an unassigned action other than a 0 passed in
            ''' on purpose.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' A caller that passes a computed flag value, such as Delete Or Commit (1 Or 8 =
                ' 9), gets exactly 9 back from Action.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Get
                    ' The getter returns the field unchanged on every call, so two reads within
                    ' one handler always give the same object.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Converting Action to a string with ToString on a combined value lists the
                    ' member names. For example, 34 gives "Change, ChangeOriginal", which is
                    ' useful when logging.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionTrnCheckTranRow. It holds a single row per
        ''' event, so a change to several rows needs one instance each.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnCheckTranRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field holds the check-transaction row as passed, and the constructor is its one
            ''' writer.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnCheckTranRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The parameter types fix which row class this event can describe. A different row
            ''' type needs a different event class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnCheckTranRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The order of these assignments matters only in that both finish before the
                ' constructor returns. Nothing reads either field in between.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnCheckTranRow
                Get
                    ' No caching or lazy work happens in Row, so its result reflects only what the
                    ' constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A stored value of 1 is Delete alone. (e.Action And DataRowAction.Delete) <>
                    ' 0 is True, and every other single-member test is False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_CheckInvalidTran_PriceThresHoldRow. The row type name
        ''' is kept exactly as declared, including its casing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CheckInvalidTran_PriceThresHoldRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field type spells the row class with its mixed casing. Visual Basic matches
            ''' names case-insensitively, so a different casing at a call site still binds to this
            ''' type.
            ''' </summary>
            Private eventRow As sp_CheckInvalidTran_PriceThresHoldRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Under Option Strict Off a Long or Short literal also converts to the action
            ''' parameter. For example, 4 becomes DataRowAction.Rollback.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Immediately after this line Row and Action are final. The constructor sets no
                ' further state.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    ' The getter returns the stored row reference. Comparing it with Is against
                    ' another row tests identity, not equal column values.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For Rollback (4) combined with Change (2), Action returns 6. Masking with
                    ' And DataRowAction.Rollback gives 4, so the rollback bit is detected.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionMstHstGetDerHoldingSelectRow. Like its
        ''' siblings, it exposes only Row and Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field is never written after construction, so the Der holding row seen by the
            ''' first handler is the same row every later handler sees.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The class has no validation hooks. Any row of the declared type, or Nothing, is
            ''' accepted together with any action value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored in a field of the enum type itself. Under Option Strict
                ' Off, an out-of-range number such as 200 passed in arrives here unchanged and is
                ' later returned by Action.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' Row returns the value with its declared row type, so handlers need no
                    ' DirectCast or TryCast to use it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A value of 0 means DataRowAction.Nothing. A test such as (e.Action And
                    ' DataRowAction.Change) <> 0 yields False for it, as it does for every member.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pPriceChangeCheckRow. The row and the action are set once
        ''' and never changed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pPriceChangeCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The single row field shows that one instance describes one row. Nothing in this
            ''' class aggregates rows.
            ''' </summary>
            Private eventRow As pPriceChangeCheckRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are required positional arguments with no Optional defaults. Every
            ''' construction therefore states the action explicitly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pPriceChangeCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' With this line the constructor finishes. No other member runs code at
                ' construction time.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pPriceChangeCheckRow
                Get
                    ' A handler that keeps the returned reference after the event still refers to
                    ' the same row object. The event args object does not own or release the row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Example: Commit Or Add is 8 Or 16 = 24. Action returns 24, and e.Action =
                    ' DataRowAction.Add is False even though the add bit is set.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_GetRebateAmtListRow. It carries no information beyond
        ''' the row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetRebateAmtListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is set once by the constructor. No other member of the class, public or
            ''' private, assigns it.
            ''' </summary>
            Private eventRow As sp_GetRebateAmtListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor body has exactly three statements: the base call and the two field
            ''' stores. None of them can throw for any argument value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetRebateAmtListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The enum is stored as its underlying Integer value. Passing
                ' DataRowAction.ChangeCurrentAndOriginal stores 64.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetRebateAmtListRow
                Get
                    ' Row has no setter, so handlers that need a different row must build a new
                    ' event object rather than change this one.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler reacting to either kind of change can test (e.Action And
                    ' (DataRowAction.Change Or DataRowAction.ChangeCurrentAndOriginal)) <> 0. That
                    ' is a mask of 2 Or 64 = 66, which is non-zero for 2, for 64 and for 66.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionMstHstGetBidHoldingSelectRow. It is a
        ''' distinct type from the Der and Eqt holding events, so handlers are not shared between
        ''' them by type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field type ties this event to the Bid holding row. A Der or Eqt holding row
            ''' cannot be assigned here without a compile error.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Nothing in the constructor depends on the state of the data set or its tables. It
            ''' only stores its two arguments.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The two fields are independent. Changing the order of the stores, or storing the
                ' action first, gives an identical object.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                Get
                    ' With Just My Code enabled, stepping into this getter from a handler steps
                    ' over it because of the DebuggerNonUserCode attribute above.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For a stored 16 (Add), e.Action.ToString() gives "Add". For 0 it gives
                    ' "Nothing", since that member is named.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_EodPriceCheckRow. This type is separate from the BND
        ''' variant below, and each is tied to its own row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the end-of-day price-check row given to the constructor, or Nothing if that
            ''' was passed.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor signature matches the BND variant's except for the row type.
            ''' Overload resolution never confuses the two because they are separate classes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The stored action is exactly the argument. No default is substituted when 0 is
                ' passed.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckRow
                Get
                    ' Returns the field directly. The getter never throws, whatever the
                    ' constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A value of 66 (Change Or ChangeCurrentAndOriginal) makes both the Change and
                    ' ChangeCurrentAndOriginal bit tests True. Handlers should decide which one
                    ' governs when both bits are set.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_EodPriceCheckBNDRow. Apart from the row type, it has
        ''' the same two read-only members as sp_EodPriceCheckRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckBNDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is typed as the BND row class, so an sp_EodPriceCheckRow cannot be stored
            ''' here. The two event types stay separate at compile time.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckBNDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No state is shared between instances of this class or with its sibling classes. Each
            ''' object holds only its own two fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckBNDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After construction, the fields are never reassigned by any code in this class.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckBNDRow
                Get
                    ' The returned reference is the same object on each call, so e.Row Is e.Row is
                    ' always True.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler filtering on Delete and Rollback can mask with 1 Or 4 = 5. For a
                    ' stored 4 the result is 4, non-zero, and for 2 it is 0.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionMstHstSelectPerfAttrDataRow. It holds the
        ''' row and the action only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field holds the performance-attribution data row passed in. It has no other
            ''' writer than the constructor.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectPerfAttrDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The class offers no factory or clone method, so building a new instance through this
            ''' constructor is the only way to get event data for a different row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectPerfAttrDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Example: storing DataRowAction.Change Or DataRowAction.Commit gives 2 Or 8 = 10.
                ' Action returns 10.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                Get
                    ' Row performs no null check. Calling a member on a Nothing result throws a
                    ' NullReferenceException in the handler, not here.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Comparing Action with = works only for single-member values. For 10,
                    ' e.Action = DataRowAction.Commit is False while the Commit bit test is True.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionMstHstSelectBndSPMatRow. Row and Action are
        ''' its only members.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row reference is fixed at construction and stays with the object until it is
            ''' discarded.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectBndSPMatRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Event data of this type can be created for any action, including combined flag
            ''' values. The constructor's enum parameter imposes no restriction beyond its type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' This store completes the instance. Both fields are now readable through the
                ' properties.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectBndSPMatRow
                Get
                    ' Returns the field without conversion, so its type is exactly the row class
                    ' named in the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A stored value of 32 (ChangeOriginal) fails a plain Change bit test: 32 And
                    ' 2 is 0. Handlers that care about original-value changes must test bit 32
                    ' separately.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionMstHstGetBNDHoldingRow. It is a distinct
        ''' type from the current bond holding by stock event at the end of the class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as the BND holding row, so this event differs by type from the current bond
            ''' holding by stock event even though both have the same shape.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetBNDHoldingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor accepts its two arguments in row-then-action order, like every event
            ''' constructor in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Neither field is read during construction. The getters are the only readers.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBNDHoldingRow
                Get
                    ' Row gives back the constructor's row argument. Because no later write
                    ' exists, this holds however long the event object lives.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For a stored 1 (Delete), e.Action And DataRowAction.Delete is 1. Every other
                    ' mask yields 0, so a Delete branch is selected unambiguously.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow. Its
        ''' two values are fixed at construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is written only in the constructor below. The class relies on that single
            ''' writer to keep event data stable.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both attributes on the constructor are metadata only. Removing DebuggerNonUserCode
            ''' would change how a debugger steps, not what the code does.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' An Integer expression such as 2 + 32 converts implicitly under Option Strict Off
                ' and is stored as 34, the same as Change Or ChangeOriginal.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                Get
                    ' The getter makes no check and no copy of its own. What it returns is
                    ' whatever reference the constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Action.HasFlag(DataRowAction.Nothing) is always True, because HasFlag with a
                    ' zero flag returns True for any value. Test e.Action = DataRowAction.Nothing
                    ' to detect the Nothing case instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionMstHstGetEqtHoldingSelectRow. It has the
        ''' same read-only Row and Action pair as the other holding events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the Eqt holding row for the event. Its type keeps Der and Bid holding rows out
            ''' at compile time.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor runs in constant time and touches only this object's fields. It
            ''' reads nothing from the data set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' With both fields set, the object's state is fixed. Later code can only read it
                ' through Row and Action.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' Returns the same reference every time. Handlers can cache it in a local
                    ' without risk of it going stale relative to this object.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Example: a value of 18 is Add Or Change (16 Or 2). Bit tests for Add and for
                    ' Change are both True, and = against either member is False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow.
        ''' It is the last of the row-change argument types nested in DsProGenBo.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row field is assigned only by the constructor, like the row field of each event
            ''' type in this class.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Passing Nothing for the row and 0 for the action produces an instance whose Row is
            ''' Nothing and whose Action is DataRowAction.Nothing. The constructor accepts this
            ''' pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this final assignment, no code in the class writes either field again.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                Get
                    ' The getter returns the stored row of the declared type. Handlers needing the
                    ' general DataRow or Object view can widen it implicitly.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' For a stored 64 (ChangeCurrentAndOriginal), masking with
                    ' DataRowAction.Change gives 0. Handlers that treat any change alike should
                    ' mask with 2 Or 32 Or 64 = 98.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
End Namespace
