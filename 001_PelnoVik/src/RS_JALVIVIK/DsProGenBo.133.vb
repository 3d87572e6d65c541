' Defines the row-change event argument classes nested in the DsProGenBo DataSet, one class per
' row type, each pairing a row with the System.Data.DataRowAction that describes what happened to
' it. Every class works the same way. A caller passes the row and the action to the only
' constructor, the constructor stores both, and handlers read them back through the read-only Row
' and Action properties. None of these properties has a setter, so a handler sees the pair that
' was given at construction. The classes share no state with one another, so a change to one class
' does not affect the rest.
Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pGetMVFCByAssetClassRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor and the accessors
        ''' below when Just My Code is on, so breakpoints inside them are skipped in that mode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetMVFCByAssetClassRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor first. EventArgs holds no data of its
            ' own, so the row and action stored next make up the whole state of the argument.
            MyBase.New
            ' The row is not checked, so Nothing is accepted and Row then returns Nothing. A
            ' handler that dereferences Row must allow for that if a caller can pass it.
            Me.eventRow = row
            ' Any DataRowAction value is stored as given, including DataRowAction.Nothing, so
            ' handlers should branch on Action rather than assume a particular kind of change.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row exactly as the constructor stored it. With no setter, a handler cannot
        ''' substitute another row for code that reads the same argument later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pGetMVFCByAssetClassRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports what happened to Row. DataRowAction.Change denotes an edited row and
        ''' DataRowAction.Add denotes a row added to a table, so handlers typically use Select Case
        ''' on this value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnFundBrokerExpRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Pairs the changed pLorvoVexPositionTrnFundBrokerExpRow with the action that changed it.
        ''' Only this class's constructor assigns either field, so both stay fixed for the life of
        ''' the argument.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnFundBrokerExpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor takes the row first and the action second, the same order used by every
        ''' other argument class here, so the way to build one is the same across all of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnFundBrokerExpRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs is built before either field is set. The base carries no state,
            ' so what matters is that both fields are assigned before the constructor returns.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexPositionTrnFundBrokerExpRow
            Get
                ' Returns the row typed as pLorvoVexPositionTrnFundBrokerExpRow, so a handler
                ' needs no cast to reach that type's members.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' If Action is DataRowAction.Delete and Row is a DataRow in the Deleted state,
                ' reading its current values throws DeletedRowInaccessibleException. Read those
                ' values with DataRowVersion.Original instead.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnComBrokerExpRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexPositionTrnComBrokerExpRow and its action. Neither field has a
        ''' setter, so once built, the argument always reports the same pair.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnComBrokerExpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' This is the only constructor declared. Because of that, Visual Basic supplies no
        ''' parameterless one, so every instance is created with a row and an action chosen by its
        ''' creator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnComBrokerExpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stored without validation. Whatever reference the caller passes, Nothing included,
            ' is what Row hands back.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexPositionTrnComBrokerExpRow
            Get
                ' The backing field is Private, so this getter is the only way code outside the
                ' class can reach the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' For example, an argument built with DataRowAction.Rollback reports Rollback
                ' here, meaning the latest change to Row was rolled back to its earlier values.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_TaxGainsDisposalByFundRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed sp_TaxGainsDisposalByFundRow. Only the constructor assigns it, and Row
        ''' returns it unchanged.
        ''' </summary>
        Private eventRow As sp_TaxGainsDisposalByFundRow
        
        ''' <summary>
        ''' The kind of change applied to eventRow. It is set once by the constructor and read
        ''' through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are required. No overload lets a caller build this argument without a row
        ''' and an action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_TaxGainsDisposalByFundRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' No copy or check is made here. The reference passed in is the one that handlers
            ' later read from Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_TaxGainsDisposalByFundRow
            Get
                ' Handlers get the row as sp_TaxGainsDisposalByFundRow directly, with no cast from
                ' a more general type.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Commit means the row's changes were accepted. After an accept, a
                ' DataRow's original and current values match, so comparing the two versions shows
                ' no difference.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetFinYearStartRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed sp_GetFinYearStartRow. It is written only by the constructor below.
        ''' </summary>
        Private eventRow As sp_GetFinYearStartRow
        
        ''' <summary>
        ''' The action paired with eventRow. Like the row, it has no setter and is fixed once the
        ''' constructor finishes.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Order of parameters: row, then action. Swapping them fails to compile because the two
        ''' have different types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetFinYearStartRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Assigned as given. If row is Nothing, the Row property later returns Nothing as
            ' well.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_GetFinYearStartRow
            Get
                ' Returns the stored sp_GetFinYearStartRow unchanged on every read.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.ChangeOriginal means the original version of the row's values
                ' changed, not the current one. A handler comparing versions must check which
                ' version the action names.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetFinYearEndRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed sp_GetFinYearEndRow. The constructor is the only place it is assigned.
        ''' </summary>
        Private eventRow As sp_GetFinYearEndRow
        
        ''' <summary>
        ''' The DataRowAction for eventRow. It is read only through Action and never reassigned.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair in one step, so a handler can never observe an argument that has a row
        ''' but no action, or an action but no row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetFinYearEndRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_GetFinYearEndRow
            Get
                ' Gives handlers the sp_GetFinYearEndRow that was passed to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.ChangeCurrentAndOriginal means both the current and the original
                ' versions of the row's values changed, so a handler cannot rely on either version
                ' as a baseline.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexSettlementMasterDetailSelectRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexSettlementMasterDetailSelectRow and its action, fixed for the
        ''' life of the argument.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementMasterDetailSelectRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The signature matches the row-then-action pattern used by the other argument classes
        ''' here, so calling code builds each kind of argument the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementMasterDetailSelectRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base constructor is called before the assignments, as Visual Basic requires
            ' MyBase.New to be the first statement in a constructor.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexSettlementMasterDetailSelectRow
            Get
                ' Returns the pLorvoVexSettlementMasterDetailSelectRow as stored. The private
                ' field cannot be read any other way from outside the class.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' When Action is DataRowAction.Nothing, the value carries no change information,
                ' so a handler should treat the row as unchanged rather than guess.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTrnLookUpRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexPositionTrnLookUpRow and its action. Neither field is reassigned
        ''' after the constructor.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTrnLookUpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' There is no parameterless overload, so every pLorvoVexPositionTrnLookUpRowChangeEvent is
        ''' built with an explicit row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTrnLookUpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' No null check is made on row. Handlers of this event should allow for Row being
            ' Nothing if callers can pass it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexPositionTrnLookUpRow
            Get
                ' Typed as pLorvoVexPositionTrnLookUpRow, so handlers reach its members without a
                ' cast.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' For example, an argument built with DataRowAction.Add reports Add here, meaning
                ' Row was newly added to a table.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGetRetainProfitRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexDailyTrialBalanceMstGetRetainProfitRow and its action, both
        ''' fixed once constructed.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and its action together, so Row and Action always describe the same
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is stored unchecked. Any DataRowAction value, DataRowAction.Nothing
            ' included, is kept as given.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexDailyTrialBalanceMstGetRetainProfitRow
            Get
                ' Returns the stored pLorvoVexDailyTrialBalanceMstGetRetainProfitRow. A handler
                ' cannot replace it because there is no setter.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' If this is DataRowAction.Delete and Row is a deleted DataRow, reading its
                ' current values throws DeletedRowInaccessibleException. Use
                ' DataRowVersion.Original to read what was removed.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class v_LorvoVexDailyTBMstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed v_LorvoVexDailyTBMstRow and its action. Only this class's constructor
        ''' assigns them.
        ''' </summary>
        Private eventRow As v_LorvoVexDailyTBMstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Visual Basic generates no default constructor because this one is declared, so a row and
        ''' an action must always be supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As v_LorvoVexDailyTBMstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The reference is kept as passed. If Nothing is passed, Row returns Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As v_LorvoVexDailyTBMstRow
            Get
                ' Gives handlers the v_LorvoVexDailyTBMstRow typed directly, with no cast needed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Change here means values on Row were edited in place. Add would
                ' instead mean the row was newly attached to a table.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow and its action, both fixed
        ''' at construction.
        ''' </summary>
        Private eventRow As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row first, then its action, matching every other argument class in this
        ''' DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs is built first and adds no fields, so this argument's data is only the two
            ' fields set next.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow
            Get
                ' Returns the stored pv_LorvoVexDailyTBMstGetLstYearUnrealisedGLRow unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Commit reports that the row's changes were accepted, so its
                ' original and current values are the same afterwards.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pv_LorvoVexDailyTBMstEndOfYearRolloverRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pv_LorvoVexDailyTBMstEndOfYearRolloverRow and its action. Neither field
        ''' has a setter.
        ''' </summary>
        Private eventRow As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The only constructor, so every instance starts with the row and action its creator
        ''' chose.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is kept exactly as given, with no range check on the DataRowAction value.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pv_LorvoVexDailyTBMstEndOfYearRolloverRow
            Get
                ' The pv_LorvoVexDailyTBMstEndOfYearRolloverRow passed at construction, returned
                ' as is.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' For example, DataRowAction.Rollback here means the row's latest change was
                ' undone and its values returned to the last accepted state.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAACPExpoHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed BoAAACPExpoHstRow. It is assigned only in the constructor and exposed
        ''' through Row.
        ''' </summary>
        Private eventRow As BoAAACPExpoHstRow
        
        ''' <summary>
        ''' The action paired with eventRow, exposed through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Requires both values, so a BoAAACPExpoHstRowChangeEvent cannot exist without a row and
        ''' an action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAACPExpoHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stored without a null check. Row returns exactly what was passed, Nothing included.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As BoAAACPExpoHstRow
            Get
                ' Typed as BoAAACPExpoHstRow, so handlers can use that type's members directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' A Select Case on this value is how handlers tell apart Add, Change, Delete,
                ' Commit, Rollback and the other DataRowAction cases.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAACPExpoMstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed BoAAACPExpoMstRow. No code outside the constructor writes it.
        ''' </summary>
        Private eventRow As BoAAACPExpoMstRow
        
        ''' <summary>
        ''' The kind of change applied to eventRow. It stays as set by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Parameters are row then action. Their types differ, so a swapped call does not compile.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAACPExpoMstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is stored as given. DataRowAction.Nothing is accepted and reported
            ' unchanged by Action.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As BoAAACPExpoMstRow
            Get
                ' Returns the BoAAACPExpoMstRow handed to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.ChangeOriginal means only the original version of the row's values
                ' changed, so a handler checking current values may see no difference.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GenAccountMovementRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed sp_GenAccountMovementRow, set once by the constructor.
        ''' </summary>
        Private eventRow As sp_GenAccountMovementRow
        
        ''' <summary>
        ''' The DataRowAction for eventRow, set once by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values at once, so Row and Action never disagree about which change they
        ''' describe.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GenAccountMovementRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' No validation is done. A Nothing row passes through to the Row property.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_GenAccountMovementRow
            Get
                ' Handlers get the sp_GenAccountMovementRow typed directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Delete here means Row was deleted. If it is a DataRow in the
                ' Deleted state, only its Original version can be read without an exception.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AccMovementDtlRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed sp_AccMovementDtlRow. It is reachable from outside only through Row.
        ''' </summary>
        Private eventRow As sp_AccMovementDtlRow
        
        ''' <summary>
        ''' The action paired with eventRow. It is reachable from outside only through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The sole constructor. Without a parameterless overload, no instance lacks a row and an
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AccMovementDtlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Kept exactly as passed. Any DataRowAction value is accepted.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_AccMovementDtlRow
            Get
                ' Returns the stored sp_AccMovementDtlRow, with no setter to replace it.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.ChangeCurrentAndOriginal means both value versions changed, so a
                ' handler cannot compare current against original to find what moved.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow and its action. Only
        ''' this class's constructor assigns them.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Follows the same row-then-action signature as the other classes, so code that raises
        ''' several of these events can build each the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row reference is stored unchecked. Handlers may receive Nothing from Row if a
            ' caller passed it.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow
            Get
                ' Typed as pLorvoVexDailyTrialBalanceMstSelectByCashFlagRow, so no cast is needed
                ' in handlers.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' For example, DataRowAction.Add here means Row was newly added to a table, while
                ' Change would mean an existing row was edited.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow and its action, fixed at
        ''' construction.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Requires both the row and the action. There is no overload that leaves either one unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New must come first in a Visual Basic constructor. EventArgs contributes no
            ' state, so nothing depends on it beyond that.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow
            Get
                ' Returns the pLorvoVexDailyTrialBalanceMstGetLstTB4EOYRollRow as stored.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Commit here means the row's changes were accepted, so its original
                ' and current versions now hold the same values.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexSettlementTrnSelectTotRoundingAdjRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexSettlementTrnSelectTotRoundingAdjRow and its action. Neither
        ''' field has a setter.
        ''' </summary>
        Private eventRow As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The only constructor declared, so every instance carries the row and action given by its
        ''' creator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stored as given, with no check that the value is a defined DataRowAction member.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexSettlementTrnSelectTotRoundingAdjRow
            Get
                ' Gives handlers the pLorvoVexSettlementTrnSelectTotRoundingAdjRow without a cast.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Rollback here means the row's latest change was rolled back, so
                ' its values are again those last accepted.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionMstHstSelectActiveFundListRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexPositionMstHstSelectActiveFundListRow and its action, both fixed
        ''' for the life of the argument.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectActiveFundListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Row first, action second, as in every other argument class in this DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectActiveFundListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Not checked for Nothing. Whatever is passed is what Row later returns.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexPositionMstHstSelectActiveFundListRow
            Get
                ' Returns the stored pLorvoVexPositionMstHstSelectActiveFundListRow. A handler
                ' cannot replace it.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' When this is DataRowAction.Nothing, the argument reports no particular change,
                ' so handlers should not infer one from the row's state alone.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexManualJournalTrnSelectExpImpRow and its action. Only the
        ''' constructor below assigns them.
        ''' </summary>
        Private eventRow As pLorvoVexManualJournalTrnSelectExpImpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' With this constructor declared, Visual Basic adds no parameterless one, so a row and an
        ''' action must be supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' The action is kept as passed, including DataRowAction.Nothing.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexManualJournalTrnSelectExpImpRow
            Get
                ' Typed as pLorvoVexManualJournalTrnSelectExpImpRow, so handlers reach its members
                ' directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Delete here means Row was deleted. If it is a DataRow in the
                ' Deleted state, its current values throw on access and only
                ' DataRowVersion.Original can be read.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pGetLimitPercentageRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed pGetLimitPercentageRow. It is written only in the constructor.
        ''' </summary>
        Private eventRow As pGetLimitPercentageRow
        
        ''' <summary>
        ''' The DataRowAction for eventRow. It is written only in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are required, so a pGetLimitPercentageRowChangeEvent never lacks a row or an
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pGetLimitPercentageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stored unchecked. A Nothing row is passed through to Row unchanged.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pGetLimitPercentageRow
            Get
                ' Returns the pGetLimitPercentageRow that was given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' DataRowAction.Change here means values on an existing row were edited, so
                ' handlers can compare the row's Original and Current versions to see what
                ' changed.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexDailyTrialBalanceMstGenerateTBRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed pLorvoVexDailyTrialBalanceMstGenerateTBRow and its action. Neither field
        ''' is reassigned after the constructor.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstGenerateTBRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The same row-then-action signature as every other argument class here. This is the last
        ''' of them in the DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstGenerateTBRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs is initialised first and holds no data, so the two assignments below make
            ' up the argument's whole state.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexDailyTrialBalanceMstGenerateTBRow
            Get
                ' Returns the stored pLorvoVexDailyTrialBalanceMstGenerateTBRow. There is no
                ' setter, so handlers all read the same row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' For example, DataRowAction.Add here means Row was newly added to a table. Commit
                ' would instead mean its pending changes were accepted.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
