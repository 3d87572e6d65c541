' Defines, inside the DsProGenBo data set, one small event-argument class for each of its row
' types, and each pairs a row object with the DataRowAction that says what happened to that row.
' Every class follows the same pattern: the constructor stores the two values in private fields,
' and two read-only properties return them unchanged, so a handler gets a fixed pair that cannot
' be reassigned after construction. No class validates its arguments or shares state with another,
' and nothing beyond running the constructor first is needed before the properties are read.
' Option Strict Off allows implicit narrowing conversions and late binding in this file, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Mirrors the Row and Action pair of System.Data.DataRowChangeEventArgs, but types Row as
        ''' sp_UpdateStockCodeRow, so a handler can use that type's members without a cast; deriving
        ''' from EventArgs lets instances travel through EventHandler(Of T) delegates.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateStockCodeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Not marked ReadOnly, yet only the constructor writes it, so after construction Row
            ''' returns the reference passed in; a Nothing row is stored without any check.
            ''' </summary>
            Private eventRow As sp_UpdateStockCodeRow
            
            ''' <summary>
            ''' DataRowAction is a value type, so this field can never be Nothing; it holds exactly
            ''' the value the caller supplied.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute marks this constructor and the getters below as
            ''' non-user code, so with Just My Code enabled the debugger steps over them rather than
            ''' into them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_UpdateStockCodeRow, ByVal action As DataRowAction)
                ' Calls the parameterless EventArgs constructor explicitly; Visual Basic would
                ' insert the same call if it were left out, and EventArgs keeps no state that the
                ' fields below depend on.
                MyBase.New
                Me.eventRow = row
                ' The two assignments are independent, so their order does not matter; neither
                ' argument is validated, so the row and action are paired exactly as the caller
                ' chose.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_UpdateStockCodeRow
                Get
                    ' Returns the stored field with no lookup or computation, so every read during
                    ' one handler call yields the same value.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction is a Flags enumeration: Nothing is 0, Delete 1, Change 2,
                    ' Rollback 4, Commit 8, Add 16, ChangeOriginal 32 and ChangeCurrentAndOriginal
                    ' 64, so the test (Action And DataRowAction.Change) <> 0 is true for 2 and
                    ' also for a combined value such as 10.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexCashFXAvgCostHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private and written only by the constructor below; afterwards the Row getter is its
            ''' only reader.
            ''' </summary>
            Private eventRow As LorvoVexCashFXAvgCostHstRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Public, so any code holding a LorvoVexCashFXAvgCostHstRow can build one of these;
            ''' nothing checks that the row belongs to a table of this data set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexCashFXAvgCostHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is kept as given; DataRowAction.Nothing (0) is stored and later
                ' reported rather than rejected.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexCashFXAvgCostHstRow
                Get
                    ' Handlers should not assume a non-Nothing result, because the constructor
                    ' accepts a null row and this getter returns it as is.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction.Add (16) denotes a row newly added to a table, which in ADO.NET has no
            ''' Original version yet, so asking an added DataRow for original values fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Check Action before reading column values. After a completed Delete, only
                    ' the Original version of this LorvoVexCashFXAvgCostHst row can be read.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGenCashFXAvgCostRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The field has no initializer and is set once, so it is Nothing only when the caller
            ''' passed Nothing.
            ''' </summary>
            Private eventRow As spGenCashFXAvgCostRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Row comes first and action second; the two parameter types differ, so swapping the
            ''' arguments is caught at the call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGenCashFXAvgCostRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGenCashFXAvgCostRow
                Get
                    ' There is no setter, so a handler that needs a different row must build a new
                    ' event object rather than alter this one.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Commit (8) reports that pending changes to the row were
                    ' accepted, after which an ADO.NET row's current and original values are the
                    ' same.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetPortHoldingMatchRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Together with eventAction this field is the whole state of the object; the class
            ''' performs no work beyond storing and returning the two.
            ''' </summary>
            Private eventRow As spGetPortHoldingMatchRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetPortHoldingMatchRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After these two writes nothing in the class changes either field, so the object
                ' reports the same row and action for its whole lifetime.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetPortHoldingMatchRow
                Get
                    ' Reads only the private field, so the result does not depend on any table or
                    ' on when the getter is called.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Rollback (4) means pending changes to the row were rejected,
                    ' so an ADO.NET row's current values are back to its original ones.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexManualJournalTrnRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As LorvoVexManualJournalTrnRow
            
            ''' <summary>
            ''' Any value cast to DataRowAction is accepted, including one that matches no member,
            ''' such as CType(128, DataRowAction); it is stored and returned unchanged.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexManualJournalTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Constructing the object only records the values; no event is raised here, so
                ' whoever creates the object must also pass it on.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexManualJournalTrnRow
                Get
                    ' Cheap and free of side effects, so handlers may read it as often as they
                    ' like.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Change (2) reports that a column value of the
                    ' LorvoVexManualJournalTrnRow was modified.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexSettlementTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared with the exact row type, so only a LorvoVexSettlementTrnRow or Nothing can
            ''' be stored here.
            ''' </summary>
            Private eventRow As LorvoVexSettlementTrnRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexSettlementTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action round-trips exactly: a caller passing DataRowAction.ChangeOriginal
                ' (32) gets 32 back from Action.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexSettlementTrnRow
                Get
                    ' The getter says nothing about the row's state; read Action alongside it to
                    ' know how the row should be interpreted.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.ChangeCurrentAndOriginal (64) reports that both the original
                    ' and current versions of the row were changed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail row; assigned once in
            ''' the constructor.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            
            ''' <summary>
            ''' Unlike a DataRow's RowState, which can move on later, this value stays at what the
            ''' caller passed when the object was built.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Neither parameter is optional and no other constructor exists, so an instance always
            ''' has both values set before either property can be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
                Get
                    ' Returns Nothing if Nothing was passed in, so test with Is Nothing before
                    ' using the row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.ChangeOriginal (32) reports that only the original version of
                    ' the row was changed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The stored action is not compared with the row's actual state, so Action
                ' reflects only what the caller supplied.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
                Get
                    ' Typed as pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow, so handlers
                    ' reach that row type's members without a cast.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Nothing (0) means the row has not changed; (Action And
                    ' DataRowAction.Nothing) is always 0, so test that case with = instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodCurveCheckDCFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Only this class can assign the field, and it does so once, which keeps Row stable
            ''' for the object's lifetime.
            ''' </summary>
            Private eventRow As sp_EodCurveCheckDCFRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodCurveCheckDCFRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Both writes are plain field stores with no locking or notification, so building
                ' many of these costs little.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodCurveCheckDCFRow
                Get
                    ' Reading Row does not touch the data set, raise events or alter eventRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Action.HasFlag(DataRowAction.Delete) and (Action And DataRowAction.Delete)
                    ' <> 0 agree: for Action = 1 both give True, for Action = 2 both give False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexPositionTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the v_LorvoVexPositionTrnRow exactly as passed; nothing in the class reads it
            ''' except the Row getter.
            ''' </summary>
            Private eventRow As v_LorvoVexPositionTrnRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexPositionTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The constructor body is only the base call and these two assignments, so
                ' building the object cannot fail for any argument values.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexPositionTrnRow
                Get
                    ' Returns the field directly; Nothing comes back unchanged if that is what the
                    ' constructor received.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' With Select Case on Action, a combined value such as 10 (Change Or Commit)
                    ' matches none of the single-member Case clauses and falls through to Case
                    ' Else.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionTrnGetTrnMstExtRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Kept as the exact pvLorvoVexPositionTrnGetTrnMstExtRow type, which Row returns
            ''' without conversion.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionTrnGetTrnMstExtRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionTrnGetTrnMstExtRow, ByVal action As DataRowAction)
                ' EventArgs takes no arguments, so nothing about the row or action reaches the
                ' base class.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionTrnGetTrnMstExtRow
                Get
                    ' Same reference on every read; the getter has no branch, so it behaves the
                    ' same for a null row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Action never reads the row, so it stays available even when Row is Nothing.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetBndHoldingSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Written once by the constructor; no other member of the class assigns it.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
            
            ''' <summary>
            ''' DataRowAction is an Integer-based enumeration, so this field compares by value and
            ''' CInt(Action) gives its number, for example 16 for Add.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBndHoldingSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' No check against Enum.IsDefined is made here, so combined or unnamed action
                ' values are stored without complaint.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
                Get
                    ' Returns the pvLorvoVexPositionMstHstGetBndHoldingSelectRow given at
                    ' construction, unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Because the enumeration is marked Flags, Action.ToString gives the member
                    ' name for a single value, such as "Commit" for 8, and a comma-separated list
                    ' such as "Change, Commit" for 10.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexSettTranRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' References the pLorvoVexSettTranRow this event is about; Nothing is allowed because
            ''' no check runs.
            ''' </summary>
            Private eventRow As pLorvoVexSettTranRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexSettTranRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Stores the action after the row; since neither write reads the other field,
                ' their order has no effect.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexSettTranRow
                Get
                    ' The getter cannot throw; any problem with the row shows up only when the
                    ' returned value is used.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Compare with DataRowAction members rather than literals, so a test reads
                    ' Action = DataRowAction.Add rather than Action = 16.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The class declares no method besides the constructor that writes this field, so it
            ''' keeps its first value.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectMstNProdDetailRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectMstNProdDetailRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored without narrowing it to a single member, so combined values
                ' survive intact.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectMstNProdDetailRow
                Get
                    ' The class offers no way to replace the row, so a handler that needs another
                    ' row must create a new event object.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A plain = test fails on combined values: Action = DataRowAction.Change is
                    ' False when Action is 18 (Change Or Add), while (Action And
                    ' DataRowAction.Change) <> 0 still finds the Change bit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavo row for this event, assigned only in the
            ''' constructor.
            ''' </summary>
            Private eventRow As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
            
            ''' <summary>
            ''' Stored beside the row so the pair reaches handlers together; the class keeps no
            ''' further link between them.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Any DataRowAction value is accepted, including values that match no named member.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOBankAccountOmnibusGrpExceptionCalsavoRow
                Get
                    ' Named like DataRowChangeEventArgs.Row, so handler code written for that
                    ' shape reads the same here but gets a typed result.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Enum.IsDefined(GetType(DataRowAction), Action) is True for a single member
                    ' such as 8 and False for a combination such as 10, which helps spot combined
                    ' values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spTransferFXGainsRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the spTransferFXGainsRow for this event; private, so subclasses cannot change
            ''' it either.
            ''' </summary>
            Private eventRow As spTransferFXGainsRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The class is not NotInheritable, so it can be derived from, but its private fields
            ''' stay fixed to the values given here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spTransferFXGainsRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spTransferFXGainsRow
                Get
                    ' Returns the row passed to the constructor; there is no fallback or default
                    ' row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action recorded at construction, whatever state the row is in
                    ' when the getter is later called.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Set once, so Row reports the same BoAAAPHMTrnRow for every handler that receives
            ''' this object.
            ''' </summary>
            Private eventRow As BoAAAPHMTrnRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAPHMTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Nothing here validates the pairing; a caller can record Add for a row that was
                ' in fact changed, and the object will report Add.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAPHMTrnRow
                Get
                    ' Plain field read with no side effects, so the order in which handlers read
                    ' Row and Action does not matter.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Equals is not overridden, so two instances holding the same row and action
                    ' are still unequal objects; compare Row and Action themselves instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMExcelColRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Exact BoAAAPHMExcelColRow type, so handlers get typed access without casting.
            ''' </summary>
            Private eventRow As BoAAAPHMExcelColRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAPHMExcelColRow, ByVal action As DataRowAction)
                ' EventArgs is initialised first, before the two fields are set.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAPHMExcelColRow
                Get
                    ' May return Nothing, since the constructor stores a null row as readily as a
                    ' real one.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' HasFlag(DataRowAction.Nothing) is always True because any value And 0 equals
                    ' 0, so use Action = DataRowAction.Nothing to detect an unchanged row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private and set only in the constructor; code outside the class can read it only
            ''' through Row.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is copied into the field unchanged; an unnamed value such as 128 is
                ' not rejected.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
                Get
                    ' Returns the pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow given at
                    ' construction, with no conversion.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Deletion is DataRowAction.Delete (1); combined values may also carry that
                    ' bit, so a masked test finds it in 9 (Delete Or Commit) where Action =
                    ' DataRowAction.Delete is False.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow exactly as
            ''' passed, Nothing included.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The object keeps no reference to its creator or to any table; its state is only
                ' these two fields.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentBondHoldingbyStockFundRow
                Get
                    ' No caching or lazy work takes place; the getter hands back the field on each
                    ' call.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' CInt(Action) exposes the raw number, for example 4 for Rollback, which is
                    ' useful for logging but less readable than Action.ToString.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexPositionMstHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Set once and never reassigned, so Row is stable for the object's lifetime.
            ''' </summary>
            Private eventRow As v_LorvoVexPositionMstHstRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexPositionMstHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Storing the action last has no effect on the result; both fields are written
                ' before any property can be read.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexPositionMstHstRow
                Get
                    ' Returns the v_LorvoVexPositionMstHstRow given at construction without
                    ' touching the data set.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' With Select Case, list single DataRowAction members in separate Case clauses
                    ' and handle combined values such as 24 (Commit Or Add) in Case Else.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spRollByProductRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private and written only by the constructor, so the spRollByProductRow here stays
            ''' what the caller supplied.
            ''' </summary>
            Private eventRow As spRollByProductRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spRollByProductRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Neither argument is checked, so an action that does not fit the row is stored
                ' just the same.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spRollByProductRow
                Get
                    ' Reads only the field; holding this object past the handler keeps the same
                    ' row available through Row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction.Add (16) and Commit (8) occupy separate bits, so a combined
                    ' value of 24 passes both the Add and the Commit masked tests.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateMstByEventIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the spUpdateMstByEventIDRow for this event; nothing but the constructor
            ''' assigns it.
            ''' </summary>
            Private eventRow As spUpdateMstByEventIDRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateMstByEventIDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this line the object is complete; no later call is needed before Row and
                ' Action can be read.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUpdateMstByEventIDRow
                Get
                    ' Returns the stored row, including Nothing if that was passed to the
                    ' constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored DataRowAction as is; interpret it with DataRowAction
                    ' members, remembering that combined values need masked tests rather than =.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
    
End Namespace
