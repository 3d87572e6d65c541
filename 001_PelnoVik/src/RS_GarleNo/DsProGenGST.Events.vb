Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenGST
        
        ''' <summary>
        ''' Handlers of this type take an untyped sender and a BoAAAGSTGAFTrnRowChangeEvent. Like
        ''' the other delegates here, it is marked as typed DataSet generator output.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGSTGAFTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGSTGAFTrnRowChangeEvent)
        
        ''' <summary>
        ''' Each delegate is a distinct type, so an instance of this type cannot be assigned where
        ''' one of the other handler types is required.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGSTPaymentTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGSTPaymentTrnRowChangeEvent)
        
        ''' <summary>
        ''' The second parameter fixes the argument class; a handler's own second parameter must fit
        ''' BoAAAGSTPmtRecTypeCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGSTPmtRecTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Name prefixes such as BoAAA and aaAAA are kept exactly as in the row type names and
        ''' repeated in the argument class names.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoAAAGSTPmtTypeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As BoAAAGSTPmtTypeCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Its argument class, aaAAAGSTClientCalsavoRowChangeEvent, is the first class defined
        ''' below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaAAAGSTClientCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaAAAGSTClientCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' As with the other delegates, sender arrives as Object, and any cast to a specific type
        ''' is left to the handler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaAAAVATRateCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaAAAVATRateCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' The sp prefix of the row type name is kept unchanged in both the delegate and
        ''' spSplitServNGSTFeeRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spSplitServNGSTFeeRowChangeEventHandler(ByVal sender As Object, ByVal e As spSplitServNGSTFeeRowChangeEvent)
        
        ''' <summary>
        ''' sp_GenerateGAFTxt and sp_GenerateGSTGAF have similar names but are separate delegate
        ''' types with separate argument classes.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateGAFTxtRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateGAFTxtRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenerateGSTGAFRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenerateGSTGAFRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaAAAGSTClientCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is typed as aaAAAGSTClientCalsavoRow, so Row gives handlers that type with
            ''' no cast.
            ''' </summary>
            Private eventRow As aaAAAGSTClientCalsavoRow
            
            ''' <summary>
            ''' This starts as DataRowAction.Nothing, the enum's zero value, and the constructor
            ''' overwrites it with the caller's action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The constructor performs no validation: a Nothing row or an out-of-range action
            ''' value is stored as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaAAAGSTClientCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs contributes no state, so the two fields below are the whole content of
                ' the argument.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' No setter exists, so the row reported never changes after construction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaAAAGSTClientCalsavoRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' This lets a handler tell, for example, DataRowAction.Add from DataRowAction.Change
            ''' and respond to each differently.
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
        Public Class spSplitServNGSTFeeRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Only the constructor writes this field, so handlers sharing the argument object all
            ''' read the same row.
            ''' </summary>
            Private eventRow As spSplitServNGSTFeeRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Example: New(r, DataRowAction.Delete) makes Row return r and Action return Delete
            ''' for every handler that receives this object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spSplitServNGSTFeeRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spSplitServNGSTFeeRow
                Get
                    ' The getter returns the field directly, with no lookup or copy.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The value is returned as stored, with no conversion from the constructor's
                    ' argument.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenerateGAFTxtRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is private and assigned once, so the argument object itself never changes
            ''' the row it carries.
            ''' </summary>
            Private eventRow As sp_GenerateGAFTxtRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over this constructor when Just
            ''' My Code is enabled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenerateGAFTxtRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenerateGAFTxtRow
                Get
                    ' A Nothing row passed to the constructor comes back here as Nothing, so
                    ' handlers that may see one must test for it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The getter does not check that the stored value is a named DataRowAction
                    ' member before returning it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenerateGSTGAFRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field accepts only sp_GenerateGSTGAFRow, keeping it apart from the
            ''' sp_GenerateGAFTxtRow carried by the class above.
            ''' </summary>
            Private eventRow As sp_GenerateGSTGAFRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' This is the only constructor of this class, so every instance carries both a row and
            ''' an explicit action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenerateGSTGAFRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is assigned after the row; the order is invisible to callers, as
                ' neither property can be read before the constructor returns.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenerateGSTGAFRow
                Get
                    ' Handlers get the row as sp_GenerateGSTGAFRow directly, so no cast from
                    ' DataRow is needed to use its members.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Like Row, this is read-only, so no handler can alter the action that later
                    ' handlers see.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
