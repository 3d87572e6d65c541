Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        ''' <summary>
        ''' Event data raised when a pLorvoVexPositionMstHstSelectCurCorpRow is added, changed or
        ''' deleted. Row and Action are set once in the constructor and have no setters, so every
        ''' handler of one event sees the same row and the same action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Set only by the constructor; nothing here checks it, so a Nothing row passed in
            ''' comes back as Nothing from Row.
            ''' </summary>
            Private eventRow As pLorvoVexPositionMstHstSelectCurCorpRow
            
            ''' <summary>
            ''' DataRowAction is a flags enumeration, so a handler can receive values other than
            ''' Add, Change and Delete; compare against exact values rather than assuming one of
            ''' three.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The debugger steps over members marked DebuggerNonUserCode under Just My Code; to
            ''' trace an event, break in the handler rather than here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectCurCorpRow, ByVal action As DataRowAction)
                ' The base EventArgs constructor takes no arguments and keeps no state; all event
                ' data lives in the two fields assigned below.
                MyBase.New
                ' Both fields are assigned before any handler can receive the instance, which is
                ' what allows Row and Action to be read-only.
                Me.eventRow = row
                ' Storing the action after the row changes nothing, because neither assignment
                ' reads the other field; the two lines could be swapped with no effect on what
                ' handlers see.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored typed row with no work done, so a handler may call it as often as
            ''' it likes; comparing it with Is against a row held elsewhere tells whether this event
            ''' concerns that row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionMstHstSelectCurCorpRow
                Get
                    ' When Action is Delete and the event is raised after the deletion, reading
                    ' this row's current column values throws; read them with
                    ' DataRowVersion.Original instead.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' No default is substituted, so an instance built with DataRowAction.Nothing reports 0
            ''' here and matches none of the named edit actions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Commit and Rollback also arrive here when AcceptChanges or RejectChanges
                    ' runs, so a handler that should react only to data edits must filter on Add,
                    ' Change and Delete.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow changes; follows
        ''' the same rules as pLorvoVexPositionMstHstSelectCurCorpRowChangeEvent for Nothing rows,
        ''' deleted rows and Commit or Rollback actions.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared as the specific row class rather than DataRow, so the value a handler gets
            ''' back needs no conversion before its typed columns can be read.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
            
            ''' <summary>
            ''' DataRowAction members each occupy one bit: Nothing 0, Delete 1, Change 2, Rollback
            ''' 4, Commit 8, Add 16, ChangeOriginal 32 and ChangeCurrentAndOriginal 64.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow, ByVal action As DataRowAction)
                ' VB requires a MyBase.New call to be the first statement of a constructor;
                ' leaving it out would make the compiler insert the same parameterless call, so
                ' behavior is the same either way.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockRow
                Get
                    ' In a changing event this row exposes the proposed values; in a changed event
                    ' it exposes the new current values, so the same Action can come with
                    ' different data depending on which event raised it.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A bit test such as (Action And DataRowAction.Change) <> 0 gives 2 and passes
                    ' for a stored Change (2), while a stored Add (16) gives 0 and fails.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for CheckRecordCountRow changes. This class is produced by
        ''' TypedDataSetGenerator, so hand edits are replaced when the generator runs again.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class CheckRecordCountRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row stays referenced for as long as this object lives, so a handler that keeps
            ''' the event args in a list also keeps the row, and through DataRow.Table its table,
            ''' reachable.
            ''' </summary>
            Private eventRow As CheckRecordCountRow
            
            ''' <summary>
            ''' The action is captured as a value and does not follow the row, so a later read of
            ''' Row.RowState can disagree with Action once AcceptChanges or another edit has run.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Either argument may be any value of its type: the row can be Nothing and the action
            ''' can be a number no single enum member names, since no check runs before the fields
            ''' are set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As CheckRecordCountRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As CheckRecordCountRow
                Get
                    ' Returns exactly the row given to the constructor; a handler that edits this
                    ' row can raise further change events on the same table.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A Select Case over this value that lists only Add, Change and Delete needs a
                    ' Case Else, or Commit (8) and Rollback (4) pass through silently.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for v_LorvoVexSettlementTrnReversalRow changes; Row and Action never change
        ''' after construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class v_LorvoVexSettlementTrnReversalRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' When Action is Add and the row has not yet joined its table, its RowState is still
            ''' Detached, so code counting the table's Rows will not find it there yet.
            ''' </summary>
            Private eventRow As v_LorvoVexSettlementTrnReversalRow
            
            ''' <summary>
            ''' Compare with = only against one named member: a combined value such as 6 equals
            ''' neither Change (2) nor Rollback (4), although a bit test with And matches both.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As v_LorvoVexSettlementTrnReversalRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored as its raw integer value; nothing splits or normalises
                ' combined flags, so they reach handlers exactly as the caller combined them.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As v_LorvoVexSettlementTrnReversalRow
                Get
                    ' For Delete actions raised after the deletion, read columns of this row
                    ' through DataRowVersion.Original, since current values are no longer
                    ' available.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' EventArgs does not override Equals, so two instances built from the same row
                    ' and action still compare unequal; compare Row and Action one by one to
                    ' detect repeats.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow changes; same
        ''' construction and read-only rules as the other row change event classes here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' No column values are captured in this class; whatever a handler reads comes from the
            ''' row object at the moment of reading, not from when this event object was built.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Neither parameter is Optional, so every caller supplies both; a Nothing row is
            ''' accepted and kept as given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
                Get
                    ' Reading a typed column on a Nothing row fails with NullReferenceException,
                    ' so a handler that can receive a Nothing row should test Row Is Nothing
                    ' first.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback (4) reaches handlers when RejectChanges undoes an edit; for a row
                    ' that was Added, the rollback leaves it Detached, outside any table's Rows.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodExchangeCheckDCIRow changes; the row type is fixed at compile time,
        ''' so handlers need no cast from DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckDCIRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' An instance can refer to at most one row, so any change spanning several rows has to
            ''' be reported through several instances of this class.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckDCIRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' These attributes let code-analysis tools recognise the member as generated and hide
            ''' it from Just My Code stepping; they do not change what the constructor does at run
            ''' time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckDCIRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckDCIRow
                Get
                    ' The getter has no side effects, so reading it from a watch window or a
                    ' logging line cannot alter what later handlers see.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' With no setter and a private field, a handler cannot alter the action to
                    ' cancel or redirect the change; this class gives no way to influence the
                    ' outcome.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodLCDCheckBNDRow changes; Row and Action are fixed once the
        ''' constructor returns.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodLCDCheckBNDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' For a row whose RowState is Added there is no Original version, so reading a column
            ''' with DataRowVersion.Original throws VersionNotFoundException; check HasVersion
            ''' first.
            ''' </summary>
            Private eventRow As sp_EodLCDCheckBNDRow
            
            ''' <summary>
            ''' Zero, DataRowAction.Nothing, is a valid stored value here because the constructor
            ''' keeps whatever it receives.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodLCDCheckBNDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodLCDCheckBNDRow
                Get
                    ' For a Modified row, reading a column with DataRowVersion.Original gives the
                    ' last accepted value while the default read gives the current one, letting a
                    ' handler compare before and after.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' ChangeOriginal (32) and ChangeCurrentAndOriginal (64) can appear when rows
                    ' are loaded with a LoadOption, so a check written only for Change (2) misses
                    ' those loads.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodPYTMCheckBNDRow changes; a Nothing row is stored and returned
        ''' without a check.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPYTMCheckBNDRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_EodPYTMCheckBNDRow
            
            ''' <summary>
            ''' The enum's underlying type is Integer, so CInt(Action) yields one of the bit values
            ''' 0 to 64, or their sum for a combined value, which suits numeric logging.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPYTMCheckBNDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this assignment the constructor ends; nothing registers the instance
                ' anywhere, so it lives only as long as the caller and the handlers hold it.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPYTMCheckBNDRow
                Get
                    ' The same reference is returned on every call, so a handler that needs the
                    ' row after the event should keep this reference rather than the event args.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A handler that only reacts to additions can return early unless Action =
                    ' DataRowAction.Add, the value 16.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodPriceCheckDCFRow changes; Action may be Commit or Rollback as well
        ''' as an edit.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDCFRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' This class never looks the row up in a table, so the field may refer to a row that
            ''' has since been removed from its table.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDCFRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDCFRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The enum parameter is passed by value, so the field gets its own copy of the
                ' action and later changes to the caller's variable do not reach it.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDCFRow
                Get
                    ' Calling Row.Delete on a row whose RowState is Added removes it outright and
                    ' leaves it Detached rather than Deleted, so a Delete action does not always
                    ' mean a Deleted row state.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Action.ToString on a combined value lists every set member, so 6 prints as
                    ' "Change, Rollback" rather than a single name.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow changes; same read-only
        ''' pairing of row and action as the classes above.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed to one row class, so an instance of this event cannot carry a row from any
            ''' other table in DsProGenBo without a conversion at the call site.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Both fields are private, so after this line nothing outside the class can reach
                ' them except through the two read-only properties.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
                Get
                    ' When Action is Delete, reading through DataRowVersion.Original still works
                    ' while RowState is Deleted; the current version is gone until RejectChanges
                    ' restores it.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Enum.IsDefined returns False for a combined value such as 6, so it can flag
                    ' actions that are not one single member before a handler branches on them.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodPriceCheckIRSRow changes; the row and action are set together and
        ''' cannot be replaced afterwards.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckIRSRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holding the typed row avoids a TryCast in every handler; a handler that still needs
            ''' the plain DataRow can use the value as one, since typed rows derive from it.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckIRSRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckIRSRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Assigned once here and never again in this class, which is what makes the
                ' instance read-only after construction even though the field is not declared
                ' ReadOnly.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckIRSRow
                Get
                    ' Editing a row whose RowState is Added keeps it Added rather than Modified,
                    ' so a handler seeing Change must not infer the row already existed in the
                    ' data source.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Commit (8) follows AcceptChanges; for an edited row the RowState then reads
                    ' Unchanged, and its Original and current values become equal.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodZeroPriceCheckPDTRow changes; handlers should not assume Action is
        ''' only Add, Change or Delete.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodZeroPriceCheckPDTRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' A handler can learn the row's table through Row.Table, which is how a shared handler
            ''' can tell which table raised the change when it handles several.
            ''' </summary>
            Private eventRow As sp_EodZeroPriceCheckPDTRow
            
            ''' <summary>
            ''' The field keeps the exact number passed in, so a caller that passes a value outside
            ''' the named bits, such as 128, has it returned unchanged by Action.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodZeroPriceCheckPDTRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' No locking guards these writes; they finish before the constructor returns, and
                ' nothing in the class writes the fields afterwards.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodZeroPriceCheckPDTRow
                Get
                    ' Returns the same typed reference every time; no check runs on the row's
                    ' state, so a Detached or Deleted row comes back just as readily as an
                    ' attached one.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Treat Nothing (0) as "no action"; a bit test against it is always 0, so it
                    ' has to be compared with = rather than with And.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for LorvoVexMasterExtHstRow changes; Row and Action are set once and exposed
        ''' read-only.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexMasterExtHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' A single reference is all the row data this event object holds; the row's columns,
            ''' state and versions all live on the row itself.
            ''' </summary>
            Private eventRow As LorvoVexMasterExtHstRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexMasterExtHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The caller's action is stored without a range check, so whatever the caller
                ' computed, even a sum of several members, is what every reader of Action gets.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexMasterExtHstRow
                Get
                    ' On a Deleted row, reading any column through the default current version
                    ' throws DeletedRowInaccessibleException; use DataRowVersion.Original for
                    ' those reads.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Handlers that log every event can write CInt(Action) and the row's RowState
                    ' side by side, which makes mismatches between action and later state easy to
                    ' spot.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstExtHstRow changes; same rules as the other change event
        ''' classes in DsProGenBo.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstExtHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' A handler storing this row for later use should check its RowState when it returns
            ''' to it, since the row can be deleted, rolled back or detached in between.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstExtHstRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstExtHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' With no validation and no side effects, the constructor can be called in tests
                ' with any row and any action to exercise handlers directly.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstExtHstRow
                Get
                    ' Comparing Row Is Nothing before any column access is the only protection
                    ' here, since the getter itself never checks the stored value.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A handler wanting edits of any kind can test (Action And (DataRowAction.Add
                    ' Or DataRowAction.Change Or DataRowAction.Delete)) <> 0; the mask is 19, and
                    ' Commit (8) tests to 0.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexDailyTrialBalanceMstGetGSTRow changes; for deletions raised after
        ''' the fact, read the row's Original version.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Both the changing and the changed side of an edit can be described by this same
            ''' type, so the type alone does not reveal which side a handler is on.
            ''' </summary>
            Private eventRow As pvLorvoVexDailyTrialBalanceMstGetGSTRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexDailyTrialBalanceMstGetGSTRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Only two pieces of state exist per instance, these two fields; there is no
                ' timestamp or sequence number, so ordering of events must come from the order
                ' handlers run.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexDailyTrialBalanceMstGetGSTRow
                Get
                    ' RowState Added has no Original version and RowState Deleted has no Current
                    ' version; row.HasVersion tells which reads are possible before a handler
                    ' reaches for a column.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' An undefined or combined value is returned unchanged, so validation of the
                    ' action, if needed, belongs in the handler.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow changes; the constructor
        ''' stores its arguments without validation.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row field accepts any instance of its row class, including one created but never
            ''' added to a table, whose RowState reads Detached.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Nothing here depends on the order of the two assignments or on the base
                ' constructor's work, so the object is complete as soon as this line runs.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
                Get
                    ' Because the getter returns the stored reference, a handler that sets a
                    ' column on it changes the real row, not a private copy held by the event.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Delete (1) and Rollback (4) combine to 5; a bit test finds both, while
                    ' Action = DataRowAction.Delete is False for 5.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pLorvoVexPositionTranSettMasterDetailSelectRow changes; Row and Action
        ''' cannot be reassigned after construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionTranSettMasterDetailSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Typed rows derive from DataRow, so this field can be passed wherever a DataRow is
            ''' expected, such as DataRow-based helper methods shared across tables.
            ''' </summary>
            Private eventRow As pLorvoVexPositionTranSettMasterDetailSelectRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionTranSettMasterDetailSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' As in the other constructors, the action value is kept exactly; there is no
                ' conversion from a string or a default applied when it is 0.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionTranSettMasterDetailSelectRow
                Get
                    ' Reading a column that holds DBNull through the plain DataRow indexer returns
                    ' DBNull.Value, so a handler may check row.IsNull before converting the value.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' After RejectChanges on a Modified row, Rollback (4) is reported and the
                    ' row's current values return to the Original ones.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pLorvoVexPositionSettMasterDetailSelectRow changes; a handler sees the same
        ''' row instance that was passed to the constructor.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionSettMasterDetailSelectRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' One field per instance holds the row; there is no collection here, so a handler
            ''' cannot see sibling rows changed by the same operation through this object.
            ''' </summary>
            Private eventRow As pLorvoVexPositionSettMasterDetailSelectRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionSettMasterDetailSelectRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' This is the last statement; after it the instance holds only what the caller
                ' passed and cannot be changed through any member of this class.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pLorvoVexPositionSettMasterDetailSelectRow
                Get
                    ' When the row has been Detached, its RowState reads Detached and it no longer
                    ' appears in its table's Rows, even though this getter still returns it.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' A Select Case on Action works only for single-member values; a combined
                    ' value such as 24 (Commit Or Add) matches no Case and needs a bit test
                    ' instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodExchangeCheckRow changes; Commit and Rollback actions from
        ''' AcceptChanges or RejectChanges also arrive here.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodExchangeCheckRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' A handler can read both the typed columns and the plain DataRow members (RowState,
            ''' HasVersion, Table) from this one field.
            ''' </summary>
            Private eventRow As sp_EodExchangeCheckRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodExchangeCheckRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' No other code path in the class assigns eventAction, so the value read later is
                ' always the one given here.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodExchangeCheckRow
                Get
                    ' During a changing event the row's values may still be in edit, so a handler
                    ' reading the default version sees what will become current if the change goes
                    ' ahead.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Commit (8) arrives for every accepted row when AcceptChanges runs, so
                    ' handlers doing work per edit must ignore it or they will repeat that work.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow changes; same read-only
        ''' row and action pairing as the other classes.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The field's type ties each instance to exactly one table's rows; a handler for
            ''' another table's event receives a different event type.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The two parameters are ByVal, so reassigning the caller's variables after this
                ' call does not change what the fields hold.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvLorvoVexPositionMstHstSelectCurrentUTFHoldingRow
                Get
                    ' A handler may safely ignore the row when it only needs the action; the
                    ' getter does no work beyond returning the field.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' ChangeCurrentAndOriginal (64) means both versions were replaced together, so
                    ' after it the row's Original and current values agree, unlike after a plain
                    ' Change (2).
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_UpdateAccTypeRow changes; handlers that write back to this row can
        ''' trigger further change events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_UpdateAccTypeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' A handler that assigns a column of this row raises another change on the same table
            ''' while the first is still being handled, so such handlers need a guard against
            ''' re-entry.
            ''' </summary>
            Private eventRow As sp_UpdateAccTypeRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_UpdateAccTypeRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is fixed here and is not updated by any nested change the handler
                ' causes, so each nested change needs its own event instance.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_UpdateAccTypeRow
                Get
                    ' The row returned is the one the change applies to; handlers reading related
                    ' rows must do so through the row's own table, which this class does not hold
                    ' directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback (4) after an edit means the row's current values were discarded; a
                    ' handler that cached those values should discard its copy too.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for sp_EodPriceCheckDLNRow changes; Row and Action are fixed at construction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodPriceCheckDLNRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holding the typed row lets handlers use the row class's own properties instead of
            ''' column-name strings, so a renamed column shows up as a compile error rather than a
            ''' run-time one.
            ''' </summary>
            Private eventRow As sp_EodPriceCheckDLNRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodPriceCheckDLNRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' As in each constructor above, the stored value is whatever was passed: 0, a
                ' single bit, or a sum of bits.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_EodPriceCheckDLNRow
                Get
                    ' If Action is Delete and this row's RowState was Added before the delete, the
                    ' row is now Detached and no Original values exist to read.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' An Add (16) reported alongside another bit, such as 18 for Add Or Change,
                    ' fails an = test against either member but passes a bit test for both.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Partial Public Class LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Takes the row and action in one call, so an instance cannot be built with only one
            ''' of them supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexPositionTrn_CPListByTradeDate_EQTSBLRow, ByVal action As DataRowAction)
                ' Same order as the other constructors: the base EventArgs is built first, then
                ' row and action are stored as given, with no check for Nothing.
                MyBase.New
                ' Whatever reference arrives in row is what eventRow holds afterwards; because the
                ' parameter is ByVal, later reassignment of the caller's variable does not affect
                ' it.
                Me.eventRow = row
                ' Stored as the plain enum value; a combined value such as 18 (Add Or Change) is
                ' kept as 18 rather than split into separate actions.
                Me.eventAction = action
            End Sub
            
        End Class
        
    End Class
    
End Namespace
