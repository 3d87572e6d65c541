' Defines, inside the DsProGenBo DataSet, a series of small event-argument classes, each pairing
' one typed row with the DataRowAction that describes what happened to that row. Each class
' follows the same pattern: the constructor takes the row and the action and stores them in the
' eventRow and eventAction fields, and read-only Row and Action properties return them unchanged.
' Because there are no setters, a handler cannot replace either value once the object exists.
' Option Strict Off lets implicit narrowing conversions compile throughout, so an Integer can be
' passed where a DataRowAction is expected.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_GenAccountMovementRowChangeEvent
        Inherits EventArgs
        
        
        ''' <summary>
        ''' Builds the argument object for a sp_GenAccountMovementRow event. The row and action are
        ''' stored exactly as passed, with no check for Nothing, so a caller that passes Nothing
        ''' gets Nothing back from Row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenAccountMovementRow, ByVal action As DataRowAction)
            ' Runs the parameterless EventArgs constructor before the fields are set, so the base
            ' part is ready by the time this object's own state is filled in.
            MyBase.New
            ' The row is assigned before the action, but neither assignment reads the other field,
            ' so swapping these two lines would change nothing.
            Me.eventRow = row
            ' Any DataRowAction value is accepted, including combined flag values, because the
            ' enum carries the Flags attribute and nothing here validates the argument.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' This accessor has no setter, so a handler that receives the object cannot put a
        ''' different row in its place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GenAccountMovementRow
            Get
                ' Returns the field set by the constructor. Nothing in this class writes it
                ' afterwards, so every read gives the same reference.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports which change produced the event, as one DataRowAction value such as Add, Change,
        ''' Delete, Commit or Rollback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action unchanged. Enum values widen to Integer, so Action = 2
                ' evaluates True when the stored action is Change, whose value is 2.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AccMovementDtlRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the sp_AccMovementDtlRow given to the constructor. The field is private and no
        ''' property sets it, so the constructor is the only writer.
        ''' </summary>
        Private eventRow As sp_AccMovementDtlRow
        
        ''' <summary>
        ''' Before the constructor body runs, this field holds the enum default
        ''' DataRowAction.Nothing (value 0). The constructor always overwrites it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' The constructor is the only way to create this object, and both arguments are required.
        ''' A Nothing row is stored without complaint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AccMovementDtlRow, ByVal action As DataRowAction)
            ' Completes the EventArgs base initialisation first, so the object is fully formed
            ' once New returns.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the detail row the event concerns. Together with Action it forms a pair that
        ''' cannot be changed after construction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_AccMovementDtlRow
            Get
                ' Plain field read with no side effects, so it is cheap to call repeatedly from
                ' several handlers.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets handlers branch on what happened to the row. The values are flags, so test
        ''' membership with And when a combined value is possible, not just equality.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' If a caller passed DataRowAction.Commit Or DataRowAction.Change (8 + 2 = 10),
                ' this returns 10, and comparing it with DataRowAction.Change gives False.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Private holder for the cash-flag trial-balance row. Only the constructor writes it, and
        ''' only Row reads it.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        
        ''' <summary>
        ''' Holds the action paired with the row above. The two fields are always set together in
        ''' the constructor.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Takes the row and action in that order. With Option Strict Off, passing an Integer such
        ''' as 1 for the action compiles, and it is stored as DataRowAction.Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow, ByVal action As DataRowAction)
            ' Calls the EventArgs base constructor. It takes no arguments, so nothing from this
            ' constructor's parameters reaches the base class.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only view of the stored row. Handlers get the same reference the constructor
        ''' received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Get
                ' Returns Nothing if the constructor was given Nothing, because there is no
                ' fallback or check here.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only view of the stored action, with no setter, so a handler cannot change the
        ''' action reported to later handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the field as stored, without mapping it or checking it against the named
                ' enum members.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Stores the end-of-year roll row supplied at construction. It stays the same for the
        ''' whole life of the argument object.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        
        ''' <summary>
        ''' Action paired with the row. It defaults to 0 (Nothing) only until the constructor
        ''' assigns it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Both values must be supplied here because the class has no parameterless constructor and
        ''' no setters to fill them in later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow, ByVal action As DataRowAction)
            ' Base EventArgs construction comes first, in keeping with Visual Basic's rule that a
            ' MyBase.New call must be the first statement.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the end-of-year roll row. The property type is the specific row class, so
        ''' callers need no cast to reach its typed members.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Get
                ' Plain return of the private field, with no copying or lookup.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells the handler what kind of change this event represents for the end-of-year roll
        ''' row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the constructor's action argument unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the rounding-adjustment total row passed to the constructor.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        
        ''' <summary>
        ''' Action recorded alongside that row. It is private, so it can only be read through
        ''' Action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the pair without validating it. With Option Strict Off, an action argument of 16
        ''' narrows implicitly to DataRowAction.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow, ByVal action As DataRowAction)
            ' Initialises the EventArgs base before the row and action are assigned.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the rounding-adjustment row typed as its own class, so callers avoid casting
        ''' from a general DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            Get
                ' The value is fixed at construction because nothing else in the class assigns
                ' eventRow.
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action describing the row change. It is read-only to keep the row and action consistent
        ''' with each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Simple field return with no side effects.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Stores the active-fund-list row for the event. It is written only in the constructor
        ''' below.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectActiveFundListRow
        
        ''' <summary>
        ''' The change kind for that row. The constructor always assigns it, so the 0 default is
        ''' never exposed.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Pairs an active-fund-list row with its action. A Nothing row is accepted and later
        ''' returned by Row as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow, ByVal action As DataRowAction)
            ' EventArgs base construction, which must come first in a Visual Basic constructor.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the stored row. It returns exactly what was passed to New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectActiveFundListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access to the stored DataRowAction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the action unchanged, so combined flag values pass straight through to
                ' handlers.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the manual-journal export/import row passed in at construction.
        ''' </summary>
        Private eventRow As pLorvoVexManualJournalTrnSelectExpImpRow
        
        ''' <summary>
        ''' Holds the paired action. Because it is private, it can change only through the
        ''' constructor.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Single constructor. Both parameters are stored directly, and the row comes first in the
        ''' argument list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow, ByVal action As DataRowAction)
            ' Base class setup comes before the fields are assigned.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only property. Handlers share one instance, so they all see the same row reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexManualJournalTrnSelectExpImpRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns which DataRowAction applies to the journal row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' No translation is applied: the enum value stored in the constructor is what
                ' comes back.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetLimitPercentageRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Stores the limit-percentage row for this event.
        ''' </summary>
        Private eventRow As pGetLimitPercentageRow
        
        ''' <summary>
        ''' Stores the paired action. It is always assigned in the constructor, so it never stays at
        ''' its default there.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' For example, New pGetLimitPercentageRowChangeEvent(r, DataRowAction.Change) makes Row
        ''' return r and Action return Change (2).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetLimitPercentageRow, ByVal action As DataRowAction)
            ' Base EventArgs initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the limit-percentage row exactly as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pGetLimitPercentageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the action exactly as given. With no setter, the row and action stay paired.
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
    Public Class pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row produced for the trial-balance generation event. It is set once in the constructor.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow
        
        ''' <summary>
        ''' Action for that row, also set once in the constructor.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Accepts the pair as given. Passing Nothing for the row is not rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow, ByVal action As DataRowAction)
            ' Runs the base EventArgs constructor before storing the fields.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the trial-balance generation row typed as its specific class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstGenerateTBRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction supplied to the constructor.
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
    Public Class pLorvoVexSettlementTrnSelectSumGainsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the settlement sum-of-gains row for the event.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementTrnSelectSumGainsRow
        
        ''' <summary>
        ''' Holds the action describing that row's change.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores both arguments without checking them. An Integer action such as 4 compiles under
        ''' Option Strict Off and becomes DataRowAction.Rollback.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectSumGainsRow, ByVal action As DataRowAction)
            ' EventArgs base initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers the settlement gains row. The row is fixed for the life of this object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettlementTrnSelectSumGainsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Gives handlers the action, which is fixed for the life of this object.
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
    Public Class pLorvoVexPositionTrnSelectSumGainsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Position sum-of-gains row supplied at construction.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnSelectSumGainsRow
        
        ''' <summary>
        ''' Paired action, written only by the constructor.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Same shape as the settlement variant above, but typed to
        ''' pLorvoVexPositionTrnSelectSumGainsRow, so the two cannot be swapped for each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnSelectSumGainsRow, ByVal action As DataRowAction)
            ' Base constructor call, required as the first statement.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored position gains row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnSelectSumGainsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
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
    Public Class pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the row for the trial-balance-by-report-group event.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
        
        ''' <summary>
        ''' Holds its DataRowAction.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the row and action directly. Neither is copied into anything else or checked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow, ByVal action As DataRowAction)
            ' Initialises the EventArgs base.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed accessor for the report-group trial-balance row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessor for the action. There is no setter.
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
    Public Class sp_SYSAccCheckingToolRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the account-checking row for the event.
        ''' </summary>
        Private eventRow As sp_SYSAccCheckingToolRow
        
        ''' <summary>
        ''' Holds the action for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Takes the checking-tool row and its action and keeps both as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_SYSAccCheckingToolRow, ByVal action As DataRowAction)
            ' EventArgs base setup before the fields are assigned.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored checking-tool row. Repeated reads always give the same reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_SYSAccCheckingToolRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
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
    Public Class pLorvoVexDailyTrialBalanceMstEOYRollingRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the end-of-year rolling row given at construction.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstEOYRollingRow
        
        ''' <summary>
        ''' Holds the action paired with the rolling row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Separate from the GetLstTB4EOYRoll argument class above. This one is typed to the
        ''' rolling row, so handlers for the two events take different argument types.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstEOYRollingRow, ByVal action As DataRowAction)
            ' Base EventArgs initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the rolling row exactly as supplied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstEOYRollingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action exactly as supplied.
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
    Public Class pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the bank-amount-by-settlement-ID row for this event.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
        
        ''' <summary>
        ''' Holds the paired action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the row and action. No argument is validated, so out-of-range enum integers are
        ''' kept as they are.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow, ByVal action As DataRowAction)
            ' Base class construction.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed accessor for the settlement update row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettlementTrnUpdateBnkAmtBySettleIDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessor for the action.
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
    Public Class pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the distinct-fund-by-history-date-and-stock row; the type name is used as it
        ''' stands.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
        
        ''' <summary>
        ''' Action for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Constructor pairing that row with its action and storing both unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow, ByVal action As DataRowAction)
            ' EventArgs base initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectFundDistintByHistoryDateNStockRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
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
    Public Class pLorvoVexPositionTrnCheckTranRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the position transaction check row.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnCheckTranRow
        
        ''' <summary>
        ''' Holds its action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the check row and action. Nothing is inspected or derived here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnCheckTranRow, ByVal action As DataRowAction)
            ' Base constructor call.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Exposes the check row to handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTrnCheckTranRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the action to handlers. It is read-only.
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
    Public Class sp_CheckInvalidTran_PriceThresHoldRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the price-threshold check row for this event.
        ''' </summary>
        Private eventRow As sp_CheckInvalidTran_PriceThresHoldRow
        
        ''' <summary>
        ''' Holds the action for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Takes the price-threshold row and action and stores both directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CheckInvalidTran_PriceThresHoldRow, ByVal action As DataRowAction)
            ' EventArgs base initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the price-threshold row as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_CheckInvalidTran_PriceThresHoldRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action as given.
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
    Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the holding row for this event; the type name is used as it stands.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
        
        ''' <summary>
        ''' Holds the paired action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the holding row and action without validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDerHoldingSelectRow, ByVal action As DataRowAction)
            ' Base EventArgs setup.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the holding row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDerHoldingSelectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Typed access to the action.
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
    Public Class pPriceChangeCheckRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the price-change check row.
        ''' </summary>
        Private eventRow As pPriceChangeCheckRow
        
        ''' <summary>
        ''' Holds its action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the price-change check row and action together. A Nothing row is kept as Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pPriceChangeCheckRow, ByVal action As DataRowAction)
            ' EventArgs base construction.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the price-change check row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pPriceChangeCheckRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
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
    Public Class sp_GetRebateAmtListRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the rebate-amount list row.
        ''' </summary>
        Private eventRow As sp_GetRebateAmtListRow
        
        ''' <summary>
        ''' Holds the paired action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the rebate-amount row and its action exactly as passed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetRebateAmtListRow, ByVal action As DataRowAction)
            ' Base class initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed accessor for the rebate-amount row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_GetRebateAmtListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Typed accessor for the action.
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
    Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the bid holding row; it is typed separately from the holding row class above.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        
        ''' <summary>
        ''' Holds its action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        
        ''' <summary>
        ''' Stores the bid holding row and action without any check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBidHoldingSelectRow, ByVal action As DataRowAction)
            ' EventArgs base initialisation.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the bid holding row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBidHoldingSelectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action.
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
    Partial Public Class sp_EodPriceCheckRowChangeEvent
        Inherits EventArgs
        
        
        ''' <summary>
        ''' Stores the end-of-day price check row and action into eventRow and eventAction. It
        ''' follows the same pattern as the other constructors, so a Nothing row or a combined flag
        ''' action is kept as given.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodPriceCheckRow, ByVal action As DataRowAction)
            ' Base EventArgs construction must come first in the constructor.
            MyBase.New
            ' The row is assigned without a check, so a Nothing row is kept as Nothing.
            Me.eventRow = row
            ' The action is assigned exactly as passed, including any combined flag value.
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
End Namespace
