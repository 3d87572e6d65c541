Option Strict Off
Option Explicit On

Namespace RS_CALSAVOCompliance
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsCALSAVOCompliance
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class AML_ClientStatusListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_ClientStatusListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_ClientStatusListRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_RiskyRegionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_RiskyRegionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_RiskyRegionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_RiskyRegionRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_AlgoParamRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_AlgoParamRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_AlgoParamRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_AlgoParamRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_ProductGroupCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_ProductGroupCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_ProductGroupCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_ProductGroupCalsavoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_RuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_RuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_RuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_RuleRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_BreachWorkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_BreachWorkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_BreachWorkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_BreachWorkRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_BreachActionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_BreachActionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_BreachActionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_BreachActionRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_BreachAttachmentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_BreachAttachmentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_BreachAttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_BreachAttachmentsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class sp_AML_RunRulesDynamicRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As sp_AML_RunRulesDynamicRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As sp_AML_RunRulesDynamicRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As sp_AML_RunRulesDynamicRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_TransactionCodeMappingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_TransactionCodeMappingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_TransactionCodeMappingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_TransactionCodeMappingRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_AttributeCodeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_AttributeCodeCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_AttributeCodeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_AttributeCodeCalsavoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_AttributeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_AttributeCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_AttributeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_AttributeCalsavoRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_CompositeRuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_CompositeRuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_CompositeRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_CompositeRuleRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class AML_CompositeRuleDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AML_CompositeRuleDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As AML_CompositeRuleDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As AML_CompositeRuleDetailRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class TmpAMLTOMSImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TmpAMLTOMSImportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As TmpAMLTOMSImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As TmpAMLTOMSImportRow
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
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_EmailAlertListCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_EmailAlertListCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_EmailAlertListCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_FundGrpCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_FundGrpCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_FundGrpLimitTypeRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_FundGrpLimitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpLimitTypeRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_FundGrpAssignCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_FundGrpAssignCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundGrpAssignCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_FundLimitTypeRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_FundLimitTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_FundLimitTypeRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_ApprovalLimitCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_ApprovalLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_ApprovalLimitCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_TransactionLimitCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_TransactionLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_TransactionLimitCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_PriceLimitCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_PriceLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_PriceLimitCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_TenorLimitCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_TenorLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_TenorLimitCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_StockAttributeRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_StockAttributeRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_StockAttributeRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_Limit_StockAttribute_StockNameRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _Limit_StockAttribute_StockNameRowChangeEventHandler(ByVal sender As Object, ByVal e As _Limit_StockAttribute_StockNameRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_VetoFundRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _VetoFundRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoFundRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_VetoStockRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _VetoStockRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoStockRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="_VetoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub _VetoRowChangeEventHandler(ByVal sender As Object, ByVal e As _VetoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="aaDORDAVIOThresholdTierCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub aaDORDAVIOThresholdTierCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOThresholdTierCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_ClientStatusListRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_ClientStatusListRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_ClientStatusListRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_RiskyRegionRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_RiskyRegionRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_RiskyRegionRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_AlgoParamRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_AlgoParamRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_AlgoParamRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_ProductGroupCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_ProductGroupCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_ProductGroupCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_RuleRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_RuleRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_RuleRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_BreachWorkRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_BreachWorkRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_BreachWorkRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_BreachActionRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_BreachActionRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_BreachActionRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_BreachAttachmentsRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_BreachAttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_BreachAttachmentsRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="sp_AML_RunRulesDynamicRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub sp_AML_RunRulesDynamicRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_AML_RunRulesDynamicRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_TransactionCodeMappingRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_TransactionCodeMappingRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_TransactionCodeMappingRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_AttributeCodeCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_AttributeCodeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_AttributeCodeCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_AttributeCalsavoRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_AttributeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_AttributeCalsavoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_CompositeRuleRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_CompositeRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_CompositeRuleRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="AML_CompositeRuleDetailRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub AML_CompositeRuleDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As AML_CompositeRuleDetailRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the <see cref="TmpAMLTOMSImportRowChanged"/> event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TmpAMLTOMSImportRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpAMLTOMSImportRowChangeEvent)
    
End Class
End Namespace

Namespace RS_CALSAVOCompliance
<Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByBreachSerialCode", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetAMLBreachActionByBreachSerialCodeRequest
    
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public v_sBreachSerialCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal v_sBreachSerialCode As String)
        MyBase.New
        Me.v_sBreachSerialCode = v_sBreachSerialCode
    End Sub
End Class
End Namespace

Namespace RS_CALSAVOCompliance
<Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByBreachSerialCodeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetAMLBreachActionByBreachSerialCodeResponse
    
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetAMLBreachActionByBreachSerialCodeResult As dsCALSAVOCompliance.AML_BreachActionDataTable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAMLBreachActionByBreachSerialCodeResult As dsCALSAVOCompliance.AML_BreachActionDataTable)
        MyBase.New
        Me.GetAMLBreachActionByBreachSerialCodeResult = GetAMLBreachActionByBreachSerialCodeResult
    End Sub
End Class
End Namespace

Namespace RS_CALSAVOCompliance
<Global.System.Diagnostics.DebuggerStepThrough(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
 Global.System.ServiceModel.MessageContractAttribute(WrapperName:="GetAMLBreachActionByFundCodeNMaxResNumber", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetAMLBreachActionByFundCodeNMaxResNumberRequest
    
    <Global.System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     Global.System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public v_sFundCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal v_sFundCode As String)
        MyBase.New
        Me.v_sFundCode = v_sFundCode
    End Sub
End Class
End Namespace
