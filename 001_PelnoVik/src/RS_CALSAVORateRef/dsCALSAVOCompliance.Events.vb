Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOCompliance
        
        ''' <summary>
        ''' Handler shape for change notifications carrying a
        ''' _Limit_ApprovalLimitCalsavoRowChangeEvent. The sender arrives as Object, so a handler
        ''' must cast it before using the sending object's members, while e is already strongly
        ''' typed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_ApprovalLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_ApprovalLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The argument type is the _Limit_EmailAlertListCalsavoRowChangeEvent class declared
        ''' further down, which exposes the affected row and the DataRowAction through read-only
        ''' properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_EmailAlertListCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_EmailAlertListCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Like every delegate in this file it is a Sub, so handlers return nothing and can act
        ''' only through sender and e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_FundGrpAssignCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpAssignCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive a _Limit_FundGrpCalsavoRowChangeEvent, an argument type separate from
        ''' the FundGrpAssign delegate above even though the names overlap.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_FundGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with the _Limit_FundGrpLimitTypeRowChangeEvent class below, whose Row property
        ''' returns a _Limit_FundGrpLimitTypeRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_FundGrpLimitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpLimitTypeRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with _Limit_FundLimitTypeRowChangeEvent below. FundLimitType and FundGrpLimitType
        ''' are distinct handler types with distinct row types, so they are wired separately.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_FundLimitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundLimitTypeRowChangeEvent)
        
        ''' <summary>
        ''' Its e is a _Limit_PriceLimitCalsavoRowChangeEvent; the signature keeps the same
        ''' sender-then-argument order as the rest.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_PriceLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_PriceLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' _Limit_StockAttribute and _Limit_StockAttribute_StockName below each get their own
        ''' delegate and their own argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_StockAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_StockAttributeRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_StockAttribute_StockNameRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_StockAttribute_StockNameRowChangeEvent)
        
        ''' <summary>
        ''' Handlers bound here take a _Limit_TenorLimitCalsavoRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_TenorLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_TenorLimitCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _Limit_TransactionLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_TransactionLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' _Veto, _VetoFund and _VetoStock each have a separate delegate and argument type, all
        ''' with the same sender-plus-typed-argument shape.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _VetoRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _VetoFundRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoFundRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _VetoStockRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoStockRowChangeEvent)
        
        ''' <summary>
        ''' Its name is the argument type's name with Handler appended, the pattern every delegate
        ''' in this file follows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOThresholdTierCalsavoRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _Limit_EmailAlertListCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row the notification is about. It is assigned only in the constructor, so Row
            ''' returns exactly the instance passed to New for the life of this object.
            ''' </summary>
            Private eventRow As _Limit_EmailAlertListCalsavoRow
            
            ''' <summary>
            ''' Records which System.Data.DataRowAction the notification reports, for example Add,
            ''' Change, Delete or Commit. It is also fixed at construction.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Stores both arguments without validation: New(r, DataRowAction.Change) yields Row =
            ''' r and Action = Change, and a Nothing row is accepted and later handed back as
            ''' Nothing. DebuggerNonUserCode lets the debugger step over this member when only user
            ''' code is debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _Limit_EmailAlertListCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                ' Runs the System.EventArgs constructor before the two fields are set.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only, so a handler cannot redirect the notification to another row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _Limit_EmailAlertListCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the DataRowAction given to the constructor unchanged, e.g. Delete when New
            ''' was called with DataRowAction.Delete.
            ''' </summary>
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
        Public Class _Limit_FundGrpLimitTypeRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the _Limit_FundGrpLimitTypeRow passed to New. Nothing else in the class writes
            ''' it.
            ''' </summary>
            Private eventRow As _Limit_FundGrpLimitTypeRow
            
            ''' <summary>
            ''' Holds the DataRowAction passed to New, which is read back through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Follows the same pattern as the EmailAlertList argument class: New(r,
            ''' DataRowAction.Add) makes Row return r and Action return Add, with no check on either
            ''' argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _Limit_FundGrpLimitTypeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _Limit_FundGrpLimitTypeRow
                Get
                    ' Returns the stored reference as is, so it is Nothing whenever the
                    ' constructor received Nothing.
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
        Public Class _Limit_FundLimitTypeRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row typed as _Limit_FundLimitTypeRow, set once by New and never reassigned in this
            ''' class.
            ''' </summary>
            Private eventRow As _Limit_FundLimitTypeRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both values are captured together here, so a handler always sees the row paired with
            ''' the action it was constructed with.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _Limit_FundLimitTypeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _Limit_FundLimitTypeRow
                Get
                    ' Typed access to the row, so handlers of
                    ' _Limit_FundLimitTypeRowChangeEventHandler need no cast.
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
        
        Partial Public Class _Limit_ApprovalLimitCalsavoRowChangeEvent
            
            ''' <summary>
            ''' Writes the eventRow and eventAction fields that Row and Action below return. Like
            ''' the other constructors, it performs no null check on row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _Limit_ApprovalLimitCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _Limit_ApprovalLimitCalsavoRow
                Get
                    ' Typed as _Limit_ApprovalLimitCalsavoRow, so handlers using the
                    ' _Limit_ApprovalLimitCalsavoRowChangeEventHandler delegate reach row members
                    ' without a cast.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action captured by New, e.g. Change when the instance was
                    ' created with DataRowAction.Change.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
