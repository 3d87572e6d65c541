' Defines, inside the DsProGenBo data set, a set of event-argument classes, one per typed row
' class, each pairing one row with the System.Data DataRowAction that says what happened to it.
' The classes share one pattern: the constructor stores the row and the action in private fields,
' and read-only properties hand them back unchanged. Nothing is checked or copied on the way in or
' out, so Row returns the very object given to the constructor and shows that row's current column
' values rather than a snapshot. No member reassigns the fields after construction, so a handler
' cannot change which row or action the arguments report, though it can still edit the row itself.
Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionMstExtHstRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor, so for the life of these arguments this field names
        ''' the same row object that was passed in.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstExtHstRow
        
        ''' <summary>
        ''' Holds one of the DataRowAction values such as Add, Change or Delete; the constructor
        ''' stores whatever value it receives without comparing it to the row's RowState.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this constructor and the accessors
        ''' below instead of stopping inside them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstExtHstRow, ByVal action As DataRowAction)
            ' Runs the EventArgs constructor first; EventArgs holds no data, so all state of these
            ' arguments lives in the two fields set next.
            MyBase.New
            ' There is no test for Nothing here: a Nothing row is stored as Nothing, and the Row
            ' property then returns Nothing to every reader.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstExtHstRow
            Get
                ' Returns a reference, not a copy, so a handler that edits a column through this
                ' property edits the same row object the caller passed to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Reports the action exactly as stored; arguments built with DataRowAction.Delete
                ' report Delete here even if the row's state has changed since.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Private and written only by the constructor below, so code outside this class reaches
        ''' the row only through the read-only Row property.
        ''' </summary>
        Private eventRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow
        
        ''' <summary>
        ''' DataRowAction.Nothing is the zero value of the enum; if a caller passes it, it is kept
        ''' and returned like any other action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow, ByVal action As DataRowAction)
            ' The base call takes no arguments; EventArgs is used here only as the common base
            ' type that .NET event handlers expect for their second parameter.
            MyBase.New
            ' The two assignments are independent of each other, so their order does not matter;
            ' swapping them leaves the object in the same state.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The property is typed as pvLorvoVexDailyTrialBalanceMstGetGSTRow rather than a general row
        ''' type, so handlers reach this table's columns without a cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' A handler can branch on this value, for example with Select Case on
                ' DataRowAction.Add and DataRowAction.Change, to treat new rows and edited rows
                ' differently.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed as pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, so Row returns it with that
        ''' type and callers need no conversion to read its columns.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
        
        ''' <summary>
        ''' Stored apart from the row, so the arguments keep the action even though a DataRow has no
        ''' property of its own that names the last action taken on it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Both parameters are passed by value, but the row is a reference type: the field receives
        ''' a second reference to the caller's row, not a duplicate of its data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, ByVal action As DataRowAction)
            MyBase.New
            ' Written once here and never again, because the class offers no setter and no other
            ' method that touches this field.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Get
                ' Each read returns the same reference; reading Row twice in a handler gives the
                ' same row object both times.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action is an enum value type, so the value returned here is a copy and
                ' changing it in a handler does not alter what later readers see.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The field is typed to pLorvoVexPositionTranSettMasterDetailSelectRow, so a row from another
        ''' table cannot be stored here without a compile error.
        ''' </summary>
        Private eventRow As pLorvoVexPositionTranSettMasterDetailSelectRow
        
        ''' <summary>
        ''' Set only in the constructor; no other member of this class assigns it, so the action
        ''' reported never changes after construction.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Builds a fully populated argument object in one step; there is no parameterless
        ''' constructor, so row and action must both be supplied up front.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow, ByVal action As DataRowAction)
            MyBase.New
            ' The row reference is stored as given, with no check that it belongs to any table or
            ' data set.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionTranSettMasterDetailSelectRow
            Get
                ' Exposes the row with its specific typed class so handlers can read its typed
                ' columns directly.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the action captured at construction; it does not look at the row again,
                ' so it cannot drift out of step with what the constructor was given.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionSettMasterDetailSelectRowChangeEvent
        Inherits EventArgs
        
        Private eventRow As pLorvoVexPositionSettMasterDetailSelectRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionSettMasterDetailSelectRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class sp_EodExchangeCheckRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds a sp_EodExchangeCheckRow; because the field is private and read-only from outside,
        ''' handlers share one view of which row the event is about.
        ''' </summary>
        Private eventRow As sp_EodExchangeCheckRow
        
        ''' <summary>
        ''' Kept in a private field and returned by the Action property; the class stores it but
        ''' never acts on it itself.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodExchangeCheckRow, ByVal action As DataRowAction)
            ' Base construction comes first as Visual Basic requires, before the fields are set.
            MyBase.New
            ' Storing Nothing here is allowed; handlers reading Row must then cope with a Nothing
            ' result.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodExchangeCheckRow
            Get
                ' No work beyond returning the field, so reading Row is cheap and has no side
                ' effects.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Same value on every read, since nothing in this class reassigns eventAction
                ' after the constructor ends.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed to pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, so this argument class
        ''' cannot carry a row of another typed class.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
        
        ''' <summary>
        ''' One action per argument object; reporting a second action on the same row needs a new
        ''' instance.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, ByVal action As DataRowAction)
            ' EventArgs has no state to set up, so this call does nothing beyond normal object
            ' construction.
            MyBase.New
            ' Keeps a reference to the caller's row; if the caller later changes that row, Row
            ' shows the changed values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            Get
                ' The getter has no setter partner, so assigning Row from outside the class will
                ' not compile.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the DataRowAction passed in; for a row added and then accepted, separate
                ' arguments would carry Add and Commit respectively.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_UpdateAccTypeRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Private storage for the sp_UpdateAccTypeRow these arguments describe, set once by the
        ''' constructor.
        ''' </summary>
        Private eventRow As sp_UpdateAccTypeRow
        
        ''' <summary>
        ''' Typed as DataRowAction rather than Integer, so only values of that enum type can be
        ''' stored here without an explicit conversion.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_UpdateAccTypeRow, ByVal action As DataRowAction)
            ' Base constructor runs first so the object is fully an EventArgs before its own
            ' fields are filled.
            MyBase.New
            ' The row and action are stored side by side so a handler gets both from one argument
            ' object.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_UpdateAccTypeRow
            Get
                ' Gives handlers the typed sp_UpdateAccTypeRow without any lookup; it is exactly
                ' the reference stored at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action is read-only here; to report a different action, build a new argument
                ' object.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EodPriceCheckDLNRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the sp_EodPriceCheckDLNRow given at construction; the class never creates or loads
        ''' rows itself.
        ''' </summary>
        Private eventRow As sp_EodPriceCheckDLNRow
        
        ''' <summary>
        ''' The reason for the event travels in this field, separate from the row's own data.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodPriceCheckDLNRow, ByVal action As DataRowAction)
            ' Calls the EventArgs base constructor; there is no other base state to initialise.
            MyBase.New
            ' Assignment of the row comes straight from the parameter, unchanged and unchecked.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodPriceCheckDLNRow
            Get
                ' Returns the stored row; a Nothing row given to the constructor comes back as
                ' Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action exactly; no mapping or defaulting is applied.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Keeps the LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow for the lifetime of these
        ''' arguments, so holding the arguments keeps the row reachable.
        ''' </summary>
        Private eventRow As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
        
        ''' <summary>
        ''' Paired with the row above; together the two fields are the whole state of this class.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, ByVal action As DataRowAction)
            ' Base construction first; the fields below are then the only state this object
            ' carries.
            MyBase.New
            ' Stores the row reference without copying, so the argument object stays small
            ' whatever the row holds.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow
            Get
                ' A typed accessor: the return type lets handlers use the row's typed column
                ' properties without a cast.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Handlers for LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow changes should read
                ' the change kind from here, because the row alone does not say what happened to
                ' it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_UpdateStockCodeRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed to sp_UpdateStockCodeRow, so the compiler rejects any attempt to store a row of a
        ''' different typed class here.
        ''' </summary>
        Private eventRow As sp_UpdateStockCodeRow
        
        ''' <summary>
        ''' Stores the DataRowAction for this event; the class never infers it from the row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_UpdateStockCodeRow, ByVal action As DataRowAction)
            ' No arguments go to the base; EventArgs takes none.
            MyBase.New
            ' Row and action are both set before the constructor returns, so a finished object
            ' never has only one of them set.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_UpdateStockCodeRow
            Get
                ' The same object for every caller; handlers reading Row in turn all see one
                ' shared row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Passes back the action unchanged, for example DataRowAction.Change when the
                ' arguments were built with Change.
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
        ''' The LorvoVexCashFXAvgCostHst row stays in this field for the life of the arguments. Holding
        ''' the arguments also holds the row.
        ''' </summary>
        Private eventRow As LorvoVexCashFXAvgCostHstRow
        
        ''' <summary>
        ''' Holds the action for the LorvoVexCashFXAvgCostHst row; set once and then only read.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexCashFXAvgCostHstRow, ByVal action As DataRowAction)
            ' Starts with the EventArgs constructor before storing this class's own state.
            MyBase.New
            ' The reference kept here is the one the existing field comment describes; no copy of
            ' the row is taken.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexCashFXAvgCostHstRow
            Get
                ' Reading this property does not touch the row, so it cannot raise further row
                ' events.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action, letting one handler tell adds, edits and deletes of
                ' this row type apart.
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
        ''' Private storage for the spGenCashFXAvgCostRow; only the constructor writes it.
        ''' </summary>
        Private eventRow As spGenCashFXAvgCostRow
        
        ''' <summary>
        ''' Enum value stored directly; an out-of-range integer cast to DataRowAction would also be
        ''' stored, since nothing validates it.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGenCashFXAvgCostRow, ByVal action As DataRowAction)
            ' Base constructor of EventArgs, called before the fields are set.
            MyBase.New
            ' Stores the row as given; the caller keeps its own reference and both point to one
            ' row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spGenCashFXAvgCostRow
            Get
                ' Typed return spares handlers a cast when reading spGenCashFXAvgCostRow columns.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' A plain field read with no side effects.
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
        ''' Holds the spGetPortHoldingMatchRow for this event and is never reassigned after
        ''' construction.
        ''' </summary>
        Private eventRow As spGetPortHoldingMatchRow
        
        ''' <summary>
        ''' Action paired with the row above; together they are all this class stores.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGetPortHoldingMatchRow, ByVal action As DataRowAction)
            ' Calls the base EventArgs constructor.
            MyBase.New
            ' Keeps the caller's reference; changes made later through either reference are
            ' visible through both.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As spGetPortHoldingMatchRow
            Get
                ' Returns the stored row of type spGetPortHoldingMatchRow.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action, unchanged since construction.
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
        
        ''' <summary>
        ''' Typed field for the LorvoVexManualJournalTrnRow these arguments describe, set only in
        ''' the constructor.
        ''' </summary>
        Private eventRow As LorvoVexManualJournalTrnRow
        
        ''' <summary>
        ''' Records what happened to the row; the row alone cannot tell a handler whether it was
        ''' added or deleted.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexManualJournalTrnRow, ByVal action As DataRowAction)
            ' EventArgs base constructor; no base data to set.
            MyBase.New
            ' Stores the row without validation; a Nothing row is kept as Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexManualJournalTrnRow
            Get
                ' Returns the same reference on every read.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' The action stays fixed for the life of this object.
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
        ''' Holds the LorvoVexSettlementTrnRow; private, so outside code reaches it only through
        ''' Row.
        ''' </summary>
        Private eventRow As LorvoVexSettlementTrnRow
        
        ''' <summary>
        ''' Action value set once by the constructor and exposed read-only through Action.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Storing the action beside the row lets a single handler serve adds, changes and deletes
        ''' of LorvoVexSettlementTrnRow and tell them apart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexSettlementTrnRow, ByVal action As DataRowAction)
            ' Base constructor first, as every constructor in these classes does.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As LorvoVexSettlementTrnRow
            Get
                ' Returns the row with its typed class, so handlers can read settlement columns
                ' directly.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' A handler can compare this against DataRowAction.Delete before reading the row,
                ' since a deleted row's current values may not be readable.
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
        ''' Typed field, so only pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow instances
        ''' can be stored.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        
        ''' <summary>
        ''' Holds the action reported for that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow, ByVal action As DataRowAction)
            ' Calls EventArgs' parameterless constructor.
            MyBase.New
            ' Reference copy of the row; the row's data is not duplicated.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Get
                ' Returns the row stored at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the action stored at construction.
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
        
        ''' <summary>
        ''' Private field for the pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow, written only
        ''' in the constructor.
        ''' </summary>
        Private eventRow As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
        
        ''' <summary>
        ''' The DataRowAction describing the change to that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow, ByVal action As DataRowAction)
            ' Base EventArgs construction.
            MyBase.New
            ' Stored as passed, including Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
            Get
                ' Typed accessor for the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored DataRowAction as is.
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
        ''' Holds the sp_EodCurveCheckDCFRow for this event, fixed after construction.
        ''' </summary>
        Private eventRow As sp_EodCurveCheckDCFRow
        
        ''' <summary>
        ''' The action reported with that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodCurveCheckDCFRow, ByVal action As DataRowAction)
            ' Base constructor call.
            MyBase.New
            ' Keeps the caller's row reference.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_EodCurveCheckDCFRow
            Get
                ' Returns the row given to the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the action given to the constructor.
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
        ''' Typed field for the v_LorvoVexPositionTrnRow, set once.
        ''' </summary>
        Private eventRow As v_LorvoVexPositionTrnRow
        
        ''' <summary>
        ''' The DataRowAction paired with that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As v_LorvoVexPositionTrnRow, ByVal action As DataRowAction)
            ' EventArgs base constructor.
            MyBase.New
            ' Stores the row reference unchanged.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As v_LorvoVexPositionTrnRow
            Get
                ' Same row object on every read.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Same action value on every read.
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
        ''' Private storage for the pvLorvoVexPositionTrnGetTrnMstExtRow, assigned only by the
        ''' constructor.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionTrnGetTrnMstExtRow
        
        ''' <summary>
        ''' The action describing what happened to that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionTrnGetTrnMstExtRow, ByVal action As DataRowAction)
            ' Base constructor call.
            MyBase.New
            ' Reference to the caller's row; no copy is made.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionTrnGetTrnMstExtRow
            Get
                ' Returns the typed row unchanged.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action unchanged.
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
        ''' Holds the pvLorvoVexPositionMstHstGetBndHoldingSelectRow, fixed once the constructor
        ''' returns.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
        
        ''' <summary>
        ''' The action reported alongside that row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Callers must pass a pvLorvoVexPositionMstHstGetBndHoldingSelectRow. The parameter type
        ''' rules out rows from other tables at compile time.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetBndHoldingSelectRow, ByVal action As DataRowAction)
            ' EventArgs base constructor.
            MyBase.New
            ' Stored without a check for Nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetBndHoldingSelectRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Returns the stored action value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class pLorvoVexSettTranRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Private field for the pLorvoVexSettTranRow, written only in the constructor below.
        ''' </summary>
        Private eventRow As pLorvoVexSettTranRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexSettTranRow, ByVal action As DataRowAction)
            ' Base EventArgs constructor runs before this class's fields are set.
            MyBase.New
            ' Keeps a reference to the caller's pLorvoVexSettTranRow without copying it.
            Me.eventRow = row
            ' The action is stored alongside the row, as in the other argument classes, so the two
            ' are always set together.
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As pLorvoVexSettTranRow
            Get
                ' Returns the pLorvoVexSettTranRow passed to the constructor, unchanged.
                Return Me.eventRow
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
