' Typed event-argument classes nested in the DsProGenBo dataset, one for each row type, each
' pairing a changed row with the DataRowAction that describes the change. All of them share one
' shape: a constructor stores the row and the action in private fields, and read-only properties
' return them typed to the specific row class, so handlers need no cast from DataRow. Nothing in
' these classes raises an event. The code that builds an instance chooses the action value, and
' handlers only read it. The last class is declared Partial, and its constructor takes the same
' row-then-action pair as the others.
Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
#Region "Event"
    ''' <summary>
    ''' Event data for one change to a pLorvoVexNavTwrrHst_BloombergAIMRow. It pairs the row with the
    ''' DataRowAction that describes the change. Both values are set once in the constructor, and no
    ''' member of this class changes them afterwards.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the changed row exactly as passed to the constructor. Nothing checks it, so
        ''' passing Nothing stores Nothing, and Row later returns Nothing rather than throwing.
        ''' </summary>
        Private eventRow As pLorvoVexNavTwrrHst_BloombergAIMRow
        
        ''' <summary>
        ''' Describes what happened to the row as a System.Data.DataRowAction value, for example Add
        ''' for a newly added row or Change for an edited one. Handlers read it through Action to
        ''' choose their branch.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both fields are filled here and only here, so an instance is complete as soon as it is
        ''' built. The action is taken as given and is not checked against the row's RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the parameterless EventArgs constructor first. EventArgs carries no data, so
            ' only the two assignments below give the object its content.
            MyBase.New
            ' The row is assigned before the action, but neither assignment reads the other, so
            ' swapping them would change nothing.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' There is no setter, so a handler cannot swap a different row into the event object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexNavTwrrHst_BloombergAIMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' If the row has already been deleted when a handler sees DataRowAction.Delete here, its
        ''' current values are gone. Reading a column through the default DataRow indexer then
        ''' throws DeletedRowInaccessibleException, so read DataRowVersion.Original instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the value stored by the constructor. DataRowAction is a flags
                ' enumeration, so Action.ToString() shows a name such as Add (value 16) or Commit
                ' (value 8).
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a spGetMissOutMaturedCshHoldingToGenerateMaturityRow. Like its
    ''' siblings, it inherits EventArgs, so it fits the standard sender-and-arguments handler
    ''' signature.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed as spGetMissOutMaturedCshHoldingToGenerateMaturityRow, so handlers can use that
        ''' row class's members without casting from DataRow.
        ''' </summary>
        Private eventRow As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        
        ''' <summary>
        ''' Stores the kind of change. It is set once in the constructor and is not written anywhere
        ''' else in this class.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and its action together, so the two always travel as a pair. Neither
        ''' argument is checked for Nothing or for an undefined enum value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow, ByVal action As Global.System.Data.DataRowAction)
            ' Chains to EventArgs before the fields are stored.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. If the constructor received Nothing, Nothing comes back here, so
        ''' handlers that may receive such instances should test for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The field is fixed at construction, so one instance describes exactly one change. A row
        ''' that is added and later committed needs a separate instance for each action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_GetBloombergIntegrationPositionRow, built on the same
    ''' row-plus-action pattern as the other classes in this region.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetBloombergIntegrationPositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private, so outside code reaches the row only through the read-only Row property.
        ''' </summary>
        Private eventRow As sp_GetBloombergIntegrationPositionRow
        
        ''' <summary>
        ''' The field's default before construction would be DataRowAction.Nothing (zero), but the
        ''' constructor always overwrites it with the caller's value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute marks this constructor as non-user code, so with Just My
        ''' Code enabled the debugger steps over it rather than into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetBloombergIntegrationPositionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' GeneratedCodeAttribute names the TypedDataSetGenerator tool, which lets analysis tools
        ''' treat the member as generated. It is metadata only and does not change what the getter
        ''' returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_GetBloombergIntegrationPositionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers that test this value can compare it with a single member, for example Action =
        ''' DataRowAction.Change, to tell edits apart from additions and deletions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_GetMstDistinctByFundStockMasterIDRow. The class is nested
    ''' in DsProGenBo, so outside the dataset its full name is
    ''' DsProGenBo.sp_GetMstDistinctByFundStockMasterIDRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_GetMstDistinctByFundStockMasterIDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row type name resolves inside the DsProGenBo scope, which is why it needs no
        ''' qualifier here.
        ''' </summary>
        Private eventRow As sp_GetMstDistinctByFundStockMasterIDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Public, so any code holding a row of this type can build event data for it. The
        ''' constructor does not confirm that the row belongs to this dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row typed exactly as it was stored. The getter adds no conversion or lookup,
        ''' so its cost is a single field read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_GetMstDistinctByFundStockMasterIDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the change kind paired with Row. The two are meaningful only together, since the
        ''' same row may appear in many instances with different actions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_EodValMethod_MainRow, carrying the row and the
    ''' DataRowAction that describes what happened to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_EodValMethod_MainRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stored reference to the affected row, returned unchanged by Row.
        ''' </summary>
        Private eventRow As sp_EodValMethod_MainRow
        
        ''' <summary>
        ''' The change kind stays fixed for the life of the instance, because only the constructor
        ''' writes it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The parameter order is row first, then action, as in every sibling constructor, so
        ''' callers can build any of these types the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_EodValMethod_MainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' There is no setter, so every handler subscribed to the same event reads the same row
        ''' from the same instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_EodValMethod_MainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler that needs to know whether original values were touched can check here for
        ''' DataRowAction.ChangeOriginal or DataRowAction.ChangeCurrentAndOriginal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a
    ''' pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow. The class name is the
    ''' row type name followed by ChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The long row type name appears in this field, the constructor and the Row property.
        ''' Renaming the row class means changing all three along with the class name.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
        
        ''' <summary>
        ''' Holds the DataRowAction for this change, read through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking either of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor, or Nothing if that is what was passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A value of DataRowAction.Rollback here means that the row's most recent change was
        ''' rolled back rather than kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a LorvoVexDailyTrialBalanceMstRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexDailyTrialBalanceMstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the LorvoVexDailyTrialBalanceMstRow that changed. Outside code can read it
        ''' only through Row.
        ''' </summary>
        Private eventRow As LorvoVexDailyTrialBalanceMstRow
        
        ''' <summary>
        ''' The action recorded for that row. DataRowAction.Commit indicates that the row's changes
        ''' were accepted.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fills both fields. After this point, no member of the class changes either one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexDailyTrialBalanceMstRow, ByVal action As Global.System.Data.DataRowAction)
            ' In Visual Basic, MyBase.New must be the first statement of a constructor that calls
            ' it, so it stays above the assignments.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed return lets a handler read this row class's columns directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As LorvoVexDailyTrialBalanceMstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
        ''' that changed.
        ''' </summary>
        Private eventRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
        
        ''' <summary>
        ''' Kind of change, paired with the row above.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row and the action in that order and stores both. A Nothing row is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row, with no copy made by this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an spFOAAATrnProcessRow. It derives from EventArgs and adds
    ''' only the row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spFOAAATrnProcessRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to spFOAAATrnProcessRow, so Row exposes that class's members directly.
        ''' </summary>
        Private eventRow As spFOAAATrnProcessRow
        
        ''' <summary>
        ''' Set only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are required, and neither is checked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spFOAAATrnProcessRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs base constructor before the fields are set.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' No setter, so handlers cannot replace the row on the event object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spFOAAATrnProcessRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a pvLorvoVexPositionTrnGetFWDTrnListRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the pvLorvoVexPositionTrnGetFWDTrnListRow involved in the change.
        ''' </summary>
        Private eventRow As pvLorvoVexPositionTrnGetFWDTrnListRow
        
        ''' <summary>
        ''' DataRowAction describing the change, fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pvLorvoVexPositionTrnGetFWDTrnListRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action passed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an spFOAAATrnProcessMJRow. It is a distinct class from
    ''' spFOAAATrnProcessRowChangeEvent because its Row property returns a different row type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spFOAAATrnProcessMJRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the spFOAAATrnProcessMJRow affected by the change.
        ''' </summary>
        Private eventRow As spFOAAATrnProcessMJRow
        
        ''' <summary>
        ''' Holds the change kind, set once by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values. Passing an undefined DataRowAction number is not rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spFOAAATrnProcessMJRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spFOAAATrnProcessMJRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an spXenosFWDMaturityReconRow, pairing the row with its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spXenosFWDMaturityReconRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed so handlers read spXenosFWDMaturityReconRow members without a cast.
        ''' </summary>
        Private eventRow As spXenosFWDMaturityReconRow
        
        ''' <summary>
        ''' Change kind, written only in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action and does nothing else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spXenosFWDMaturityReconRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spXenosFWDMaturityReconRow
            Get
                ' Returns the row given at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a BoAAAPHMTempTrnRow, following the same row-plus-action shape
    ''' as its siblings.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAPHMTempTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the BoAAAPHMTempTrnRow that changed.
        ''' </summary>
        Private eventRow As BoAAAPHMTempTrnRow
        
        ''' <summary>
        ''' Holds the DataRowAction for that change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both fields are assigned here, and neither is validated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAPHMTempTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As BoAAAPHMTempTrnRow
            Get
                ' Returns the stored row, which is Nothing if Nothing was passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a LorvoVexNavTwrrHstRow. It is separate from
    ''' pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent because its row type differs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class LorvoVexNavTwrrHstRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the LorvoVexNavTwrrHstRow, so handlers do not confuse it with the
        ''' Bloomberg row type carried by the other NavTwrr event class.
        ''' </summary>
        Private eventRow As LorvoVexNavTwrrHstRow
        
        ''' <summary>
        ''' Change kind for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the pair given by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As LorvoVexNavTwrrHstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As LorvoVexNavTwrrHstRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an spUpdateTrnDefLCDNCDMatDateRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spUpdateTrnDefLCDNCDMatDateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the spUpdateTrnDefLCDNCDMatDateRow affected by the change.
        ''' </summary>
        Private eventRow As spUpdateTrnDefLCDNCDMatDateRow
        
        ''' <summary>
        ''' Set once, in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action without checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spUpdateTrnDefLCDNCDMatDateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spUpdateTrnDefLCDNCDMatDateRow
            Get
                ' Returns the row passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the action passed in.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_BoHoldingCheckRow, pairing the row with the DataRowAction
    ''' that describes the change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_BoHoldingCheckRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the sp_BoHoldingCheckRow.
        ''' </summary>
        Private eventRow As sp_BoHoldingCheckRow
        
        ''' <summary>
        ''' The change kind, fixed for the life of the instance.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BoHoldingCheckRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_BoHoldingCheckRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to a pv_LorvoVexPositionTrnSelectUnSettleTrnRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the pv_LorvoVexPositionTrnSelectUnSettleTrnRow affected by the change.
        ''' </summary>
        Private eventRow As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
        
        ''' <summary>
        ''' Holds the DataRowAction for that change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values, with no checks on either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            Get
                ' Returns the row given at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an spFOAAATrnBatchProcessEQTAvgRow, following the same pattern
    ''' as the other classes here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class spFOAAATrnBatchProcessEQTAvgRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the spFOAAATrnBatchProcessEQTAvgRow.
        ''' </summary>
        Private eventRow As spFOAAATrnBatchProcessEQTAvgRow
        
        ''' <summary>
        ''' Change kind, written only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As spFOAAATrnBatchProcessEQTAvgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As spFOAAATrnBatchProcessEQTAvgRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_BBG_ZALRORENTranCshRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_BBG_ZALRORENTranCshRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the sp_BBG_ZALRORENTranCshRow that changed.
        ''' </summary>
        Private eventRow As sp_BBG_ZALRORENTranCshRow
        
        ''' <summary>
        ''' Holds the change kind for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BBG_ZALRORENTranCshRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_BBG_ZALRORENTranCshRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_CYSATIX_DailyPositionRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_CYSATIX_DailyPositionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the sp_CYSATIX_DailyPositionRow.
        ''' </summary>
        Private eventRow As sp_CYSATIX_DailyPositionRow
        
        ''' <summary>
        ''' DataRowAction fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fills both fields, with no validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_CYSATIX_DailyPositionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_CYSATIX_DailyPositionRow
            Get
                ' Returns the row passed in.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the action passed in.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_RENNOTIA_DailyTransactionRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_RENNOTIA_DailyTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the sp_RENNOTIA_DailyTransactionRow affected by the change.
        ''' </summary>
        Private eventRow As sp_RENNOTIA_DailyTransactionRow
        
        ''' <summary>
        ''' Change kind for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and the action exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_RENNOTIA_DailyTransactionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_RENNOTIA_DailyTransactionRow
            Get
                ' Returns the stored row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for one change to an sp_BBG_ZALRORENTranBndEqtCisRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed reference to the sp_BBG_ZALRORENTranBndEqtCisRow.
        ''' </summary>
        Private eventRow As sp_BBG_ZALRORENTranBndEqtCisRow
        
        ''' <summary>
        ''' Set only by the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_BBG_ZALRORENTranBndEqtCisRow
            Get
                ' Returns the row given at construction.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
#Region ". sp_BBG_ZALRORENTranCisRow Row Changed Event ."
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class sp_BBG_ZALRORENTranCisRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the sp_BBG_ZALRORENTranCisRow that changed. As in the sibling classes, it is
        ''' private and is returned through Row.
        ''' </summary>
        Private eventRow As sp_BBG_ZALRORENTranCisRow
        
        ''' <summary>
        ''' Takes the same row-then-action pair as every other constructor in this region and stores
        ''' both without checking them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_BBG_ZALRORENTranCisRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New must come first, before either field is set.
            MyBase.New
            ' Stores the row that Row returns.
            Me.eventRow = row
            ' Stores the action alongside the row, keeping the same pairing as the sibling
            ' classes.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As sp_BBG_ZALRORENTranCisRow
            Get
                ' Returns the row given to the constructor, typed as sp_BBG_ZALRORENTranCisRow.
                Return Me.eventRow
            End Get
        End Property
        
    End Class
#End Region
    
#End Region
    
End Class
End Namespace
