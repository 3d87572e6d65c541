Option Strict Off
Option Explicit On

Namespace RS_GarleNo
    
    Partial Public Class DsProGenFo
        
        ''' <summary>
        ''' Handlers of this type get the sender as an untyped Object and a
        ''' CTMMatchedTradeRptRowChangeEvent, so they reach the row as CTMMatchedTradeRptRow without
        ''' casting. GeneratedCodeAttribute marks the declaration as output of the typed DataSet
        ''' generator.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CTMMatchedTradeRptRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMMatchedTradeRptRowChangeEvent)
        
        ''' <summary>
        ''' This delegate has the same (sender, e) shape as every delegate in this class. Only the
        ''' argument type changes, and that type fixes which row class a handler receives.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapFundPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapFundPdfRowChangeEvent)
        
        ''' <summary>
        ''' Because sender is typed Object, a handler that needs the object raising the event has to
        ''' cast it itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapStockPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapStockPdfRowChangeEvent)
        
        ''' <summary>
        ''' Each delegate pairs with an argument class named after its row type; here that is
        ''' FoCTMPositionTrnRowChangeEvent, which is defined further down this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' Instruction rows and their Hst counterparts get distinct delegate types. An instance of
        ''' one cannot be assigned where the other type is required, even though their shapes look
        ''' alike.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Its argument class, FoDORDAVIOTransactionTrnRowChangeEvent, appears below and exposes
        ''' only the row and the DataRowAction, both read-only.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Name segments such as Calsavo are kept exactly as in the row type. The delegate,
        ''' argument class and row names must stay in step if any of them is renamed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadFieldCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadMapCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoIntBloombergAIMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoIntBloombergAIMTrnRowChangeEvent)
        
        ''' <summary>
        ''' The underscore in LorvoVexPositionMstHst_Overview belongs to the row type name and is
        ''' carried into both the delegate and its argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionMstHst_OverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHst_OverviewRowChangeEvent)
        
        ''' <summary>
        ''' The lower-case leading p of the row type name is kept as it stands in the delegate and
        ''' argument-class names.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class CTMMatchedTradeRptRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This field is assigned only in the constructor and read only by Row, so handlers
            ''' that share one argument object all see the same row.
            ''' </summary>
            Private eventRow As CTMMatchedTradeRptRow
            
            ''' <summary>
            ''' The field holds the enum's zero value, DataRowAction.Nothing, only until the
            ''' constructor runs; afterwards it holds the action passed in.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No checks are made here: a Nothing row, or an undefined DataRowAction value cast
            ''' from an integer, is stored and later returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As CTMMatchedTradeRptRow, ByVal action As Global.System.Data.DataRowAction)
                ' The EventArgs base constructor adds no data; the whole payload is the two
                ' private fields set next.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' This property has a getter only, so an argument always reports the row it was
            ''' constructed with, and no different row can be attached afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As CTMMatchedTradeRptRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' This lets one handler branch on the kind of change, e.g. DataRowAction.Add for a row
            ''' just added or DataRowAction.Delete for one being deleted.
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
        Public Class FoCTMMapFundPdfRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is typed as FoCTMMapFundPdfRow rather than DataRow, which is what spares
            ''' handlers a cast when they read Row.
            ''' </summary>
            Private eventRow As FoCTMMapFundPdfRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' DebuggerNonUserCodeAttribute makes the debugger step over this constructor when Just
            ''' My Code is enabled.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoCTMMapFundPdfRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Example: New(r, DataRowAction.Change) leaves Row returning r and Action
                ' returning Change for the life of the object.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoCTMMapFundPdfRow
                Get
                    ' The getter returns the stored field directly, with no copy made and no null
                    ' check.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' This gives back exactly the value passed to the constructor, even if it is
                    ' not a named DataRowAction member.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoCTMPositionTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The field is private to this argument class and not exposed for writing, so only the
            ''' constructor decides which FoCTMPositionTrnRow the event carries.
            ''' </summary>
            Private eventRow As FoCTMPositionTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoCTMPositionTrnRow, ByVal action As Global.System.Data.DataRowAction)
                ' The order of the base call and the field assignments does not matter to callers,
                ' since neither property can be read before the constructor returns.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoCTMPositionTrnRow
                Get
                    ' Handlers receive the row as FoCTMPositionTrnRow, so members of that row type
                    ' are usable without conversion.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Compare the result against DataRowAction members; this getter does no
                    ' mapping or translation of the stored value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoDORDAVIOTransactionTrnRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Unlike the Hst class that follows, this field accepts only
            ''' FoDORDAVIOTransactionTrnRow, so the two row kinds cannot be mixed in one argument.
            ''' </summary>
            Private eventRow As FoDORDAVIOTransactionTrnRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' This class declares no other constructor, so every instance is built with both a row
            ''' and an explicit action.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoDORDAVIOTransactionTrnRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoDORDAVIOTransactionTrnRow
                Get
                    ' A Nothing row given to the constructor comes back here as Nothing, so
                    ' handlers that may see one must test for it.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Whatever handler reads this gets the same action, since nothing in the class
                    ' can write the field after construction.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoDORDAVIOTransactionTrnHstRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' This holds the FoDORDAVIOTransactionTrnHstRow given to the constructor; nothing in
            ''' this class clears or replaces it later.
            ''' </summary>
            Private eventRow As FoDORDAVIOTransactionTrnHstRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoDORDAVIOTransactionTrnHstRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs carries no state of its own, so the two assignments below are the only
                ' setup this object gets.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoDORDAVIOTransactionTrnHstRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Like Row, this is read-only, so a handler cannot change what later handlers
                    ' see as the action.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
