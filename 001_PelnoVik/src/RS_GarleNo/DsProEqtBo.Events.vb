Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        
        ''' <summary>
        ''' Each delegate below pairs a sender typed Object with the argument class of the same row
        ''' name. A handler subscribed through one of them reads e.Row as that typed row and
        ''' e.Action as a DataRowAction, and returns nothing to the raiser.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtCDSPositionHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtCDSPositionHstRowChangeEvent)
        
        ''' <summary>
        ''' Hst and Mst rows get separate delegates. A handler written for one argument class cannot
        ''' be attached through the other, even though both expose the same Row and Action members.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtCDSPositionMstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtCDSPositionMstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtDivVoucherTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtDivVoucherTrnRowChangeEvent)
        
        ''' <summary>
        ''' Paired with BoEqtEvtDecTmpRowChangeEvent below, so e.Row arrives as a BoEqtEvtDecTmpRow
        ''' with no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDecTmpRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDecTmpRowChangeEvent)
        
        ''' <summary>
        ''' Handlers attached here get the manual declaration row, whose typed columns, including
        ''' the ExDate and PayDate dates, are defined at the end of this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDeclareManualTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDeclareManualTrnRowChangeEvent)
        
        ''' <summary>
        ''' Separate from the manual variant above. The two row types are distinct classes, so their
        ''' handlers are not interchangeable unless written against EventArgs and cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDeclareTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDeclareTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub DBProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As DBProcessRowChangeEvent)
        
        ''' <summary>
        ''' Handlers get an InvEventLookupRow, whose two string columns are read through the typed
        ''' properties defined below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub InvEventLookupRowChangeEventHandler(ByVal sender As Object, ByVal e As InvEventLookupRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexInvEventTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexInvEventTrnRowChangeEvent)
        
        ''' <summary>
        ''' Through VB relaxed delegate conversion, one handler declared as (Object, EventArgs) can
        ''' serve this delegate and any other here, at the cost of casting e itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaEQTHandlingFeeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaEQTHandlingFeeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaEqtBonusFreezeUnitTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As aaEqtBonusFreezeUnitTrnRowChangeEvent)
        
        ''' <summary>
        ''' The Lookup and SelectStatus rows each have their own delegate and argument class,
        ''' defined below, even though both argument classes are built the same way.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoEqtEvtDeclareTrnLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent)
        
        ''' <summary>
        ''' Its argument class below wraps a pvaaEqtBonusFreezeUnitTrnViewRow, a different type from
        ''' the aaEqtBonusFreezeUnitTrnRow carried by the delegate above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent)
        
        ''' <summary>
        ''' Handlers attached here receive an spGetCorpEvtSplitDataRow. Like every delegate in this
        ''' list it is a Sub, so a handler passes nothing back except through the row it was given.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetCorpEvtSplitDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetCorpEvtSplitDataRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoEqtEvtDecTmpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the row given to the constructor. With no setter anywhere, the reference is
            ''' fixed once the argument exists.
            ''' </summary>
            Private eventRow As BoEqtEvtDecTmpRow
            
            ''' <summary>
            ''' The DataRowAction given at construction, for example DataRowAction.Add for a newly
            ''' added row. It is stored, not computed from the row's state.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Copies both arguments into the fields unchecked. New
            ''' BoEqtEvtDecTmpRowChangeEvent(Nothing, DataRowAction.Add) succeeds and yields Row =
            ''' Nothing and Action = Add.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoEqtEvtDecTmpRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoEqtEvtDecTmpRow
                Get
                    ' Returns the same object that was passed in, so a handler's edits through
                    ' e.Row affect the row itself, and its table if it belongs to one.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Reports the stored action only. If the row is edited again after the
                    ' argument was built, this value does not follow it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoEqtEvtDeclareManualTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed to the manual declaration row, so e.Row exposes ExDate, PayDate and the other
            ''' typed columns defined at the end of this file.
            ''' </summary>
            Private eventRow As BoEqtEvtDeclareManualTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: New BoEqtEvtDeclareManualTrnRowChangeEvent(r, DataRowAction.Delete) stores
            ''' r and Delete. Nothing here checks that the action fits the row's current RowState.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoEqtEvtDeclareManualTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoEqtEvtDeclareManualTrnRow
                Get
                    ' When Action is Delete, reading a deleted row's current values, such as its
                    ' ExDate property, throws DeletedRowInaccessibleException. A handler needs the
                    ' Original row version in that case.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only and fixed at construction, so every handler invoked with the same
                    ' argument object sees the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoEqtEvtDeclareTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Distinct from the manual variant's row type. Code that handles both must take each
            ''' argument class separately or go through EventArgs.
            ''' </summary>
            Private eventRow As BoEqtEvtDeclareTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores row and action as received. With Option Strict Off, a caller may pass an
            ''' Integer for action and VB converts it to DataRowAction implicitly; the field still
            ''' ends up holding an enum value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoEqtEvtDeclareTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoEqtEvtDeclareTrnRow
                Get
                    ' Returns the typed row, so a handler needs no CType from DataRow to reach its
                    ' columns.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The DataRowAction stored at construction. Values such as Commit or Rollback
                    ' come through unchanged if the raiser passed them.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class InvEventLookupRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The lookup row this argument reports on. Its qEventGroupID and EventGrpName are read
            ''' through the row class defined below.
            ''' </summary>
            Private eventRow As InvEventLookupRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: after New InvEventLookupRowChangeEvent(r, DataRowAction.Change), Row gives
            ''' r and Action gives Change for as long as the argument lives.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As InvEventLookupRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As InvEventLookupRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Fixed at construction, so reading it repeatedly always gives the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexInvEventTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' A reference to the transaction row being reported, not a copy of its values.
            ''' </summary>
            Private eventRow As LorvoVexInvEventTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Only the reference is stored and no values are copied. Row therefore reflects
            ''' whatever the row holds when the handler reads it, not its state at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexInvEventTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexInvEventTrnRow
                Get
                    ' Hands back that live reference, so values read through it are current at
                    ' read time.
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
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaEQTHandlingFeeCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed to aaEQTHandlingFeeCalsavoRow, so this argument cannot carry a row of any
            ''' other table.
            ''' </summary>
            Private eventRow As aaEQTHandlingFeeCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both fields are assigned after the base EventArgs constructor runs, and nothing
            ''' assigns them again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaEQTHandlingFeeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaEQTHandlingFeeCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action exactly as given. The class neither derives it from nor
                    ' checks it against the row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoEqtEvtDeclareTrnLookUpRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As pBoEqtEvtDeclareTrnLookUpRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' An uninitialized DataRowAction variable passed here holds DataRowAction.Nothing, the
            ''' enum's zero member, and is stored like any other value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoEqtEvtDeclareTrnLookUpRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoEqtEvtDeclareTrnLookUpRow
                Get
                    ' Returns the lookup row as given, typed so its columns are reachable without
                    ' a cast.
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
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the status row for the lifetime of the argument. No member replaces it after
            ''' construction.
            ''' </summary>
            Private eventRow As pBoEqtEvtDeclareTrnSelectStatusRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: New pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent(r, DataRowAction.Add)
            ''' yields Row = r and Action = Add on every later read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoEqtEvtDeclareTrnSelectStatusRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoEqtEvtDeclareTrnSelectStatusRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The action stays as constructed even if the row's RowState changes
                    ' afterwards.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed to the view row, not to aaEqtBonusFreezeUnitTrnRow. The two are separate
            ''' classes, so one cannot be stored here in place of the other.
            ''' </summary>
            Private eventRow As pvaaEqtBonusFreezeUnitTrnViewRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Assigns the row and action exactly once, with no null or range checks.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pvaaEqtBonusFreezeUnitTrnViewRow
                Get
                    ' The same reference given to the constructor, so edits through it change that
                    ' row.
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
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetCorpEvtSplitDataRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The split-data row being reported, held by reference for the argument's lifetime.
            ''' </summary>
            Private eventRow As spGetCorpEvtSplitDataRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Like every argument class in this file, it only records its two inputs and performs
            ''' no work of its own.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetCorpEvtSplitDataRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetCorpEvtSplitDataRow
                Get
                    ' Returns the typed row, so a handler reads its columns through typed
                    ' properties rather than DataRow indexers.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The stored DataRowAction. A handler can compare it, for example e.Action =
                    ' DataRowAction.Change, to pick what to do.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class InvEventLookupRow
            Inherits Global.System.Data.DataRow
        
            ''' <summary>
            ''' Typed table cached once by the constructor. Every property below gets its DataColumn
            ''' from it, so no column is looked up by name on each access.
            ''' </summary>
            Private tableInvEventLookup As InvEventLookupDataTable
        
            ''' <summary>
            ''' A DataRowBuilder is supplied only by the framework when a DataTable creates a row.
            ''' Rows of this type therefore come from their table rather than from New in outside
            ''' code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to the table carried by the builder, which is
                ' why Me.Table is usable on the next line.
                MyBase.New(rb)
                ' Casts that table to InvEventLookupDataTable. If the builder came from a table of
                ' another type, CType throws InvalidCastException and construction fails.
                Me.tableInvEventLookup = CType(Me.Table,InvEventLookupDataTable)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventGroupID() As String
                Get
                    ' CType of a DBNull.Value cell to String throws InvalidCastException. Test a
                    ' null qEventGroupID with IsNull on the column before reading this property.
                    Return CType(Me(Me.tableInvEventLookup.qEventGroupIDColumn),String)
                End Get
                Set
                    ' Writing through the row indexer lets the DataColumn convert and validate the
                    ' value and raises the table's ColumnChanging and ColumnChanged events. For a
                    ' row in a table outside BeginEdit/EndEdit, it also raises RowChanging and
                    ' RowChanged with DataRowAction.Change.
                    Me(Me.tableInvEventLookup.qEventGroupIDColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EventGrpName() As String
                Get
                    ' Throws InvalidCastException on a DBNull.Value cell rather than returning
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tableInvEventLookup.EventGrpNameColumn),String)
                End Get
                Set
                    ' A value the column cannot accept, such as one that fails conversion to the
                    ' column's DataType or exceeds a set MaxLength, makes the indexer throw before
                    ' the change is kept.
                    Me(Me.tableInvEventLookup.EventGrpNameColumn) = value
                End Set
            End Property
        End Class
    
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class BoEqtEvtDeclareManualTrnRow
            Inherits Global.System.Data.DataRow
        
            ''' <summary>
            ''' Same caching as in InvEventLookupRow. All nine properties of this row read and write
            ''' through this one table reference.
            ''' </summary>
            Private tableBoEqtEvtDeclareManualTrn As BoEqtEvtDeclareManualTrnDataTable
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder's table is not a
                ' BoEqtEvtDeclareManualTrnDataTable, so such a row cannot exist attached to
                ' another table type.
                Me.tableBoEqtEvtDeclareManualTrn = CType(Me.Table,BoEqtEvtDeclareManualTrnDataTable)
            End Sub
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEvtID() As String
                Get
                    ' Like every getter here, it has no IsNull guard. A DBNull.Value cell throws
                    ' InvalidCastException instead of returning Nothing.
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.qEvtIDColumn),String)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.qEvtIDColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.qStockCodeColumn) = value
                End Set
            End Property
        
            ''' <summary>
            ''' Date is a value type, so this getter can never return Nothing. A DBNull.Value cell
            ''' makes CType throw InvalidCastException instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExDate() As Date
                Get
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.ExDateColumn),Date)
                End Get
                Set
                    ' Boxes the Date into the row. This class never compares ExDate with PayDate,
                    ' so no order between them is enforced here.
                    Me(Me.tableBoEqtEvtDeclareManualTrn.ExDateColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    ' Converts only its own cell. A null PayDate throws even when ExDate holds a
                    ' value.
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.PayDateColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.DescriptionColumn) = value
                End Set
            End Property
        
            ''' <summary>
            ''' Typed Integer rather than Boolean, so code testing it compares numbers, for example
            ''' ManualFlag &lt;&gt; 0. It never gets True or False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ManualFlag() As Integer
                Get
                    ' A DBNull.Value cell throws InvalidCastException here too. Only Nothing
                    ' converts to 0 under CType, and DBNull.Value is not Nothing.
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.ManualFlagColumn),Integer)
                End Get
                Set
                    ' With Option Strict Off, a caller passing a String such as "1" has it
                    ' converted to 1 by VB before the indexer sees it. A non-numeric string throws
                    ' InvalidCastException at the call.
                    Me(Me.tableBoEqtEvtDeclareManualTrn.ManualFlagColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UploadDate() As Date
                Get
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.UploadDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.UploadDateColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate and UploadDate are separate columns. Reading one never falls back
                    ' to the other when it is null.
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInDateColumn) = value
                End Set
            End Property
        
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInByColumn),String)
                End Get
                Set
                    ' The String is stored as given, with no trimming or length check here. Any
                    ' MaxLength or null rule is enforced by the DataColumn when the indexer writes
                    ' it.
                    Me(Me.tableBoEqtEvtDeclareManualTrn.KeyInByColumn) = value
                End Set
            End Property
        End Class
    End Class
End Namespace
