' Defines, inside the DsProGenBo dataset class, one event-argument class per typed row class. Each
' object carries a single row together with the DataRowAction that describes what happened to that
' row. In each class that has a constructor here, data moves the same way: the constructor chains
' to EventArgs, saves the row and the action in two private fields, and two read-only properties
' return those values unchanged. Instances share no state with each other, and no class depends on
' another. A handler receives one of these objects, reads Row and Action, and decides from the
' pair how to react.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        Partial Public Class sp_UpdateBNDStagePdfHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Captures the row and the kind of change for one notification. Neither argument is
            ''' checked, so a row passed as Nothing is stored as is, and Row later returns it. A
            ''' handler that dereferences that result must test it first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_UpdateBNDStagePdfHstRow, ByVal action As DataRowAction)
                ' Runs the EventArgs base constructor. Visual Basic requires an explicit
                ' base-constructor call to be the first statement of a constructor, so the two
                ' assignments below must stay after it.
                MyBase.New
                ' The row is kept exactly as passed. Row returns this same value later, so a
                ' handler sees the row the event raiser named rather than a fresh lookup.
                Me.eventRow = row
                ' The action is kept as given, with no check. A combined flag value such as Add Or
                ' Commit (16 Or 8 = 24) stays 24. It is neither split into parts nor rejected.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row as its specific row type, so a handler reads its members
            ''' without first casting from a general type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_UpdateBNDStagePdfHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Reports the change as a DataRowAction member: Nothing 0, Delete 1, Change 2,
            ''' Rollback 4, Commit 8, Add 16, ChangeOriginal 32 or ChangeCurrentAndOriginal 64.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' This property has no setter, so a handler cannot change the action that
                    ' later handlers read through it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row passed to the constructor. The field is private and is assigned only
            ''' in the constructor, so it refers to the same row for the whole life of the instance.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            
            ''' <summary>
            ''' Starts at the enum default of 0, which is DataRowAction.Nothing. The constructor
            ''' always overwrites it, so a read never sees the unset default.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' This is the only constructor, so no instance can exist unless both values are
            ''' supplied. Either value can still be passed as Nothing; for the action that means 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                ' Storing the row before the action is not required by anything else here. The two
                ' assignments are independent, and nothing is read between them.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the row stored by the constructor. Repeated reads give the same value
            ''' because the field is never reassigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enum, so test it with And. For example, (Action And
            ''' DataRowAction.Delete) &lt;&gt; 0 is true when Action is 1 (Delete) and false when
            ''' Action is 2 (Change).
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckUTFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_EodPriceCheckUTFRow this notification concerns. It is
            ''' written once, in the constructor.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckUTFRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is set only by the constructor and read only
            ''' through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Pairs one sp_EodPriceCheckUTFRow with the action applied to it. The object keeps no
            ''' other state, so two instances built from the same arguments carry identical values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckUTFRow, ByVal action As DataRowAction)
                ' Calls the parameterless EventArgs constructor. EventArgs itself carries no data,
                ' so the two fields below hold everything a handler can learn from this object.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckUTFRow
                Get
                    ' Returns the stored row unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Testing with plain equality, such as Action = DataRowAction.Change, misses combined
            ''' values like 2 Or 8 = 10. A bitwise test, (Action And DataRowAction.Change) &lt;&gt;
            ''' 0, still matches 10.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_ClientViewTransRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the row. It is assigned only in the constructor of this class
            ''' and exposed only through Row.
            ''' </summary>
            Private eventRow As sp_ClientViewTransRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It has no public setter, so it keeps the
            ''' value given at construction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Carries the attribute DebuggerNonUserCode, so with Just My Code the debugger steps
            ''' over this constructor. To inspect an incoming sp_ClientViewTransRow, set the
            ''' breakpoint in the handler instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_ClientViewTransRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row. Because the getter is marked as non-user code, stepping into
            ''' it from a handler goes straight to the returned value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_ClientViewTransRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored action. The value can be any DataRowAction number, since the
            ''' constructor does not restrict it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaServiceViewRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the aaServiceViewRow. It is written once in the constructor and
            ''' read only through Row.
            ''' </summary>
            Private eventRow As aaServiceViewRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is never written outside the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Uses no locking. Both fields are set once here, before the constructor returns, so
            ''' the instance cannot be handed to any handler with only one of the two values set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaServiceViewRow, ByVal action As DataRowAction)
                ' Chains to EventArgs before any field is touched.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaServiceViewRow
                Get
                    ' Gives back the aaServiceViewRow supplied at construction.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Gives back the DataRowAction supplied at construction. Handlers that branch
                    ' on it should also handle values they do not expect, because nothing narrows
                    ' the range.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexPositionTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the LorvoVexPositionTrnRow. It is set once, in the constructor.
            ''' </summary>
            Private eventRow As LorvoVexPositionTrnRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is set once, in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Under Option Strict Off, a caller may pass an Integer or an Object here, and it is
            ''' converted implicitly at run time. An Integer 2 becomes DataRowAction.Change. An
            ''' Object holding an incompatible type raises InvalidCastException at the call, before
            ''' this body runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexPositionTrnRow, ByVal action As DataRowAction)
                MyBase.New
                ' The row argument has already been converted to LorvoVexPositionTrnRow by this
                ' point, so the field always holds a value of that type or Nothing.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexPositionTrnRow
                Get
                    ' Returns the stored LorvoVexPositionTrnRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexPositionMstHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the LorvoVexPositionMstHstRow. It is assigned only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As LorvoVexPositionMstHstRow
            
            ''' <summary>
            ''' Private storage for the action. It is assigned only by the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the event arguments for one LorvoVexPositionMstHstRow. The same constructor
            ''' serves every DataRowAction, and handlers tell the cases apart by reading Action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexPositionMstHstRow, ByVal action As DataRowAction)
                ' Base initialisation comes first; EventArgs adds no fields that the assignments
                ' depend on.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexPositionMstHstRow
                Get
                    ' Read Row together with Action. For example, a Delete (1) and an Add (16) can
                    ' both report the same row value, and only Action distinguishes them.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action stored at construction. Reading it any number of times
                    ' gives the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pGetCurrentEquityHoldingByFIFORowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the pGetCurrentEquityHoldingByFIFORow. It is written once.
            ''' </summary>
            Private eventRow As pGetCurrentEquityHoldingByFIFORow
            
            ''' <summary>
            ''' Private storage for the change kind. It is written once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores a pGetCurrentEquityHoldingByFIFORow and an action for handlers. No
            ''' conversion, copying step or validation is applied to either argument inside this
            ''' body.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pGetCurrentEquityHoldingByFIFORow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pGetCurrentEquityHoldingByFIFORow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' ChangeCurrentAndOriginal is 64, a bit separate from Change, which is 2. So
                    ' (Action And DataRowAction.Change) <> 0 is false when Action is 64, and a
                    ' handler that wants both must test both bits.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_AccountMovementRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_AccountMovementRow. It is assigned only in the
            ''' constructor.
            ''' </summary>
            Private eventRow As sp_AccountMovementRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is assigned only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Accepts any sp_AccountMovementRow and any DataRowAction, including values that match
            ''' no named member. For example, 128 is stored and reported just as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_AccountMovementRow, ByVal action As DataRowAction)
                ' Chains to EventArgs.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_AccountMovementRow
                Get
                    ' Returns the sp_AccountMovementRow unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback is 4 and Commit is 8. A handler that treats both alike can test
                    ' (Action And (DataRowAction.Rollback Or DataRowAction.Commit)) <> 0, which
                    ' matches 4, 8 or 12.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_AccountViewListingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_AccountViewListingRow. It is set only by the constructor.
            ''' </summary>
            Private eventRow As sp_AccountViewListingRow
            
            ''' <summary>
            ''' Private storage for the action. It is set only by the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Creates a new, independent object on every call. The class does not override Equals,
            ''' so two instances built from the same row and action still compare unequal, because
            ''' the Object equality inherited through EventArgs compares references.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_AccountViewListingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_AccountViewListingRow
                Get
                    ' Returns the stored sp_AccountViewListingRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' When the constructor received DataRowAction.Add, this returns 16. Comparing
                    ' it to DataRowAction.Add is then true.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_ClientViewListingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_ClientViewListingRow. It is never reassigned.
            ''' </summary>
            Private eventRow As sp_ClientViewListingRow
            
            ''' <summary>
            ''' Private storage for the action. It is never reassigned.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The class does not override ToString, so logging an instance directly prints only
            ''' its type name. Log Row and Action separately to see the data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_ClientViewListingRow, ByVal action As DataRowAction)
                ' Chains to EventArgs; no other base members are involved.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_ClientViewListingRow
                Get
                    ' Returns the stored sp_ClientViewListingRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. It is a value type, so a handler receives its own
                    ' copy of the enum value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTrnCountTranByVoucherIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the pLorvoVexPositionTrnCountTranByVoucherIDRow. It is assigned
            ''' only in the constructor.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTrnCountTranByVoucherIDRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is assigned only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores a pLorvoVexPositionTrnCountTranByVoucherIDRow and its action. The parameter
            ''' types are strict enough that, with Option Strict Off, only values that convert to
            ''' them reach this body.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTrnCountTranByVoucherIDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTrnCountTranByVoucherIDRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. A value of 0 means DataRowAction.Nothing was
                    ' passed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_SELDALIXGenerateTrnClientAvailableHoldingRow. It is
            ''' written once.
            ''' </summary>
            Private eventRow As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is written once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments for one sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            ''' notification. Both parameters are passed ByVal, so reassigning them inside this body
            ''' would not affect the caller's variables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_SELDALIXGenerateTrnClientAvailableHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_SELDALIXGenerateTrnClientAvailableHoldingRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_SELDALIXGenerateTrnClientHoldingEODRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_SELDALIXGenerateTrnClientHoldingEODRow. It is set once.
            ''' </summary>
            Private eventRow As sp_SELDALIXGenerateTrnClientHoldingEODRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is set once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the row and action for a notification about one
            ''' sp_SELDALIXGenerateTrnClientHoldingEODRow. As in the other constructors of this kind
            ''' here, neither value is checked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_SELDALIXGenerateTrnClientHoldingEODRow, ByVal action As DataRowAction)
                ' Chains to EventArgs before the fields are set.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_SELDALIXGenerateTrnClientHoldingEODRow
                Get
                    ' Returns the stored row; the value is the same on every read.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. A handler that switches on it needs a Case Else
                    ' for combined or unnamed numbers such as 24.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow.
            ''' It is assigned only by the constructor.
            ''' </summary>
            Private eventRow As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
            
            ''' <summary>
            ''' Private storage for the action. It is assigned only by the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Pairs one sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow with its
            ''' DataRowAction. Aside from the type, this follows the same shape as every other
            ''' constructor in this document.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EODValUTFRollTBNAVGainsMktValDateNotEqualHistoryDateRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FENNODEX_AIMS_NAVRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the FENNODEX_AIMS_NAVRow. It is written only in the constructor.
            ''' </summary>
            Private eventRow As FENNODEX_AIMS_NAVRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is written only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Holds one FENNODEX_AIMS_NAVRow and its action for handlers. The two values are fixed
            ''' once this constructor returns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FENNODEX_AIMS_NAVRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FENNODEX_AIMS_NAVRow
                Get
                    ' Returns the stored FENNODEX_AIMS_NAVRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. For example, a constructor call with
                    ' DataRowAction.Delete makes this return 1.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FENNODEX_AIMS_TSCFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the FENNODEX_AIMS_TSCFRow. It is written once.
            ''' </summary>
            Private eventRow As FENNODEX_AIMS_TSCFRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is written once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds event arguments for a FENNODEX_AIMS_TSCFRow. This type is distinct from the
            ''' other row classes, so a handler declared for another event-argument class here
            ''' cannot receive it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FENNODEX_AIMS_TSCFRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FENNODEX_AIMS_TSCFRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GetCNDNJournalEntriesRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the SELDALIX_GetCNDNJournalEntriesRow. It is assigned only in
            ''' the constructor.
            ''' </summary>
            Private eventRow As SELDALIX_GetCNDNJournalEntriesRow
            
            ''' <summary>
            ''' Private storage for the action. It is assigned only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores one SELDALIX_GetCNDNJournalEntriesRow with its action. This class is separate
            ''' from the _BankInterest variant below, and the two share no code or state.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GetCNDNJournalEntriesRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GetCNDNJournalEntriesRow
                Get
                    ' Returns the stored SELDALIX_GetCNDNJournalEntriesRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GetCNDNJournalEntries_BankInterestRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the SELDALIX_GetCNDNJournalEntries_BankInterestRow. It is set
            ''' once.
            ''' </summary>
            Private eventRow As SELDALIX_GetCNDNJournalEntries_BankInterestRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is set once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes a SELDALIX_GetCNDNJournalEntries_BankInterestRow, not a
            ''' SELDALIX_GetCNDNJournalEntriesRow. Under Option Strict Off, passing the other row
            ''' type compiles, but it fails at run time with InvalidCastException unless that value
            ''' converts.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GetCNDNJournalEntries_BankInterestRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GetCNDNJournalEntries_BankInterestRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FENNODEX_AIMS_CAVCRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the FENNODEX_AIMS_CAVCRow. It is assigned only by the
            ''' constructor.
            ''' </summary>
            Private eventRow As FENNODEX_AIMS_CAVCRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is assigned only by the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the FENNODEX_AIMS_CAVCRow and its action. Nothing else is computed, so
            ''' building an instance has no side effects beyond these two assignments and the base
            ''' call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FENNODEX_AIMS_CAVCRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FENNODEX_AIMS_CAVCRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spRollPendingListRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the spRollPendingListRow. It is written only in the constructor.
            ''' </summary>
            Private eventRow As spRollPendingListRow
            
            ''' <summary>
            ''' Private storage for the action. It is written only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds the arguments for one spRollPendingListRow notification. The row and the
            ''' action are both required parameters, with no optional defaults.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spRollPendingListRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spRollPendingListRow
                Get
                    ' Returns the stored spRollPendingListRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. ChangeOriginal (32) and Change (2) are different
                    ' bits, so test for each one separately.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexMasterExtRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the LorvoVexMasterExtRow. It is set once.
            ''' </summary>
            Private eventRow As LorvoVexMasterExtRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. It is set once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores the LorvoVexMasterExtRow and its action exactly as passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexMasterExtRow, ByVal action As DataRowAction)
                ' Chains to EventArgs.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexMasterExtRow
                Get
                    ' Returns the stored row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnBatchProcessCSHRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the spFOAAATrnBatchProcessCSHRow. It is assigned only in the
            ''' constructor.
            ''' </summary>
            Private eventRow As spFOAAATrnBatchProcessCSHRow
            
            ''' <summary>
            ''' Private storage for the change kind. It is assigned only in the constructor.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores one spFOAAATrnBatchProcessCSHRow with its action. Like the other complete
            ''' classes here, it offers read access only, so consumers cannot alter the pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnBatchProcessCSHRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spFOAAATrnBatchProcessCSHRow
                Get
                    ' Returns the stored spFOAAATrnBatchProcessCSHRow.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class sp_CheckPendingSettlementRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the sp_CheckPendingSettlementRow that this event concerns. It is
            ''' typed to that row class, so only such a row (or Nothing) can be held.
            ''' </summary>
            Private eventRow As sp_CheckPendingSettlementRow
            
            ''' <summary>
            ''' Private storage for the DataRowAction. As an enum field it starts at 0, which is
            ''' DataRowAction.Nothing, until it is assigned.
            ''' </summary>
            Private eventAction As DataRowAction
        End Class
        
    End Class
    
End Namespace
