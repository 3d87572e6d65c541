Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOSystem
        
        ''' <summary>
        ''' Handlers of this delegate receive the raising object as sender, typed as Object so it
        ''' must be cast, and the dsCALSAVOSystem row-change argument as e. The delegate is nested
        ''' in dsCALSAVOSystem, so outside code names it through that class. A Sub can be attached
        ''' only if its parameter list matches this one exactly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAPHMSettleLegCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAPHMSettleLegCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Attached handlers form a multicast list that runs in attach order. An exception from any
        ''' handler ends the call before the remaining handlers run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexChargesChartRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexChargesChartRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexChargesCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexChargesCodeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexDiminutionPctTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexDiminutionPctTrnRowChangeEvent)
        
        ''' <summary>
        ''' This handler type takes LorvoVexRollPendingListRowChangeEvent as e, while the View
        ''' variant below takes a different class. A Sub written for one therefore cannot be
        ''' attached to an event of the other, even though both argument classes expose Row and
        ''' Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexRollPendingListRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexRollPendingListRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexRollPendingListViewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexRollPendingListViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOInvestmentTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOInvestmentTypeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIONotificationRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIONotificationRowChangeEvent)
        
        ''' <summary>
        ''' The underscore inside this name is part of the identifier. It must be kept as it is in
        ''' AddHandler statements, Handles clauses and any reference to the argument class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIONotification_FunctionRolePdfRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIONotification_UserListRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIONotification_UserListRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOProductTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOProductTypeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTranMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTranMethodCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTransactionCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTransactionCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOValuationMethodCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The delegate carries no information about which event fired. A single handler shared by
        ''' several events of this type must tell them apart by casting sender.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAPHMSettLegSelectByCPCodeRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAPHMSettLegSelectByCPCodeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOProductTypeCalsavoLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOProductTypeCalsavoLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOTransactionCalsavoCorpLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIOTransactionCalsavoListRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIOTransactionCalsavoListRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetTranInvTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetTranInvTypeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetTranValMethodRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetTranValMethodRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSelectRollPendingListRowChangeEventHandler(ByVal sender As Object, ByVal e As spSelectRollPendingListRowChangeEvent)
        
        ''' <summary>
        ''' e is a class instance passed ByVal, so every handler attached to one raise receives the
        ''' same argument object. They all read the same row and the same action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_DynamicSQLRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_DynamicSQLRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_LorvoVexRollPendingListRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_LorvoVexRollPendingListRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with LorvoVexRollPendingListRowChangeEventHandler and carries one
        ''' LorvoVexRollPendingListRow plus the DataRowAction applied to it. As an EventArgs
        ''' subclass, it can also be handed to code that accepts any EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexRollPendingListRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row this event concerns. Only the constructor assigns it, so every read of Row
            ''' during the object's life returns the same reference.
            ''' </summary>
            Private eventRow As LorvoVexRollPendingListRow
            
            ''' <summary>
            ''' The change kind recorded for eventRow. Because DataRowAction is a flags enum, this
            ''' can be a single member or a combination such as Add Or Commit, which is 16 + 8 = 24.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores its arguments without validation. Nothing is accepted as row and Row then
            ''' returns Nothing, so a handler that dereferences Row must allow for that case.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexRollPendingListRow, ByVal action As Global.System.Data.DataRowAction)
                ' Calls the parameterless EventArgs constructor first. The two assignments below
                ' then complete the object, and no other member of this class writes these fields.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only, so a handler cannot swap the row that handlers later in the same
            ''' invocation list will see. It can still act on the row object itself through that
            ''' object's own members.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexRollPendingListRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A test written as Action = DataRowAction.Delete matches only the exact value 1. The
            ''' form (Action And DataRowAction.Delete) &lt;&gt; 0 also matches a combined value such
            ''' as 3, which is Delete plus Change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Pairs with LorvoVexRollPendingListViewRowChangeEventHandler. It has the same shape as
        ''' the class above but wraps a distinct row type, so the two classes cannot stand in for
        ''' each other as event arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class LorvoVexRollPendingListViewRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Fixed at construction to whatever LorvoVexRollPendingListViewRow was passed in,
            ''' including Nothing.
            ''' </summary>
            Private eventRow As LorvoVexRollPendingListViewRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Takes both values exactly as given. An action of DataRowAction.Nothing (0) is stored
            ''' just like any named member, so a handler may receive an Action that matches no
            ''' single change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As LorvoVexRollPendingListViewRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes a debugger with Just My Code enabled step over
            ''' this getter instead of into it. Breakpoints for row-change logic belong in the
            ''' handlers, not here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As LorvoVexRollPendingListViewRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the stored flags value with no mapping or normalisation. A combined value
            ''' reaches handlers exactly as the constructor received it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument class for aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler. It keeps
        ''' the affected row and the action in two private fields and exposes them only through
        ''' read-only properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIONotification_FunctionRolePdfRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIONotification_FunctionRolePdfRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither argument is checked. A combined action such as DataRowAction.Add Or
            ''' DataRowAction.Commit is stored as 24 and reported back as 24.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Gives handlers the row passed to the constructor, or Nothing if Nothing was passed,
            ''' since no default is substituted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIONotification_FunctionRolePdfRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' A Select Case on this value matches only exact members. A combined value such as 24
            ''' falls through every single-member Case unless an Else branch or a bitwise test
            ''' handles it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument class for aaDORDAVIONotification_UserListRowChangeEventHandler. It does not
        ''' override Equals, so two instances built from the same row and action are unequal under
        ''' the inherited reference comparison.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIONotification_UserListRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIONotification_UserListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Assigns each field once. After that the object only reports these values back
            ''' through Row and Action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIONotification_UserListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The getter does nothing beyond returning the field. It can be read repeatedly by
            ''' each handler and always yields the same reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIONotification_UserListRow
                Get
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
        
        ''' <summary>
        ''' Argument class for aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler. It is filled
        ''' once by its constructor and read afterwards through Row and Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIOValuationMethodCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaDORDAVIOValuationMethodCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' ChangeOriginal (32) and ChangeCurrentAndOriginal (64) are accepted here as readily
            ''' as Add (16) or Delete (1). Each handler has to filter for the actions it cares
            ''' about.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIOValuationMethodCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIOValuationMethodCalsavoRow
                Get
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
        
        ''' <summary>
        ''' Argument class for spGetTranInvTypeRowChangeEventHandler, holding one
        ''' spGetTranInvTypeRow and its DataRowAction for the duration of a raise.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetTranInvTypeRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As spGetTranInvTypeRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No guard against Nothing or an unnamed action value. What the caller passes is
            ''' exactly what handlers later read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetTranInvTypeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetTranInvTypeRow
                Get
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
        
        ''' <summary>
        ''' Argument class for spGetTranValMethodRowChangeEventHandler. Apart from its row type, it
        ''' has the same construction and read-only access as the other argument classes in this
        ''' file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetTranValMethodRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As spGetTranValMethodRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetTranValMethodRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetTranValMethodRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Rollback is 4 and Commit is 8. A handler that must react to either can test (Action
            ''' And (DataRowAction.Rollback Or DataRowAction.Commit)) &lt;&gt; 0, which checks
            ''' against 12.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Argument class for spSelectRollPendingListRowChangeEventHandler. Its row type differs
        ''' from LorvoVexRollPendingListRow, so handlers for the two list events are not
        ''' interchangeable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spSelectRollPendingListRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As spSelectRollPendingListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row reference and action unchanged, with the same lack of validation as
            ''' every other constructor in this file.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spSelectRollPendingListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spSelectRollPendingListRow
                Get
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
        
        ''' <summary>
        ''' Argument class for sp_LorvoVexRollPendingListRowChangeEventHandler. The sp_ prefix is
        ''' part of the name and distinguishes it from LorvoVexRollPendingListRowChangeEvent, which
        ''' wraps a different row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_LorvoVexRollPendingListRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As sp_LorvoVexRollPendingListRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Because the fields are assigned only here, a handler that keeps this object after
            ''' the event returns still sees the row reference and action from the moment of
            ''' construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_LorvoVexRollPendingListRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_LorvoVexRollPendingListRow
                Get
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
        
        Partial Public Class aaDORDAVIONotificationRowChangeEvent
            
            ''' <summary>
            ''' The constructor of aaDORDAVIONotificationRowChangeEvent stores row and action in
            ''' eventRow and eventAction, which Row and Action then return. It validates neither, so
            ''' Nothing and combined flag values pass through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIONotificationRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the base constructor before the fields are assigned.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns eventRow exactly as stored, so handlers of
            ''' aaDORDAVIONotificationRowChangeEventHandler get the row given at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIONotificationRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns eventAction as stored. Use a bitwise And test when combined values such as 3
            ''' (Delete plus Change) must also match a single flag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
