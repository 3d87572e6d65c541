Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class spUpdateMstByEventIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Both arguments are stored as given, with no checks. A Nothing row or an unexpected
            ''' action value is accepted without error and only shows up when a handler reads Row or
            ''' Action. With Just My Code on, the debugger steps over members marked
            ''' DebuggerNonUserCode and does not break inside them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateMstByEventIDRow, ByVal action As DataRowAction)
                ' Runs the parameterless EventArgs constructor. EventArgs holds no data of its
                ' own, so everything a handler can learn comes from the two fields assigned next.
                MyBase.New
                ' The two assignments are independent and their order has no effect. Neither reads
                ' the other, and no handler can reach the object before the constructor returns.
                Me.eventRow = row
                ' An enum is a value type, so this copy keeps the action from the moment of
                ' construction even if the row's RowState moves on afterwards.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Row returns the same reference the constructor received, with no null check. When
            ''' Action is Delete, reading the row's current values throws
            ''' DeletedRowInaccessibleException, and only the Original version can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spUpdateMstByEventIDRow
                Get
                    ' To learn which versions can be read, a handler can check the row's RowState
                    ' or call HasVersion first. An Added row has a Current version but no
                    ' Original, and asking it for Original throws VersionNotFoundException.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' DataRowAction is a flags enum and nothing here checks the value, so whatever was
            ''' passed in comes back unchanged. That includes combined bits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Worked case: Select Case Action with Case DataRowAction.Change matches only
                    ' the value 2. A value of 10, which is Change (2) combined with Commit (8),
                    ' falls to Case Else, while (Action And DataRowAction.Change) <> 0 is True for
                    ' it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Unlike the class above, this one is not Partial, and its fields are private with no
        ''' setters. Row and Action therefore never change after construction, though the row's own
        ''' column values still can. Hand edits to this type are lost when the typed data set is
        ''' regenerated from its schema, so extra members belong in a separate partial file of
        ''' DsProGenBo.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexNavTwrrHst_BloombergAIMRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Declared as the typed row rather than DataRow, so a handler gets this table's column
            ''' properties with no cast. The field is not ReadOnly, yet only the constructor writes
            ''' it.
            ''' </summary>
            Private eventRow As pLorvoVexNavTwrrHst_BloombergAIMRow
            
            ''' <summary>
            ''' Before assignment its default would be 0, which is DataRowAction.Nothing. The
            ''' constructor always overwrites it with the caller's value.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Captures one row and one action as a pair. After it returns, the pair is reachable
            ''' only through the two read-only properties, which have no setters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexNavTwrrHst_BloombergAIMRow, ByVal action As DataRowAction)
                ' EventArgs offers only a parameterless constructor, so this explicit call does
                ' exactly what Visual Basic would do if the line were left out.
                MyBase.New
                ' The row is kept by reference, not copied. A handler that reads it later sees the
                ' row's values at read time, not at the time the event was raised.
                Me.eventRow = row
                ' Like the row, the action is taken as given, so a Nothing row paired with any
                ' action still builds an object without error.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The returned typed row can be passed wherever a DataRow is expected, since typed
            ''' rows derive from DataRow. Comparing it with Is tells whether two events concern the
            ''' very same row object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pLorvoVexNavTwrrHst_BloombergAIMRow
                Get
                    ' Under a Delete action, read columns through the row's Original version, or
                    ' the read throws.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A Commit action follows AcceptChanges on the row. Once that has run, the Original
            ''' version holds the same values as Current, so comparing them no longer reveals what
            ''' changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Compare with a single DataRowAction value, or test bits when a combination
                    ' such as ChangeCurrentAndOriginal may arrive.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Same contract as the class above: the row and action are fixed at construction and
        ''' passed through without checks.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The event object keeps a strong reference to this row, and a row refers to its
            ''' table. Storing the event in a long-lived list therefore keeps the row and its table
            ''' in memory.
            ''' </summary>
            Private eventRow As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
            
            ''' <summary>
            ''' Holds one of the DataRowAction members, or any integer cast to that type, since an
            ''' enum field accepts values outside its named members.
            ''' </summary>
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Nothing is validated here, so a row of the right type from any table is accepted.
            ''' The declared parameter type is the only guard, and it is enforced at the call site.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow, ByVal action As DataRowAction)
                MyBase.New
                ' ByVal copies only the reference, so this field and the caller's variable point
                ' at one row. Reassigning the caller's variable later does not affect this field.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Each read returns the same object, so a handler that edits the row's columns changes
            ''' the data in the table itself, not a private copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spGetMissOutMaturedCshHoldingToGenerateMaturityRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the value fixed in the constructor on every call. Reading it twice in one
            ''' handler always gives the same result, unlike the row's RowState, which can change
            ''' between reads.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Inherits EventArgs, so it fits the usual (sender, e) handler shape. A handler declared
        ''' with a plain EventArgs parameter can still receive it, but only a cast back to this type
        ''' exposes Row and Action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetBloombergIntegrationPositionRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' This class differs from its neighbours only in this row type. A change in behaviour
            ''' therefore has to be made in every such class or in the schema they are built from.
            ''' </summary>
            Private eventRow As sp_GetBloombergIntegrationPositionRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Neither argument is tested, so any filtering by action or row state belongs in the
            ''' handler that reads this object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetBloombergIntegrationPositionRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The value is kept exactly as passed. DataRowAction.ChangeCurrentAndOriginal is
                ' 64, a bit of its own, not Change (2) Or ChangeOriginal (32), which would be 34.
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_GetBloombergIntegrationPositionRow
                Get
                    ' Under ChangeOriginal only the row's Original version has been replaced, so
                    ' its Current values read the same as before the event.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' A handler interested in several actions can OR them into a mask. Add (16) Or
                    ' Change (2) gives 18, and (Action And 18) <> 0 is True for either action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Not marked NotInheritable, so it can be derived from. Its properties are not
        ''' Overridable, so a derived class cannot change what Row and Action return.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetMstDistinctByFundStockMasterIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Private, so code outside this class reads the row only through the Row property.
            ''' </summary>
            Private eventRow As sp_GetMstDistinctByFundStockMasterIDRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' There is no parameterless constructor, so every instance carries whatever row and
            ''' action the caller supplied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetMstDistinctByFundStockMasterIDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_GetMstDistinctByFundStockMasterIDRow
                Get
                    ' Nothing here guards against concurrent edits. A DataSet supports many
                    ' readers at once but not writes alongside them, so a handler on another
                    ' thread that reads this row while it is edited needs its own locking.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' DataRowAction.Nothing is 0, so a bit test such as (Action And X) <> 0 is
                    ' always False for it. Test it with Action = DataRowAction.Nothing instead.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Does not override Equals or GetHashCode, so two instances built from the same row and
        ''' action are unequal under Equals. A HashSet of events keeps both instead of merging them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_EodValMethod_MainRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_EodValMethod_MainRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Builds a fresh object on each call. Nothing is cached or reused, so every instance
            ''' holds only its own two fields.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_EodValMethod_MainRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_EodValMethod_MainRow
                Get
                    ' If the row has been removed from its table by the time a handler reads it,
                    ' its Table property returns Nothing and its RowState is Detached.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Returns the stored value, not the row's RowState, and the two can disagree.
                    ' For example, an action of Change may pair with a row that reads Modified, or
                    ' Unchanged after a later AcceptChanges.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' ToString is not overridden, so logging this object prints only its type name. Log Action
        ''' and the row's column values for useful output.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' The row type alone decides which columns a handler sees. The event adds no data of
            ''' its own beyond the action.
            ''' </summary>
            Private eventRow As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row object is shared with its table, so two events for successive changes to one
            ''' row point at the same object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
                Get
                    ' The row may be in any RowState. Added, Modified, Deleted, Unchanged and
                    ' Detached each allow a different set of versions to be read.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Worked case: Commit is 8 and Rollback is 4. The test (Action And
                    ' (DataRowAction.Commit Or DataRowAction.Rollback)) <> 0 therefore picks out 8
                    ' and 4 and no other single action value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Holds nothing but one reference and one enum value, so building and discarding instances
        ''' costs little. The work of handling the event lies in whatever the handler does with the
        ''' row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexDailyTrialBalanceMstRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As LorvoVexDailyTrialBalanceMstRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' By the end both fields hold the caller's values, and no later step is needed before
            ''' handlers may read them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexDailyTrialBalanceMstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexDailyTrialBalanceMstRow
                Get
                    ' After AcceptChanges removes a deleted row, even its Original version is
                    ' gone, and reading any column throws RowNotInTableException. Copy needed
                    ' values out while RowState is still Deleted.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' With Add (16) the row is new and has no Original version, so a handler
                    ' tracking differences has to treat every column as changed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' This class and its neighbours share the same two-field layout with Row and Action, so a
        ''' handler written for one event type reads almost unchanged for another.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The parameter type also admits subclasses of this row type. Row still exposes such a
            ''' row through the declared type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pLorvoVexPositionMstHstSelectByMaturityDateCashProposeDealRow
                Get
                    ' The returned row accepts DataRow methods such as BeginEdit or RejectChanges
                    ' directly, and these act on the live row in its table.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Example: ChangeOriginal is 32, so (Action And DataRowAction.Change) is 0
                    ' under it. A handler that tests only the Change bit therefore skips
                    ' original-only updates.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Has no methods beyond the constructor and the two property getters, so everything a
        ''' subscriber receives is in those two values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnProcessRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As spFOAAATrnProcessRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The action is passed ByVal as a value type, so later changes to the caller's
            ''' variable never reach this object.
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
            Public ReadOnly Property Row As spFOAAATrnProcessRow
                Get
                    ' Once an edit has completed, a row that had been accepted reads Modified. A
                    ' row edited before its first AcceptChanges still reads Added.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Values such as CType(99, DataRowAction) come back unchanged. A Case Else
                    ' branch in a Select Case on Action is the place to notice them.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Instances only hold data; nothing here raises an event, subscribes, or keeps handlers.
        ''' The code that creates them decides when handlers see them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvLorvoVexPositionTrnGetFWDTrnListRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As pvLorvoVexPositionTrnGetFWDTrnListRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The row is not asked for its state here, so a row that is already Detached when
            ''' passed in is stored the same as an attached one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvLorvoVexPositionTrnGetFWDTrnListRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pvLorvoVexPositionTrnGetFWDTrnListRow
                Get
                    ' A handler that edits or deletes this row acts on the shared row, so other
                    ' handlers that receive the same event object see the edit.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Only the members carry DebuggerNonUserCode, not the class. The debugger skips the
        ''' constructor and getters but still steps into handlers that read them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnProcessMJRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As spFOAAATrnProcessMJRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Two instances built from the same arguments share one row object, so a change made
            ''' through one Row property is visible through the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnProcessMJRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spFOAAATrnProcessMJRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Rollback (4) reports that changes were discarded. Once the rollback has
                    ' completed, a row that was Modified has Current values matching its Original
                    ' ones again.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' When one handler serves several event types, TypeOf e Is this class tells it which
        ''' table's row is being reported.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spXenosFWDMaturityReconRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As spXenosFWDMaturityReconRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' No copy of the row's values is taken, so building an instance costs the same however
            ''' many columns the row has.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spXenosFWDMaturityReconRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spXenosFWDMaturityReconRow
                Get
                    ' While the row is still attached, Row.Table gives the owning table, for a
                    ' handler that needs to look at other rows.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' A handler usually needs both values together: Action says what happened and Row says to
        ''' which record. Neither alone identifies the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAPHMTempTrnRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As BoAAAPHMTempTrnRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Performs only the base call and two assignments, so it cannot fail for any argument
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAPHMTempTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As BoAAAPHMTempTrnRow
                Get
                    ' HasErrors and RowError on the returned row report errors set elsewhere; this
                    ' class neither reads nor sets them.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' A stored instance pairs an action frozen at construction with a row that keeps changing.
        ''' When read much later, the two may no longer agree.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexNavTwrrHstRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As LorvoVexNavTwrrHstRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Either argument may come from any caller, so handlers should not assume the row is
            ''' attached to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexNavTwrrHstRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As LorvoVexNavTwrrHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Delete is 1, the lowest bit, so for a plain delete Action =
                    ' DataRowAction.Delete and (Action And DataRowAction.Delete) <> 0 give the
                    ' same answer.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Properties are ReadOnly and fields private, so one handler cannot swap the row or action
        ''' seen by later handlers of the same instance.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spUpdateTrnDefLCDNCDMatDateRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As spUpdateTrnDefLCDNCDMatDateRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' Allocates nothing besides the instance itself, so building one per change stays
            ''' light even when many rows change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spUpdateTrnDefLCDNCDMatDateRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spUpdateTrnDefLCDNCDMatDateRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Has no Dispose and owns no resources. Dropping all references is enough to release it,
        ''' though the row it points at stays with its table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BoHoldingCheckRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_BoHoldingCheckRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BoHoldingCheckRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_BoHoldingCheckRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Reading Action never touches the row, so it stays valid even when the row is
                    ' Detached or deleted and its columns can no longer be read.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As pv_LorvoVexPositionTrnSelectUnSettleTrnRow
                Get
                    ' Nullable columns may hold DBNull. Reading such a column through its typed
                    ' property throws StrongTypingException unless the handler checks for null
                    ' first.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Row and Action have no setters and are not Overridable, so every handler of one instance
        ''' sees the same two values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spFOAAATrnBatchProcessEQTAvgRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As spFOAAATrnBatchProcessEQTAvgRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spFOAAATrnBatchProcessEQTAvgRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As spFOAAATrnBatchProcessEQTAvgRow
                Get
                    ' To undo the reported change, a handler can call RejectChanges on this row.
                    ' That returns it to its Original values, or removes it from the table if it
                    ' was Added.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranCshRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_BBG_ZALRORENTranCshRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BBG_ZALRORENTranCshRow, ByVal action As DataRowAction)
                MyBase.New
                ' The row is not checked against the action, so an Add paired with a row that is
                ' already Deleted is stored as given. Handlers that branch on Action should still
                ' check RowState.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_BBG_ZALRORENTranCshRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Action.ToString gives member names, such as "Change", and for the combined
                    ' value 10 it gives "Change, Commit", because the type is a flags enum.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CYSATIX_DailyPositionRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_CYSATIX_DailyPositionRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CYSATIX_DailyPositionRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_CYSATIX_DailyPositionRow
                Get
                    ' Except under Delete, ItemArray on the returned row gives all Current column
                    ' values as an object array in column order, a quick way to log the whole row.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_RENNOTIA_DailyTransactionRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_RENNOTIA_DailyTransactionRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_RENNOTIA_DailyTransactionRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_RENNOTIA_DailyTransactionRow
                Get
                    ' Row.Table.TableName names the table the change belongs to, which helps when
                    ' one method handles several of these event types through a common DataRow
                    ' variable.
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' Add, Change and Delete describe edits, while Commit and Rollback come from
                    ' AcceptChanges and RejectChanges. A handler that only cares about edits can
                    ' return early on 8 or 4.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_BBG_ZALRORENTranBndEqtCisRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As sp_BBG_ZALRORENTranBndEqtCisRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_BBG_ZALRORENTranBndEqtCisRow, ByVal action As DataRowAction)
                ' Only the declared parameter types check the arguments, so a row of another
                ' table's type is refused at the call site and everything else is stored as given.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row As sp_BBG_ZALRORENTranBndEqtCisRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action As DataRowAction
                Get
                    ' The getter does no work beyond returning the field, so reading Action
                    ' repeatedly, in a loop or in several handlers, always gives the same value at
                    ' no extra cost.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
    
End Namespace
