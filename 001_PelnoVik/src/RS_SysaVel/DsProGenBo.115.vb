' Defines, as nested types of the DsProGenBo typed data set, a family of event-argument classes.
' Each one pairs a single typed result row with the DataRowAction that describes what happened to
' that row. Every class derives from EventArgs, and most follow one shape: a constructor takes the
' row and the action and stores them in two private fields, and the read-only Row and Action
' properties hand those same values back. No state is shared between classes or between instances,
' and nothing changes an object after it is built. A handler can therefore read Row for the typed
' columns and Action for the kind of change, in any order and as often as it likes.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Exposes the captured row with its concrete generated type, so a handler can read
            ''' typed column properties without a cast. There is no setter, so the row reference
            ''' cannot be replaced once the event object exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectSumGainsRow
                Get
                    ' Returns the stored reference unchanged and does no null check, so a handler
                    ' gets Nothing back if Nothing was stored.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the kind of change as a DataRowAction value. Compare it with named members
            ''' such as DataRowAction.Add or DataRowAction.Delete rather than with raw numbers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A field that was never assigned reads as the enum's zero value,
                    ' DataRowAction.Nothing, because Visual Basic initialises enum fields to zero.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexPositionTrnSelectSumGainsRow. Only the constructor
        ''' assigns the two fields, and both properties are read-only, so a handler always sees the
        ''' row and action the event was raised with. Hand edits here are lost if the typed data set
        ''' is generated again.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnSelectSumGainsRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Declared with the concrete pLorvoVexPositionTrnSelectSumGainsRow type rather than a
            ''' general row type, which is what lets Row return it without a cast.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnSelectSumGainsRow
            
            ''' <summary>
            ''' DataRowAction is an enum and so a value type: the stored action stays independent of
            ''' the variable the caller passed in.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument is validated. A Nothing row, or any DataRowAction value whether
            ''' named or not, is stored as given and later returned by Row and Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow, ByVal action As Global.System.Data.DataRowAction)
                ' Calls the parameterless EventArgs constructor before the fields are set.
                ' EventArgs holds no instance data, so placing this call before or after the
                ' assignments gives the same result.
                MyBase.New
                ' The two assignments are independent of each other; swapping them has no visible
                ' effect.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute marks this getter as non-user code. With Just My Code
            ''' on, stepping into Row therefore returns straight to the calling handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnSelectSumGainsRow
                Get
                    ' The getter does nothing beyond the field read, so calling Row several times
                    ' in one handler yields the same reference each time.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action and Row are read separately, but both come from one constructor call, so
            ''' together they describe a single change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler that reacts only to one kind of change, for example deletions,
                    ' checks this value against DataRowAction.Delete before working with Row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow change. The
        ''' constructor is the only writer of its fields, so the pair is fixed for the life of the
        ''' object.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field's type ties this event class to
            ''' pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow. Passing a row typed as another
            ''' table's row class is rejected at compile time rather than failing at run time.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: New(row, DataRowAction.Change) gives an object whose Row is that row and
            ''' whose Action is DataRowAction.Change, and which holds no other state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow, ByVal action As Global.System.Data.DataRowAction)
                ' Visual Basic would insert this call to the parameterless base constructor
                ' implicitly if it were omitted; writing it only makes the call explicit.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The property is getter-only, so an assignment such as e.Row = other does not
            ''' compile. The reference a handler sees is the one supplied at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reads the second half of the pair. No field here is derived from another, so Action
            ''' never needs Row to be read first.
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
        ''' Event data for one sp_SYSAccCheckingToolRow change: the row plus its DataRowAction, both
        ''' fixed at construction. GeneratedCodeAttribute marks the class as TypedDataSetGenerator
        ''' output, which code-analysis tools use to skip generated code.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_SYSAccCheckingToolRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private, so the only way to reach this row from outside is the read-only Row
            ''' property.
            ''' </summary>
            Private eventRow As sp_SYSAccCheckingToolRow
            
            ''' <summary>
            ''' Holds the action for the sp_SYSAccCheckingToolRow change. Its value is whatever the
            ''' constructor received, including DataRowAction.Nothing if that was passed.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are required; there is no overload that takes only the row, so every
            ''' instance is built with an explicit action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_SYSAccCheckingToolRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stores the reference the caller passed; the event and the caller then refer to
                ' the same row object.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_SYSAccCheckingToolRow
                Get
                    ' The property is public while the field stays private, which keeps the stored
                    ' row readable but not writable by handlers.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action exactly as stored; nothing maps or normalises the value
                    ' on the way out.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pLorvoVexDailyTrialBalanceMstEOYRollingRow change; the fields are
        ''' written only in the constructor.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pLorvoVexDailyTrialBalanceMstEOYRollingRow so that handlers for this table
            ''' get its generated column members directly.
            ''' </summary>
            Private eventRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Fills the two fields in one step and leaves no partly built state, because the
            ''' fields have no other writer.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base EventArgs constructor runs before the assignments, as it does in every
                ' constructor here.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The class does not override Equals. Two event objects built from the same row and
            ''' action are therefore still different objects under reference equality.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute only changes how the debugger steps through this
            ''' getter; it has no effect on the value returned.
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
        ''' Event data for one pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow change, holding the row
        ''' and the action that touched it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow. Changing this type would
            ''' also require the matching Row property type and constructor parameter to change.
            ''' </summary>
            Private eventRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            
            ''' <summary>
            ''' Holds the action passed to the constructor, which may be DataRowAction.Nothing or
            ''' any other value of the enum.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The event is public and nested in DsProGenBo, so outside code refers to it as
            ''' DsProGenBo.pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs is the base so that this object can be passed wherever EventArgs is
                ' expected. Such code must cast back to this class to reach Row.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
                Get
                    ' Returns the same reference on every call; a handler that edits columns
                    ' through it edits the row the event was built with.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The returned value cannot be changed through this object because the
                    ' property has no setter.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow change.
        ''' The fields are assigned only in the constructor.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds a pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow, keeping the
            ''' row type checked at compile time for handlers of this table.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The class is not NotInheritable, so it can be subclassed. Its private fields still
            ''' keep a subclass from rewriting the stored row or action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the EventArgs constructor first; the object carries no other setup beyond
                ' the two assignments that follow.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
                Get
                    ' Returns the field value with no copying or lookup, so reading Row costs only
                    ' the field access.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Paired with Row: the action given here always refers to the row returned by
                    ' that property on the same object.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pLorvoVexPositionTrnCheckTranRow change, carrying the row with its
        ''' DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnCheckTranRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private storage for the pLorvoVexPositionTrnCheckTranRow; only the constructor
            ''' writes it.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnCheckTranRow
            
            ''' <summary>
            ''' The action is kept as a DataRowAction value rather than as text or a number, so
            ''' comparisons stay type-checked.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts the row and action in that fixed order, and both parameters are ByVal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnCheckTranRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stores the row before the action; nothing reads either field during
                ' construction, so the order has no effect.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnCheckTranRow
                Get
                    ' Gives the handler the typed pLorvoVexPositionTrnCheckTranRow, including
                    ' Nothing if that was what the constructor received.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action recorded at construction. Calling it again after the row
                    ' has changed further still reports that original action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one sp_CheckInvalidTran_PriceThresHoldRow change. It holds the row and
        ''' its DataRowAction, both set once in the constructor and then exposed only through
        ''' read-only properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CheckInvalidTran_PriceThresHoldRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as sp_CheckInvalidTran_PriceThresHoldRow, so a handler reads that row's
            ''' generated members without converting.
            ''' </summary>
            Private eventRow As sp_CheckInvalidTran_PriceThresHoldRow
            
            ''' <summary>
            ''' Default is DataRowAction.Nothing until the constructor assigns it, and the
            ''' constructor always assigns it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Performs no checks and raises no exceptions of its own; it only assigns two fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CheckInvalidTran_PriceThresHoldRow
                Get
                    ' Returns the stored row reference directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action directly. Handlers should test it with equality
                    ' against named DataRowAction members.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pvLorvoVexPositionMstHstGetDerHoldingSelectRow change, holding the row
        ''' and its action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstGetDerHoldingSelectRow passed at construction.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            
            ''' <summary>
            ''' Holds the action passed at construction; it is never recomputed from the row.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Global. makes the name resolve from the root namespace, so a namespace named System
            ''' nested under PelnoVik cannot capture this reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base constructor call comes first, and then both fields are filled
                ' unconditionally.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
                Get
                    ' Getter-only access keeps the row reference fixed for as long as the event
                    ' object is alive.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Reports the change kind recorded for this row; it is not linked to the row's
                    ' later state.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pPriceChangeCheckRow change: a typed row and a DataRowAction, stored
        ''' by the constructor and read back through getter-only properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pPriceChangeCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The concrete pPriceChangeCheckRow type makes handlers for this table compile-time
            ''' specific.
            ''' </summary>
            Private eventRow As pPriceChangeCheckRow
            
            ''' <summary>
            ''' Stored as a value-type copy of the argument, so later changes to the caller's
            ''' variable do not reach it.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: passing DataRowAction.Add makes Action return DataRowAction.Add, while Row
            ''' returns the given pPriceChangeCheckRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pPriceChangeCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pPriceChangeCheckRow
                Get
                    ' No side effects: reading Row never alters the event or the row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' No side effects: reading Action never alters the stored value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one sp_GetRebateAmtListRow change, holding the typed row with its
        ''' DataRowAction. Both values are set only by the constructor.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetRebateAmtListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Private field behind Row; its type, sp_GetRebateAmtListRow, must match the
            ''' constructor parameter for the assignment to compile under strict typing.
            ''' </summary>
            Private eventRow As sp_GetRebateAmtListRow
            
            ''' <summary>
            ''' Private field behind Action, written once in the constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument has a default value, so callers must supply the row and the action
            ''' each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetRebateAmtListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetRebateAmtListRow
                Get
                    ' The value returned is the constructor's row argument, or Nothing if that was
                    ' what was passed.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The value returned is the constructor's action argument, unchanged.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pvLorvoVexPositionMstHstGetBidHoldingSelectRow change; the constructor
        ''' is the only writer of the fields.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pvLorvoVexPositionMstHstGetBidHoldingSelectRow for direct access to that
            ''' row's generated members.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the row and the action and stores both, in the same shape as the other event
            ''' classes in DsProGenBo.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                ' Initialises the EventArgs part; EventArgs adds no state that the assignments
                ' below could conflict with.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
                Get
                    ' Getter-only, so the row stays the one this event was built with.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Getter-only, so the action stays the one this event was built with.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one sp_EodPriceCheckRow change: the row and the DataRowAction applied to
        ''' it, both fixed once the constructor returns.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the sp_EodPriceCheckRow reference, read only through Row.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckRow
            
            ''' <summary>
            ''' Holds the action, read only through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Assigns both fields and does nothing else, so construction cannot leave one field
            ''' set and the other unset.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckRow
                Get
                    ' Returns the row the event was created for.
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
        ''' Event data for one sp_EodPriceCheckBNDRow change. Its shape matches
        ''' sp_EodPriceCheckRowChangeEvent, but its row type is separate, so the two classes are not
        ''' interchangeable.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckBNDRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Declared as sp_EodPriceCheckBNDRow, a distinct type from sp_EodPriceCheckRow, even
            ''' though the names are similar.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckBNDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: New(bndRow, DataRowAction.Delete) yields Row = bndRow and Action =
            ''' DataRowAction.Delete.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckBNDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckBNDRow
                Get
                    ' Returns the sp_EodPriceCheckBNDRow given to the constructor.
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
        ''' Event data for one pLorvoVexPositionMstHstSelectPerfAttrDataRow change, holding the row and
        ''' its action together.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pLorvoVexPositionMstHstSelectPerfAttrDataRow whose change this event
            ''' reports.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectPerfAttrDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The two constructor arguments become the whole state of the object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectPerfAttrDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectPerfAttrDataRow
                Get
                    ' Returns the row reference captured at construction without any check.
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
        ''' Event data for one pLorvoVexPositionMstHstSelectBndSPMatRow change; Row and Action are
        ''' read-only views of the constructor arguments.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectBndSPMatRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pLorvoVexPositionMstHstSelectBndSPMatRow, so only a row of that generated
            ''' type, or Nothing, can be stored.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectBndSPMatRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow, ByVal action As Global.System.Data.DataRowAction)
                ' Base initialisation is first; the assignments that follow have no dependency on
                ' it.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectBndSPMatRow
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
        ''' Event data for one pvLorvoVexPositionMstHstGetBNDHoldingRow change. Only the constructor
        ''' assigns its fields.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetBNDHoldingRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstGetBNDHoldingRow; it stays private, so handlers go
            ''' through Row.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetBNDHoldingRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the pair as given; no argument is checked or transformed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBNDHoldingRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBNDHoldingRow
                Get
                    ' Each read returns the same row reference.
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
        ''' Event data for one pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow change, pairing
        ''' the row with its DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow the event
            ''' describes.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes the changed row and its action and keeps both for the life of the object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored DataRowAction, with no link to the row's later state.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for one pvLorvoVexPositionMstHstGetEqtHoldingSelectRow change; the fields are
        ''' written only in the constructor.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pvLorvoVexPositionMstHstGetEqtHoldingSelectRow so handlers avoid casting.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are required and stored verbatim.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
                Get
                    ' Returns Nothing if the event was built with Nothing; otherwise it returns
                    ' the given row.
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
        ''' Event data for one pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow change,
        ''' holding the row and the action on it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow passed in; only
            ''' the constructor writes it.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Fills both fields from the arguments, with no validation or conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockRow
                Get
                    ' Getter-only, so a handler cannot replace the row that the event carries.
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
        ''' Event data for one pvLorvoVexPositionMstHstGetCashHoldingSelectRow change. Row and Action
        ''' return the constructor arguments unchanged.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed as pvLorvoVexPositionMstHstGetCashHoldingSelectRow, which keeps handlers for
            ''' this table strongly typed.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Builds the fixed pair of row and action; after this call the object has no writable
            ''' state.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetCashHoldingSelectRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetCashHoldingSelectRow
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
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Stores the pLorvoVexPositionMstHstSelectCurCorpRow and its action in the eventRow
            ''' and eventAction fields, with no checks on either argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow, ByVal action As Global.System.Data.DataRowAction)
                ' The EventArgs base is initialised before the two fields are set.
                MyBase.New
                ' Keeps the row reference exactly as passed, including Nothing.
                Me.eventRow = row
                ' Keeps the action exactly as passed; any DataRowAction value is accepted.
                Me.eventAction = action
            End Sub
            
        End Class
        
    End Class
    
End Namespace
