Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProGenFo
        
        ''' <summary>
        ''' Handler signature for CTMMatchedTradeRptRow changes. Any Sub that takes an Object and
        ''' then a CTMMatchedTradeRptRowChangeEvent can be attached, through AddHandler or a Handles
        ''' clause, to an event declared with this delegate type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CTMMatchedTradeRptRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMMatchedTradeRptRowChangeEvent)
        
        ''' <summary>
        ''' Declared inside DsProGenFo, so code outside the class refers to it as
        ''' DsProGenFo.FENNODEX_AIMS_CorpActionRowChangeEventHandler when declaring events or wiring
        ''' handlers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FENNODEX_AIMS_CorpActionRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CorpActionRowChangeEvent)
        
        ''' <summary>
        ''' Follows the (sender As Object, e) pattern, so a FoCTMMapFundPdfRow change handler can
        ''' inspect sender to tell which object raised the notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapFundPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapFundPdfRowChangeEvent)
        
        ''' <summary>
        ''' The second parameter is FoCTMMapStockPdfRowChangeEvent rather than plain EventArgs, so
        ''' handlers get typed access to the event data without a cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMMapStockPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapStockPdfRowChangeEvent)
        
        ''' <summary>
        ''' VB relaxed delegate conversion also lets a parameterless Sub be attached through this
        ''' type, for a handler that only needs to know that a FoCTMPositionTrnRow change occurred.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for FoDORDAVIOInstructionTrnRow changes. The delegate is a Sub, so
        ''' handlers cannot return a result to the code that raises the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnRowChangeEvent)
        
        ''' <summary>
        ''' A handler's second parameter must be FoDORDAVIOInstructionTrnHstRowChangeEvent or a type
        ''' it widens to. A handler written for the non-history instruction event type above does
        ''' not fit here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOInstructionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Invoking a multicast delegate of this type calls each attached
        ''' FoDORDAVIOTransactionTrnRow handler synchronously, in the order the handlers were added,
        ''' on the invoking thread.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnRowChangeEvent)
        
        ''' <summary>
        ''' If one attached handler throws, the handlers after it in the invocation list are not
        ''' called, and the exception propagates to the code that invoked this
        ''' FoDORDAVIOTransactionTrnHst delegate.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOTransactionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnHstRowChangeEvent)
        
        ''' <summary>
        ''' Typed signature for FoDORDAVIOUploadFieldCalsavoRow change handlers. The type of the e
        ''' parameter ties each handler to this one row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadFieldCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' A method that uses Handles with an event of this FoDORDAVIOUploadMapCalsavoRow type
        ''' needs exactly this parameter list or a relaxed form of it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadMapCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Signature for FoDORDAVIOUploadSourceIDCalsavoRow change handlers. It is Public, so
        ''' handlers can live in any assembly that references this class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' An event declared with this FoIntBloombergAIMTrnRow handler type stays Nothing until a
        ''' handler is attached. VB's RaiseEvent skips the call while it is Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoIntBloombergAIMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoIntBloombergAIMTrnRowChangeEvent)
        
        ''' <summary>
        ''' To detach a LorvoVexPositionMstHst_Overview handler with RemoveHandler, the delegate
        ''' must have the same target object and method as the one added earlier.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexPositionMstHst_OverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHst_OverviewRowChangeEvent)
        
        ''' <summary>
        ''' Lambdas with a matching parameter list can serve as ModelPortfolioFundDetailsRow
        ''' handlers. Detaching one later requires keeping the delegate instance that was added.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundDetailsRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for ModelPortfolioFundListRow changes. sender is typed Object, so a
        ''' handler that needs the members of the raising object must cast it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundListRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for ModelPortfolioOverviewRow changes, using the same (Object, event
        ''' object) shape as every other delegate in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub ModelPortfolioOverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioOverviewRowChangeEvent)
        
        ''' <summary>
        ''' The argument type for this delegate is SELDALIX_GetForceSellTransactionRowChangeEvent,
        ''' defined below. Handlers read the affected row from e.Row and the kind of change from
        ''' e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_GetForceSellTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetForceSellTransactionRowChangeEvent)
        
        ''' <summary>
        ''' Paired with SELDALIX_MstClientRowChangeEvent below. e.Row is typed as
        ''' SELDALIX_MstClientRow, so a handler can reach its members without a cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClientRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClientRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for SELDALIX_MstClient2Row changes. It is a separate type from the
        ''' SELDALIX_MstClient handler, so a handler written for one fits the other only if its
        ''' second parameter widens.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClient2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient2RowChangeEvent)
        
        ''' <summary>
        ''' Paired with SELDALIX_MstClient_GetSIRowChangeEvent below, which exposes the row and its
        ''' DataRowAction only through read-only properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClient_GetSIRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient_GetSIRowChangeEvent)
        
        ''' <summary>
        ''' Paired with SELDALIX_MstClntFBankRowChangeEvent below. A handler checks e.Action to
        ''' tell, for example, an added row from a changed or deleted one.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntFBankRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntFBankRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for SELDALIX_MstClntPrd2Row change notifications. Only the type of the
        ''' second parameter separates it from the other delegates here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstClntPrd2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntPrd2RowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for SELDALIX_MstJointAcctRow change notifications. Handlers must
        ''' accept the matching event type or one it widens to.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_MstJointAcctRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstJointAcctRowChangeEvent)
        
        ''' <summary>
        ''' Paired with SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent below, whose Row
        ''' property is typed to the matching row class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent)
        
        ''' <summary>
        ''' Paired with SELDALIX_TrnTrustRowChangeEvent below. Handlers receive the row and the
        ''' action exactly as the event object was constructed with them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub SELDALIX_TrnTrustRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_TrnTrustRowChangeEvent)
        
        ''' <summary>
        ''' Paired with TmpFENNODEX_AIMS_TradeImportRowChangeEvent below. It is distinct from the
        ''' _Sec handler type that follows, even though both have the same shape.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImportRowChangeEvent)
        
        ''' <summary>
        ''' Paired with TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent, the last event argument
        ''' class in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpFENNODEX_AIMS_TradeImport_SecRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for pLorvoVexNavTwrrHstProductMarketValueChartDataRow changes. Any Sub
        ''' with an Object and a matching event parameter fits.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent)
        
        ''' <summary>
        ''' Handler signature for sp_MIDENOCustodianUploadProcessRow changes. It is the last
        ''' delegate declared here and follows the same two-parameter pattern.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_MIDENOCustodianUploadProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_MIDENOCustodianUploadProcessRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_GetForceSellTransactionRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row this notification concerns, fixed at construction. No setter exists, so a
            ''' handler cannot change which row the event refers to.
            ''' </summary>
            Private eventRow As SELDALIX_GetForceSellTransactionRow
            
            ''' <summary>
            ''' The kind of change, as a System.Data.DataRowAction value such as Add, Change or
            ''' Delete. It is stored as given, with no check that the value is a defined enum
            ''' member.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Pairs a row with the action applied to it. Passing (r, DataRowAction.Delete) yields
            ''' an object whose Row returns r and whose Action returns Delete. Nothing is validated
            ''' or computed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_GetForceSellTransactionRow, ByVal action As Global.System.Data.DataRowAction)
                ' EventArgs holds no state of its own, so all the data of this event object lives
                ' in the two fields assigned next.
                MyBase.New
                ' There is no null check: a Nothing row is stored as is and Row later returns
                ' Nothing, so handlers should not assume a non-null row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' DebuggerNonUserCode on this and the other members makes the debugger step over them
            ''' under Just My Code. Reading e.Row while stepping stays in the handler.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_GetForceSellTransactionRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the action captured at construction. It does not consult the row, so later
            ''' changes to the row do not alter what this reports.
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
        Public Class SELDALIX_MstClientRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the SELDALIX_MstClientRow passed to the constructor. Only the Row getter reads
            ''' it, and nothing assigns it again after construction.
            ''' </summary>
            Private eventRow As SELDALIX_MstClientRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClientRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The row and action are kept together for the object's lifetime, so a handler
                ' sees a consistent pair.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClientRow
                Get
                    ' Typed as SELDALIX_MstClientRow, which lets a handler reach row-specific
                    ' members without casting.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Reports the DataRowAction given at construction. With Add, for example, the
                    ' handler knows the row was newly added rather than edited.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClient_GetSIRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Set once in the constructor. Because the field is private and has no setter, the
            ''' pair cannot change after handlers receive the object.
            ''' </summary>
            Private eventRow As SELDALIX_MstClient_GetSIRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClient_GetSIRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is stored unchanged. Constructing with DataRowAction.Change makes
                ' Action return Change for every handler that reads it.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClient_GetSIRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only access to the stored action. Every handler that receives the same
                    ' event object reads the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_MstClntFBankRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the SELDALIX_MstClntFBankRow this event describes. Since the constructor
            ''' accepts Nothing, this field may be Nothing.
            ''' </summary>
            Private eventRow As SELDALIX_MstClntFBankRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_MstClntFBankRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' The assignment order does not matter. Both fields are independent, and neither
                ' is read before the constructor returns.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_MstClntFBankRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. Handlers usually branch on it, for example Delete
                    ' versus Add.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the SELDALIX_SyncAmlataggingToFundGrpAssignRow passed in. It is exposed only
            ''' through the read-only Row property.
            ''' </summary>
            Private eventRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' Like the other classes here, it keeps the action verbatim. No field is derived
                ' from the row.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the same DataRowAction value on every call, because the field is
                    ' never reassigned.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class SELDALIX_TrnTrustRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the SELDALIX_TrnTrustRow the notification is about. It is fixed for the
            ''' lifetime of this object.
            ''' </summary>
            Private eventRow As SELDALIX_TrnTrustRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As SELDALIX_TrnTrustRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Nothing is validated here, so a Nothing row is stored and later returned by Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As SELDALIX_TrnTrustRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action captured at construction, unaffected by later changes to
                    ' the row.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImportRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the TmpFENNODEX_AIMS_TradeImportRow given to the constructor. It is read only
            ''' by the Row property.
            ''' </summary>
            Private eventRow As TmpFENNODEX_AIMS_TradeImportRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImportRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stored as passed. The object adds no information beyond this row and the action
                ' assigned next.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImportRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action. With DataRowAction.Delete, for example, a handler
                    ' learns that the row was removed.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the TmpFENNODEX_AIMS_TradeImport_SecRow. It has the same private, set-once
            ''' pattern as every event argument class in this file.
            ''' </summary>
            Private eventRow As TmpFENNODEX_AIMS_TradeImport_SecRow
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImport_SecRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is kept exactly as given, and no other state is computed during
                ' construction.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImport_SecRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action stored at construction. Like the other properties in this
                    ' file, it has no setter.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
