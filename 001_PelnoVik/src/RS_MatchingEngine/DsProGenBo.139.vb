' Defines event-argument classes nested in the DsProGenBo typed DataSet, one per row type. Each
' class pairs the affected row with the DataRowAction that describes what happened to it, so a
' change handler gets both as typed values. Every class has the same shape: a constructor stores
' the pair in two private fields, and two read-only properties return them unchanged. There is no
' validation, no shared state between instances, and no required order of calls beyond
' construction. Option Strict Off allows implicit narrowing conversions and late binding in this
' file. Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Bundles an spRollByProductRow with the DataRowAction applied to it, so a handler can
        ''' read typed columns from Row without casting. These classes share only EventArgs as a
        ''' base, so a handler declared for another row type's argument will not accept this one.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spRollByProductRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Only the constructor below writes this field, and it is exposed through Row. Because
            ''' it is Private, neither subclasses nor outside code can replace it afterwards.
            ''' </summary>
            Private eventRow As spRollByProductRow
            
            ''' <summary>
            ''' DataRowAction is a System.Data enumeration marked Flags. Its named values are
            ''' Nothing 0, Delete 1, Change 2, Rollback 4, Commit 8, Add 16, ChangeOriginal 32 and
            ''' ChangeCurrentAndOriginal 64.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this constructor when Just My Code
            ''' is on. GeneratedCode marks it as tool-generated, which analyzers and code metrics
            ''' can use to skip it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spRollByProductRow, ByVal action As DataRowAction)
                ' Runs the parameterless EventArgs constructor. EventArgs holds no data of its
                ' own, so the two fields set next are the whole payload.
                MyBase.New
                ' The row is stored with no null check. Constructing with Nothing succeeds and Row
                ' later returns Nothing, so a handler that can meet such an argument must test Row
                ' before reading columns.
                Me.eventRow = row
                ' The action is kept exactly as passed. An integer cast to DataRowAction that
                ' matches no named member, such as 128, is stored and later returned unchanged.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' ReadOnly with no setter, so the row a handler sees stays fixed for the life of this
            ''' argument object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spRollByProductRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers usually branch on this first. When it is Delete, a DataRow's current values
            ''' can no longer be read, so touch columns only for other actions or through the
            ''' original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Because the enumeration is Flags, a caller could pass combined bits. Change
                    ' Or Commit gives 10: Action = DataRowAction.Change is then False, while
                    ' (Action And DataRowAction.Change) <> 0 is True.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Same payload as the class above, but bound to spUpdateMstByEventIDRow. It is a public
        ''' class nested in DsProGenBo, so code outside the dataset names it
        ''' DsProGenBo.spUpdateMstByEventIDRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateMstByEventIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private and assigned in the constructor, so Row returns whatever construction
            ''' supplied.
            ''' </summary>
            Private eventRow As spUpdateMstByEventIDRow
            
            ''' <summary>
            ''' An enum field starts at zero, which is DataRowAction.Nothing. The constructor
            ''' overwrites it before any reader can see the field.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes the row first, then the action, and stores both as given with no conversion or
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateMstByEventIDRow, ByVal action As DataRowAction)
                ' Base EventArgs construction finishes before either field is assigned and adds no
                ' state.
                MyBase.New
                ' A row not yet added to any table is accepted as well, because the constructor
                ' never looks at the row's state.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUpdateMstByEventIDRow
                Get
                    ' Returns the stored row, which is Nothing only when Nothing was passed in.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only and set once, so every handler given the same argument object sees the
            ''' same action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' For example, an argument built with DataRowAction.Add returns Add here
                    ' (numeric value 16), and a handler testing for Change (2) skips it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pLorvoVexNavTwrrHst_BloombergAIMRow. It has the same
        ''' read-only row and action pair as the other change events in DsProGenBo.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private, so the row can change only by building a new argument. No code here
            ''' reassigns it after construction.
            ''' </summary>
            Private eventRow As pLorvoVexNavTwrrHst_BloombergAIMRow
            
            ''' <summary>
            ''' Holds whatever DataRowAction the caller passed, normally one of the named members
            ''' from Nothing to ChangeCurrentAndOriginal.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Keeps the row and the action exactly as given. The action is never derived from the
            ''' row's own state, so the caller is responsible for passing the right one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow, ByVal action As DataRowAction)
                ' EventArgs contributes no fields, so this call only completes base construction.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Typed as the specific row class, which lets a handler reach that row's columns
            ''' directly instead of casting a general object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexNavTwrrHst_BloombergAIMRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' With Just My Code on, stepping into this getter returns straight to the caller
            ''' because of DebuggerNonUserCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A stored value outside the named members, such as 128, comes back unchanged.
                    ' Any Select Case over this property therefore needs a Case Else to handle it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to spGetMissOutMaturedCshHoldingToGenerateMaturityRow. Because it
        ''' derives from EventArgs it can pass where a plain EventArgs is expected, but the typed
        ''' Row is then reachable only after casting back.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the affected row for Row to return. Nothing here inspects it or copies its
            ''' values.
            ''' </summary>
            Private eventRow As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            
            ''' <summary>
            ''' Holds the action for Action to return. It is the only place the action is kept.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Does nothing but two field assignments, so construction is cheap and cannot throw
            ''' for any combination of arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow, ByVal action As DataRowAction)
                MyBase.New
                ' A Nothing row is stored as is. Any failure appears later, when a handler
                ' dereferences Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                Get
                    ' Returns the row unchanged; Nothing comes back only if Nothing went in.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Compare against named members. For example, Action = DataRowAction.Rollback
                    ' (4) picks out a row whose latest change was rolled back.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to the row type named in its constructor. Like the other classes
        ''' here, it has no members beyond the stored row and action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetBloombergIntegrationPositionRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private backing store for Row, written once at construction.
            ''' </summary>
            Private eventRow As sp_GetBloombergIntegrationPositionRow
            
            ''' <summary>
            ''' Backing store for Action. As an enum it can never be a null reference, only
            ''' DataRowAction.Nothing (0) or another value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires both the row and the action, so any code raising this event must state what
            ''' happened to the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetBloombergIntegrationPositionRow, ByVal action As DataRowAction)
                MyBase.New
                ' Stored without inspection. Whether the row is attached, detached or deleted is
                ' left for the handler to check.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetBloombergIntegrationPositionRow
                Get
                    ' Returns the same row the constructor received, with no lookup or conversion.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A handler that acts only on accepted rows can test Action =
                    ' DataRowAction.Commit (8) and ignore Add (16) and Change (2).
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to sp_GetMstDistinctByFundStockMasterIDRow. The class is not
        ''' NotInheritable, so a subclass can add data, but it cannot alter the two fields because
        ''' they are Private.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetMstDistinctByFundStockMasterIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row this argument reports on, readable only through Row.
            ''' </summary>
            Private eventRow As sp_GetMstDistinctByFundStockMasterIDRow
            
            ''' <summary>
            ''' The action this argument reports, readable only through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode and GeneratedCode apply to this constructor alone; the class
            ''' declaration carries only GeneratedCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is recorded as passed. Any mismatch between it and what really
                ' happened to the row is invisible here.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetMstDistinctByFundStockMasterIDRow
                Get
                    ' Returns the stored row; handlers that edit it act on that row itself, not on
                    ' a snapshot held by the argument.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Check this before reading Row's columns, since with Delete the row's current
                    ' values are gone.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to sp_EodValMethod_MainRow, with the same row-and-action payload
        ''' and no behaviour of its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodValMethod_MainRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Set by the constructor and never written again by any member of this class.
            ''' </summary>
            Private eventRow As sp_EodValMethod_MainRow
            
            ''' <summary>
            ''' Set by the constructor alongside the row, so the two always describe the same
            ''' change.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both parameters are required and stored without validation. Passing
            ''' DataRowAction.Nothing (0) yields an argument that reports no change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodValMethod_MainRow, ByVal action As DataRowAction)
                ' EventArgs adds no state, so only the two assignments below matter.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodValMethod_MainRow
                Get
                    ' The property has no side effects, so handlers may read it as often as they
                    ' like.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' An undefined action, for example 128, makes equality tests against every
                    ' named member False, so a handler that falls through to a default branch
                    ' still runs.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one
        ''' pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow. The row is held by
        ''' reference and both values are fixed at construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private storage for the row. The only path to it from outside is the ReadOnly Row
            ''' property.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            
            ''' <summary>
            ''' Private storage for the action, fixed once the constructor returns.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The parameter names match the property names below, which is how callers pair each
            ''' argument with its accessor.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow, ByVal action As DataRowAction)
                MyBase.New
                ' No check that the row belongs to a table in DsProGenBo; any instance of the row
                ' type is accepted.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
                Get
                    ' Returns the row supplied at construction, or Nothing if that is what was
                    ' given.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DebuggerNonUserCode hides this trivial getter from Just My Code stepping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the action supplied at construction. For example, an argument built
                    ' with DataRowAction.ChangeOriginal returns 32 here.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one LorvoVexDailyTrialBalanceMstRow. Handlers get the live row
        ''' and the DataRowAction applied to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexDailyTrialBalanceMstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row for Row; Private, so this argument's own members are the only ones
            ''' that can write it.
            ''' </summary>
            Private eventRow As LorvoVexDailyTrialBalanceMstRow
            
            ''' <summary>
            ''' Holds the action for Action; an enum value type, so it always has a value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Runs no logic beyond storing its arguments, so a handler can rely on Row and Action
            ''' reflecting exactly what the caller passed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexDailyTrialBalanceMstRow, ByVal action As DataRowAction)
                MyBase.New
                ' Nothing is accepted here without error, so handlers must be ready for a Nothing
                ' Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexDailyTrialBalanceMstRow
                Get
                    ' ReadOnly, so the row cannot be replaced through this argument, though the
                    ' row's own columns remain as editable as the row type allows.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' For a deleted row, read columns only through the original version, because
                    ' current values are gone once Action is Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one
        ''' pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow. It has the same read-only
        ''' pair as the other change events here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row field behind Row. No member of this class reassigns it after construction.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            
            ''' <summary>
            ''' The action field behind Action, kept together with the row for the argument's whole
            ''' life.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires the caller to supply both values. The constructor neither infers the action
            ''' nor validates it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow, ByVal action As DataRowAction)
                ' Only base EventArgs construction happens here, and it adds no data.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Get
                    ' Returns the stored row without any lookup.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Stored values pass through unchanged, so a combined value such as Add Or
                    ' Commit (24) comes back as 24 and matches neither member by equality.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to spFOAAATrnProcessRow. The class is public and nested, so outside
        ''' the dataset it is named DsProGenBo.spFOAAATrnProcessRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnProcessRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Assigned once by the constructor and read only through Row.
            ''' </summary>
            Private eventRow As spFOAAATrnProcessRow
            
            ''' <summary>
            ''' Assigned once by the constructor and read only through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Accepts any row and action, including Nothing and undefined enum values, without
            ''' throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnProcessRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spFOAAATrnProcessRow
                Get
                    ' Typed access to the row that changed; a handler needs no cast to use its
                    ' columns.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Branch on this before using Row, because what is safe to read depends on the
                    ' action, especially for Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pvLorvoVexPositionTrnGetFWDTrnListRow. It pairs the live row
        ''' with the action applied to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Backing store for the row; Private and set only at construction.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionTrnGetFWDTrnListRow
            
            ''' <summary>
            ''' Backing store for the action; zero would mean DataRowAction.Nothing, but the
            ''' constructor always assigns it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Performs two plain assignments, so constructing this argument has no side effects on
            ''' the row or its table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is trusted as given; it is never compared with the row's actual
                ' state.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionTrnGetFWDTrnListRow
                Get
                    ' Returns the row passed in, unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Handlers can tell an acceptance from an edit here: Commit (8) follows
                    ' acceptance of changes, while Change (2) follows an edit.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to spFOAAATrnProcessMJRow. It is a separate type from the
        ''' spFOAAATrnProcessRow argument, so a handler for one cannot receive the other.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnProcessMJRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private row reference exposed through Row.
            ''' </summary>
            Private eventRow As spFOAAATrnProcessMJRow
            
            ''' <summary>
            ''' Private action value exposed through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores both arguments as given; there is no overload and no default for the action
            ''' in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnProcessMJRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' No validation, so an out-of-range action such as 128 is kept and later returned.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spFOAAATrnProcessMJRow
                Get
                    ' Returns Nothing only when the constructor was given Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback (4) here means the row's latest change was undone, so a handler
                    ' mirroring edits elsewhere may need to reverse them.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to the row type named in its constructor, carrying only that row
        ''' and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spXenosFWDMaturityReconRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Written once in the constructor; the class offers no way to change it later.
            ''' </summary>
            Private eventRow As spXenosFWDMaturityReconRow
            
            ''' <summary>
            ''' Written once in the constructor, together with the row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCode hides this constructor from Just My Code stepping, so set a
            ''' breakpoint inside it to stop here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spXenosFWDMaturityReconRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored exactly as given; for example, DataRowAction.Delete is kept
                ' as 1.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spXenosFWDMaturityReconRow
                Get
                    ' Returns the row handed to the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' With Action = Delete, read the row only through its original version,
                    ' because its current values are gone.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to BoAAAPHMTempTrnRow. It derives from EventArgs and adds nothing
        ''' but the typed row and the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMTempTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private, so subclasses read the row only through the Row property.
            ''' </summary>
            Private eventRow As BoAAAPHMTempTrnRow
            
            ''' <summary>
            ''' Private, so subclasses read the action only through the Action property.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Cannot fail on its inputs, because it only assigns them to fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAPHMTempTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' DataRowAction.Nothing (0) is a legal value here and reports that no change
                ' occurred.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAPHMTempTrnRow
                Get
                    ' Has no side effects and can be read repeatedly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Equality tests work for single named actions. For bit-combined values, test
                    ' with And instead, e.g. (Action And DataRowAction.Add) <> 0.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one LorvoVexNavTwrrHstRow. It is typed separately from
        ''' pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent, and neither can be passed where the other
        ''' is expected.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexNavTwrrHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row field, set once and read through Row.
            ''' </summary>
            Private eventRow As LorvoVexNavTwrrHstRow
            
            ''' <summary>
            ''' The action field, set once and read through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Both values must be supplied; neither parameter is Optional.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexNavTwrrHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is not checked against the row's state, so the pair means only what
                ' the caller intended.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexNavTwrrHstRow
                Get
                    ' Returns the constructor's row argument; it is Nothing only if Nothing was
                    ' passed.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the constructor's action argument. For example,
                    ' ChangeCurrentAndOriginal comes back as 64.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to spUpdateTrnDefLCDNCDMatDateRow, following the same two-field,
        ''' two-property shape as the other events here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateTrnDefLCDNCDMatDateRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds the row given at construction.
            ''' </summary>
            Private eventRow As spUpdateTrnDefLCDNCDMatDateRow
            
            ''' <summary>
            ''' Holds the action given at construction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Takes the row and action in that order and stores both unchecked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateTrnDefLCDNCDMatDateRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Any integer cast to DataRowAction is accepted here without complaint.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spUpdateTrnDefLCDNCDMatDateRow
                Get
                    ' Typed return, so handlers read this row type's columns directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A handler interested only in inserts can test Action = DataRowAction.Add
                    ' (16) and return for anything else.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to sp_BoHoldingCheckRow. The class is public and nested, so outside
        ''' the dataset it is named DsProGenBo.sp_BoHoldingCheckRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BoHoldingCheckRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private and assigned only by the constructor below.
            ''' </summary>
            Private eventRow As sp_BoHoldingCheckRow
            
            ''' <summary>
            ''' Private and assigned only by the constructor below.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores its arguments and does nothing else, so it neither reads nor changes the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BoHoldingCheckRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Kept as passed, including undefined values.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_BoHoldingCheckRow
                Get
                    ' Returns the row unchanged; Nothing only if Nothing was supplied.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' When this is Delete, a DataRow's current values cannot be read, so gate
                    ' column access on the action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one pv_LorvoVexPositionTrnSelectUnSettleTrnRow. It pairs the
        ''' live row with the action applied to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Backing field for Row, written once.
            ''' </summary>
            Private eventRow As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            
            ''' <summary>
            ''' Backing field for Action, written once.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' A detached row, or Nothing, is accepted just like a row in a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored without cross-checking the row.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' Typed access to the changed row, with no cast needed in handlers.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Combined flag values, e.g. Delete Or Commit giving 9, fail equality with
                    ' either member, so use And to test such values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument for changes to spFOAAATrnBatchProcessEQTAvgRow; its payload is just that row
        ''' and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnBatchProcessEQTAvgRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Set once in the constructor; the class has no setter for it.
            ''' </summary>
            Private eventRow As spFOAAATrnBatchProcessEQTAvgRow
            
            ''' <summary>
            ''' Set once in the constructor; the class has no setter for it.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Plain assignments only, so constructing the argument cannot throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnBatchProcessEQTAvgRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' DataRowAction.Nothing (0) is a legal value and reports no change.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spFOAAATrnBatchProcessEQTAvgRow
                Get
                    ' Returns the row given to the constructor.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Read this before Row; for Delete (1), use the original version when reading
                    ' columns.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_BBG_ZALRORENTranCshRow. The row is held by reference and
        ''' both values are fixed at construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranCshRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private row field; outside code sees it only through Row.
            ''' </summary>
            Private eventRow As sp_BBG_ZALRORENTranCshRow
            
            ''' <summary>
            ''' Private action field; outside code sees it only through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Stores both parameters as given and performs no validation of either.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BBG_ZALRORENTranCshRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' An undefined value such as 128 is kept as is.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_BBG_ZALRORENTranCshRow
                Get
                    ' Nothing here unless Nothing was passed in.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback (4) signals that the row's latest change was undone, not that the
                    ' row was removed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_CYSATIX_DailyPositionRow. It has the same read-only pair
        ''' as the other change events here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CYSATIX_DailyPositionRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row captured at construction and exposed unchanged through Row.
            ''' </summary>
            Private eventRow As sp_CYSATIX_DailyPositionRow
            
            ''' <summary>
            ''' Action captured at construction and exposed unchanged through Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Accepts a row in any state, since the constructor never inspects it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CYSATIX_DailyPositionRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is trusted as supplied.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CYSATIX_DailyPositionRow
                Get
                    ' Typed return, so handlers need no cast to read this row type's columns.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Commit (8) marks accepted changes, while Change (2) marks a pending edit, so
                    ' a handler can treat the two differently.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to one sp_RENNOTIA_DailyTransactionRow. Handlers get the live row and
        ''' the action applied to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_RENNOTIA_DailyTransactionRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private field behind Row, never reassigned after construction.
            ''' </summary>
            Private eventRow As sp_RENNOTIA_DailyTransactionRow
            
            ''' <summary>
            ''' Private field behind Action, never reassigned after construction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Requires both values and assigns them directly, with no other effect.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_RENNOTIA_DailyTransactionRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Kept exactly as given; Add is stored as 16.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_RENNOTIA_DailyTransactionRow
                Get
                    ' Returns the constructor's row argument unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Compare with named members using =, or test combined bits with And, as in
                    ' (Action And DataRowAction.Delete) <> 0.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
End Namespace
