Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        
        ''' <summary>
        ''' Handler signature for row-change notifications about a BoAAAACAssetUnitHoldingHstRow:
        ''' the sender is typed as Object and the second argument carries the row and its
        ''' DataRowAction. This is the standard .NET (sender, e) shape, so any Sub with a matching
        ''' parameter list can be attached with AddHandler or Handles.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACAssetUnitHoldingHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACAssetUnitHoldingHstRowChangeEvent)
        
        ''' <summary>
        ''' Same two-argument shape as the delegate above, but e is a
        ''' BoAAAACFundPoolAssignedRowChangeEvent, so the compiler rejects a handler written for a
        ''' different row's event args.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACFundPoolAssignedRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACFundPoolAssignedRowChangeEvent)
        
        ''' <summary>
        ''' Handler type whose e argument exposes a BoAAAACFundStrategyRow and the action applied to
        ''' it; the sender stays untyped, so a handler must cast it before using it as anything more
        ''' specific.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACFundStrategyRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACFundStrategyRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for BoAAAACPoolDataTrnRow notifications; each row type here has its own
        ''' delegate and event-args pair because the args classes are not generic.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACPoolDataTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACPoolDataTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature paired with BoAAAACPoolPriceCalsavoRowChangeEvent; it returns nothing,
        ''' so a handler can only react to the change and cannot hand a value back through the
        ''' delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACPoolPriceCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACPoolPriceCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate bound to BoAAAACUnitPricingTrnRowChangeEvent, which exposes the affected
        ''' BoAAAACUnitPricingTrnRow through its Row property.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAACUnitPricingTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAACUnitPricingTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for aaAAAACFundCalsavoRow changes; the lower-case prefix is part of the
        ''' type name and must match exactly when the delegate is referenced.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaAAAACFundCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaAAAACFundCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for change notifications carrying a pBoAAAACFundPoolAssignedGroupByPoolIDRow,
        ''' following the same sender-plus-args pattern as every other delegate in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature whose e argument is a pBoAAAACPricingTrnMainRecRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAACPricingTrnMainRecRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAACPricingTrnMainRecRowChangeEvent)
        
        ''' <summary>
        ''' Delegate paired with pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent; renaming
        ''' the row type means renaming this delegate, its args class and the args constructor
        ''' parameter together.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent)
        
        ''' <summary>
        ''' Handler type for pBoAAAACUnitPricingTrnSelectNAVNStrategyRow changes, with the same
        ''' parameter order (sender first, args second) as the delegates above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent)
        
        ''' <summary>
        ''' Delegate for sp_CalcACPoolPriceRow notifications; a handler attached with this type
        ''' receives an sp_CalcACPoolPriceRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CalcACPoolPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CalcACPoolPriceRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for sp_GetACPoolDetailsRow changes; the e argument exposes both the
        ''' row and the action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetACPoolDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetACPoolDetailsRowChangeEvent)
        
        ''' <summary>
        ''' Delegate paired with sp_GetUFundGAVRowChangeEvent, the last args class in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetUFundGAVRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetUFundGAVRowChangeEvent)
        
        ''' <summary>
        ''' Event arguments pairing one BoAAAACAssetUnitHoldingHstRow with the DataRowAction that
        ''' describes what happened to it. An instance is passed as e to the matching handler
        ''' delegate above, and inheriting EventArgs lets it be used anywhere the usual event
        ''' pattern expects an EventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACAssetUnitHoldingHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Set once in the constructor and written by no other member of this class, so Row
            ''' returns the same reference for the whole life of the args object.
            ''' </summary>
            Private eventRow As BoAAAACAssetUnitHoldingHstRow
            
            ''' <summary>
            ''' DataRowAction is the System.Data flags enumeration (Nothing 0, Delete 1, Change 2,
            ''' Rollback 4, Commit 8, Add 16, ChangeOriginal 32, ChangeCurrentAndOriginal 64), so a
            ''' handler should test bits rather than compare for equality. For example, with Action
            ''' = Commit (8), the test 8 And Change(2) gives 0, so the change branch is skipped.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments exactly as given with no validation: a Nothing row is accepted
            ''' here and is later returned unchanged by Row, so handlers that dereference Row depend
            ''' on the caller passing a real row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACAssetUnitHoldingHstRow, ByVal action As Global.System.Data.DataRowAction)
                ' The EventArgs base constructor runs first, before the two fields are assigned.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored reference directly; DebuggerNonUserCode makes the debugger step
            ''' over this accessor when Just My Code is enabled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACAssetUnitHoldingHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only, so a handler cannot change the reported action; the args object describes
            ''' one change and nothing else.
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
        ''' Carries a BoAAAACFundPoolAssignedRow and the DataRowAction applied to it to handlers of
        ''' BoAAAACFundPoolAssignedRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACFundPoolAssignedRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the affected row; it is private and has no setter, so only the constructor
            ''' decides which row the handler sees.
            ''' </summary>
            Private eventRow As BoAAAACFundPoolAssignedRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts the row and action unchecked; passing DataRowAction.Nothing (0) produces
            ''' args whose action has no bits set, which bit tests against any other member will
            ''' report as false.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACFundPoolAssignedRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACFundPoolAssignedRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the action flags recorded at construction, for example Add (16) for a newly
            ''' added row or Delete (1) for a removal.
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
        ''' Args class for BoAAAACFundStrategyRow changes; its construction and read-only access
        ''' follow the same pattern as the classes above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACFundStrategyRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Typed reference to the changed row, letting handlers reach the row's own members
            ''' without a cast.
            ''' </summary>
            Private eventRow As BoAAAACFundStrategyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records both values in field order, row first and then action, after the base
            ''' EventArgs constructor has run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACFundStrategyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACFundStrategyRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the recorded DataRowAction; combined values such as ChangeCurrentAndOriginal
            ''' (64) are separate bits, distinct from Change (2).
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
        ''' Carries a BoAAAACPoolDataTrnRow and its DataRowAction to handlers declared with
        ''' BoAAAACPoolDataTrnRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACPoolDataTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As BoAAAACPoolDataTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No null or range checks: any row reference and any DataRowAction value, including
            ''' combined flags, is stored as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACPoolDataTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Gives handlers the same row object the constructor received, not a fresh lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACPoolDataTrnRow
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
        ''' Args for BoAAAACPoolPriceCalsavoRow notifications: one row and one action fixed at
        ''' construction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACPoolPriceCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Written only by the constructor; because the field is not declared ReadOnly, a
            ''' member added later inside this class could still overwrite it.
            ''' </summary>
            Private eventRow As BoAAAACPoolPriceCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACPoolPriceCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only access to the stored row; a handler that changes values on this row is
            ''' acting on that same object, not on a snapshot.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACPoolPriceCalsavoRow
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
        ''' Event arguments for BoAAAACUnitPricingTrnRow changes, consumed through
        ''' BoAAAACUnitPricingTrnRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoAAAACUnitPricingTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As BoAAAACUnitPricingTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Captures the row and the action; both stay fixed for as long as the args object is
            ''' referenced.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoAAAACUnitPricingTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoAAAACUnitPricingTrnRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' For example, a Rollback value (4) lets a handler tell a reverted change apart from a
            ''' committed one (8) by testing the matching bit.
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
        ''' Carries an aaAAAACFundCalsavoRow and its DataRowAction; structurally the same as the
        ''' other args classes, differing only in the row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaAAAACFundCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As aaAAAACFundCalsavoRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both parameters are stored without transformation, so Row and Action read back
            ''' exactly what was passed here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaAAAACFundCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored aaAAAACFundCalsavoRow, typed so handlers need no cast from
            ''' DataRow or Object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaAAAACFundCalsavoRow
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
        ''' Args for pBoAAAACFundPoolAssignedGroupByPoolIDRow changes, delivered through the
        ''' delegate of the matching name.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAACFundPoolAssignedGroupByPoolIDRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As pBoAAAACFundPoolAssignedGroupByPoolIDRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The row parameter's type restricts construction to this one row class; a row of
            ''' another type will not compile here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAACFundPoolAssignedGroupByPoolIDRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAACFundPoolAssignedGroupByPoolIDRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Action is independent of Row: an args object may pair any row with any flag
            ''' combination the caller supplied.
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
        ''' Pairs a pBoAAAACPricingTrnMainRecRow with the action applied to it for handlers of
        ''' pBoAAAACPricingTrnMainRecRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAACPricingTrnMainRecRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As pBoAAAACPricingTrnMainRecRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Unvalidated capture of row and action, in the same order as the constructor
            ''' parameters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAACPricingTrnMainRecRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Hands back the row reference captured at construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAACPricingTrnMainRecRow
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
        ''' Event arguments for pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow changes; there is one
        ''' args class per row type because none of them is generic.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAACUnitPricingTrnSelectACTrnNStrategyRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores the row and action as given; callers decide which DataRowAction bits to set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAACUnitPricingTrnSelectACTrnNStrategyRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' The value may hold more than one flag, so checks should use And masks, as in (Action
            ''' And DataRowAction.Delete) &lt;&gt; 0.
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
        ''' Carries a pBoAAAACUnitPricingTrnSelectNAVNStrategyRow and its DataRowAction to the
        ''' matching handler delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class pBoAAAACUnitPricingTrnSelectNAVNStrategyRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Records row and action without checks; a Nothing row is kept and returned by Row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the stored row, typed to this class's row so handlers avoid casting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As pBoAAAACUnitPricingTrnSelectNAVNStrategyRow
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
        ''' Args for sp_CalcACPoolPriceRow changes, built once and read through the two read-only
        ''' properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_CalcACPoolPriceRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As sp_CalcACPoolPriceRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Assigns the row and then the action after the base constructor has run; neither
            ''' value is inspected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_CalcACPoolPriceRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_CalcACPoolPriceRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Gives back the flags supplied at construction, for example Change (2) when a row's
            ''' values were edited.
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
        ''' Event arguments pairing an sp_GetACPoolDetailsRow with the action applied to it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetACPoolDetailsRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As sp_GetACPoolDetailsRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both inputs unchanged, so the args report exactly what the caller passed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetACPoolDetailsRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Same reference the constructor received; reading it does not touch any table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetACPoolDetailsRow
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
        ''' Carries an sp_GetUFundGAVRow and its DataRowAction to handlers of
        ''' sp_GetUFundGAVRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetUFundGAVRowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As sp_GetUFundGAVRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Accepts any row reference, including Nothing, and any DataRowAction value, without
            ''' validation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetUFundGAVRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Returns the captured row; handlers should check it against Nothing if the code
            ''' raising the event might pass none.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetUFundGAVRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only flags describing the change, for example Add (16), which is tested by
            ''' masking with DataRowAction.Add.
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
