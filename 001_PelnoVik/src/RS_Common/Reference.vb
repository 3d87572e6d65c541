' Declares, inside the typed DataSet DsProGenFo, one change-handler delegate per row type and
' EventArgs classes that each hold a changed row together with the DataRowAction describing the
' change. The delegates take these args classes as their second parameter. Each args class is
' filled once by its constructor and read through two read-only properties, so a notice cannot be
' altered after it is built. The rest of the file is message contracts for a service: each
' operation has a request class and a response class whose public fields become wrapped body
' elements, in the order set by their Order values. Fields prefixed r_ appear in both the request
' and the response, so their string travels to the service and comes back in the reply.
Option Strict On
Option Explicit On


Namespace RS_Common
Partial Public Class DsProGenFo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Handler signature for change notices on SELDALIX_MstClient2 rows. The sender is whatever
    ''' raised the event, and e carries the changed row together with the DataRowAction that
    ''' describes the change. The delegates below follow the same pattern, one per row type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstClient2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient2RowChangeEvent)
    
    ''' <summary>
    ''' Handlers of this type receive a SELDALIX_MstClntFBankRowChangeEvent, the args class declared
    ''' further down, whose Row property is typed to SELDALIX_MstClntFBankRow so no cast is needed.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstClntFBankRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntFBankRowChangeEvent)
    
    ''' <summary>
    ''' Paired with SELDALIX_TrnTrustRowChangeEvent below; a handler reads e.Row as a
    ''' SELDALIX_TrnTrustRow and e.Action to learn the kind of change.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_TrnTrustRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_TrnTrustRowChangeEvent)
    
    ''' <summary>
    ''' Paired with SELDALIX_MstClientRowChangeEvent below. It is distinct from the
    ''' SELDALIX_MstClient2 handler, so the two row types cannot share one strongly typed handler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstClientRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClientRowChangeEvent)
    
    ''' <summary>
    ''' Paired with TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent below, which carries a
    ''' TmpFENNODEX_AIMS_TradeImport_SecRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TmpFENNODEX_AIMS_TradeImport_SecRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoCTMMapFundPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapFundPdfRowChangeEvent)
    
    ''' <summary>
    ''' Paired with SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent below; the signature
    ''' matches the other handlers, so one method cannot serve two row types without a loosely typed
    ''' wrapper.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadFieldCalsavoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoCTMPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMPositionTrnRowChangeEvent)
    
    ''' <summary>
    ''' Paired with TmpFENNODEX_AIMS_TradeImportRowChangeEvent below. Do not confuse it with the
    ''' _Sec variant, which uses a different row type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub TmpFENNODEX_AIMS_TradeImportRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpFENNODEX_AIMS_TradeImportRowChangeEvent)
    
    ''' <summary>
    ''' Paired with SELDALIX_MstClient_GetSIRowChangeEvent below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstClient_GetSIRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClient_GetSIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ModelPortfolioFundListRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ModelPortfolioFundDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioFundDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOTransactionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOInstructionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnHstRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOInstructionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOInstructionTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FENNODEX_AIMS_CorpActionRowChangeEventHandler(ByVal sender As Object, ByVal e As FENNODEX_AIMS_CorpActionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoCTMMapStockPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCTMMapStockPdfRowChangeEvent)
    
    ''' <summary>
    ''' Paired with SELDALIX_GetForceSellTransactionRowChangeEvent below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_GetForceSellTransactionRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_GetForceSellTransactionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOTransactionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOTransactionTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub ModelPortfolioOverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As ModelPortfolioOverviewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub LorvoVexPositionMstHst_OverviewRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexPositionMstHst_OverviewRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub sp_MIDENOCustodianUploadProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_MIDENOCustodianUploadProcessRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEventHandler(ByVal sender As Object, ByVal e As pLorvoVexNavTwrrHstProductMarketValueChartDataRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadSourceIDCalsavoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoDORDAVIOUploadMapCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOUploadMapCalsavoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstClntPrd2RowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstClntPrd2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub CTMMatchedTradeRptRowChangeEventHandler(ByVal sender As Object, ByVal e As CTMMatchedTradeRptRowChangeEvent)
    
    ''' <summary>
    ''' Its row type belongs to FoIntBloombergAIMTrnDataTable, the table type that the by-date
    ''' response further down returns.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub FoIntBloombergAIMTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoIntBloombergAIMTrnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SELDALIX_MstJointAcctRowChangeEventHandler(ByVal sender As Object, ByVal e As SELDALIX_MstJointAcctRowChangeEvent)
    
    Partial Public Class SELDALIX_MstClient2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores both arguments without checking them. A Nothing row is kept as is, and Row then
        ''' returns Nothing. The action is whatever the caller passed, for example DataRowAction.Add
        ''' for a newly added row or DataRowAction.Delete for a removed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_MstClient2Row, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs base constructor first. EventArgs holds no data of its own, so
            ' everything a handler reads comes from the row and action set next.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_MstClient2Row
            Get
                ' Returns the very row object given to the constructor, not a copy. A handler that
                ' edits it edits the same object every other holder of that reference sees.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction is a flags enumeration in System.Data; this returns the exact
                ' value passed in, unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_MstClntFBank rows. It pairs the row with its DataRowAction in the
    ''' same way as SELDALIX_MstClient2RowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_MstClntFBankRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Written only by the constructor; no other member assigns it, which keeps the notice
        ''' fixed after creation.
        ''' </summary>
        Private eventRow As SELDALIX_MstClntFBankRow
        
        ''' <summary>
        ''' Always set by the constructor. If it were ever left unset it would read as
        ''' DataRowAction.Nothing, the enumeration's zero value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Same shape as the SELDALIX_MstClient2 constructor: both values are stored as given, with
        ''' no validation of the row or the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_MstClntFBankRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_MstClntFBankRow
            Get
                ' Hands back the stored reference, typed as SELDALIX_MstClntFBankRow, so callers
                ' get typed column access directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only, so a handler cannot change the action that other handlers of the same
                ' notice will see.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_TrnTrust rows, pairing the row with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_TrnTrustRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Reference to the SELDALIX_TrnTrustRow that changed. It is set once and shared with
        ''' whoever reads Row.
        ''' </summary>
        Private eventRow As SELDALIX_TrnTrustRow
        
        ''' <summary>
        ''' Kind of change applied to the row, fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes the row first and the action second, matching the field order in every args class
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_TrnTrustRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_TrnTrustRow
            Get
                ' Returns the constructor's row unchanged; Nothing if Nothing was passed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the constructor's action unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_MstClient rows, pairing the row with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_MstClientRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the SELDALIX_MstClientRow passed at construction.
        ''' </summary>
        Private eventRow As SELDALIX_MstClientRow
        
        ''' <summary>
        ''' Holds the DataRowAction passed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' No overload without arguments exists, so every notice of this type is created with both
        ''' a row and an action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_MstClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_MstClientRow
            Get
                ' The property has no setter, so the reference cannot be swapped after the args
                ' object exists.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Typical values are Add, Change, Delete, Commit and Rollback; the class itself
                ' accepts any value.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for TmpFENNODEX_AIMS_TradeImport_Sec rows, pairing the row with its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class TmpFENNODEX_AIMS_TradeImport_SecRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to TmpFENNODEX_AIMS_TradeImport_SecRow, not to the base DataRow, so Row needs no
        ''' cast.
        ''' </summary>
        Private eventRow As TmpFENNODEX_AIMS_TradeImport_SecRow
        
        ''' <summary>
        ''' Kind of change for the row above, stored as passed.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both arguments are copied into private fields. Later edits to the row object are still
        ''' visible through Row because only the reference is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImport_SecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImport_SecRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_SyncAmlataggingToFundGrpAssign rows, pairing the row with its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_SyncAmlataggingToFundGrpAssignRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once by the constructor and then only read through Row.
        ''' </summary>
        Private eventRow As SELDALIX_SyncAmlataggingToFundGrpAssignRow
        
        ''' <summary>
        ''' Set once by the constructor and then only read through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action exactly as received.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_SyncAmlataggingToFundGrpAssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_SyncAmlataggingToFundGrpAssignRow
            Get
                ' May be Nothing if the notice was built with a Nothing row, since no check guards
                ' the constructor.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Gives the same value on every read, since nothing writes the field after
                ' construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for TmpFENNODEX_AIMS_TradeImport rows, pairing the row with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class TmpFENNODEX_AIMS_TradeImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to TmpFENNODEX_AIMS_TradeImportRow, the non-_Sec import row.
        ''' </summary>
        Private eventRow As TmpFENNODEX_AIMS_TradeImportRow
        
        ''' <summary>
        ''' Change kind for that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Assigns the row first, then the action; the order does not matter because neither
        ''' assignment depends on the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As TmpFENNODEX_AIMS_TradeImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As TmpFENNODEX_AIMS_TradeImportRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_MstClient_GetSI rows, pairing the row with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_MstClient_GetSIRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the SELDALIX_MstClient_GetSIRow the notice is about.
        ''' </summary>
        Private eventRow As SELDALIX_MstClient_GetSIRow
        
        ''' <summary>
        ''' Holds the action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_MstClient_GetSIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_MstClient_GetSIRow
            Get
                ' Returns the same reference on every read.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given at construction.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Change notice for SELDALIX_GetForceSellTransaction rows, pairing the row with its
    ''' DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class SELDALIX_GetForceSellTransactionRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the SELDALIX_GetForceSellTransactionRow the notice is about.
        ''' </summary>
        Private eventRow As SELDALIX_GetForceSellTransactionRow
        
        ''' <summary>
        ''' Holds the action applied to that row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged; last of the args classes, all built the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As SELDALIX_GetForceSellTransactionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As SELDALIX_GetForceSellTransactionRow
            Get
                ' Returns the stored row reference.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored action.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

''' <summary>
''' Request side of the by-date query. IsWrapped makes the body a single element named by
''' WrapperName in WrapperNamespace, with the fields as its children. Renaming either changes the
''' message the service receives. EditorBrowsable Advanced hides the class from default IntelliSense
''' lists, and DebuggerStepThrough makes the debugger step over its code.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoIntBloombergAIMTrnByDate", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetFoIntBloombergAIMTrnByDateRequest
    
    ''' <summary>
    ''' The only body field, at Order 0. Date is a value type, so it is always sent; on an instance
    ''' made with the parameterless constructor it goes out as Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public v_dtBizDate As Date
    
    ''' <summary>
    ''' Empty constructor that gives the serializer an instance to fill field by field. Without a
    ''' call to the other overload, v_dtBizDate stays at Date.MinValue.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter has the same name as the field, so Me. is what reaches the field. Without it
    ''' the line would assign the parameter to itself and leave the field unset.
    ''' </summary>
    Public Sub New(ByVal v_dtBizDate As Date)
        MyBase.New
        Me.v_dtBizDate = v_dtBizDate
    End Sub
End Class

''' <summary>
''' Response side of the by-date query, wrapped in its own element whose name differs from the
''' request's by the Response suffix.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetFoIntBloombergAIMTrnByDateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetFoIntBloombergAIMTrnByDateResponse
    
    ''' <summary>
    ''' With IsNullable set, a Nothing table is written as an explicit nil element rather than left
    ''' out, so a caller can receive Nothing here and should test for it before reading rows.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetFoIntBloombergAIMTrnByDateResult As DsProGenFo.FoIntBloombergAIMTrnDataTable
    
    ''' <summary>
    ''' Leaves the result field at Nothing until the serializer or a caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the result in one step, again using Me. because the parameter shadows the field.
    ''' </summary>
    Public Sub New(ByVal GetFoIntBloombergAIMTrnByDateResult As DsProGenFo.FoIntBloombergAIMTrnDataTable)
        MyBase.New
        Me.GetFoIntBloombergAIMTrnByDateResult = GetFoIntBloombergAIMTrnByDateResult
    End Sub
End Class

''' <summary>
''' Request side of the upload-file operation. It carries a file name and a message string, both
''' wrapped under the operation's name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessBloombergAIMUploadFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class ProcessBloombergAIMUploadFileRequest
    
    ''' <summary>
    ''' Sent first at Order 0. A Nothing name is sent as a nil element instead of being dropped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public v_sFileName As String
    
    ''' <summary>
    ''' Sent second at Order 1. The same name reappears in the response, so the service can send
    ''' back a message in the slot the caller filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public r_sMsg As String
    
    ''' <summary>
    ''' Both strings start as Nothing, which with IsNullable serialize as nil elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets both fields. Passing an empty string instead of Nothing for r_sMsg changes the wire
    ''' form from a nil element to an empty one.
    ''' </summary>
    Public Sub New(ByVal v_sFileName As String, ByVal r_sMsg As String)
        MyBase.New
        Me.v_sFileName = v_sFileName
        Me.r_sMsg = r_sMsg
    End Sub
End Class

''' <summary>
''' Response side of the upload-file operation: a success flag followed by the returned message.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ProcessBloombergAIMUploadFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class ProcessBloombergAIMUploadFileResponse
    
    ''' <summary>
    ''' Boolean outcome at Order 0. It is never nil and defaults to False on an instance built with
    ''' the parameterless constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public ProcessBloombergAIMUploadFileResult As Boolean
    
    ''' <summary>
    ''' Message returned at Order 1. A caller reads this field, not the request's copy, to see what
    ''' the service wrote.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public r_sMsg As String
    
    ''' <summary>
    ''' Leaves the flag False and the message Nothing until the serializer fills them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets flag and message in the order they appear in the body.
    ''' </summary>
    Public Sub New(ByVal ProcessBloombergAIMUploadFileResult As Boolean, ByVal r_sMsg As String)
        MyBase.New
        Me.ProcessBloombergAIMUploadFileResult = ProcessBloombergAIMUploadFileResult
        Me.r_sMsg = r_sMsg
    End Sub
End Class

''' <summary>
''' Request side of the daily-position-file operation. It carries a business date and an
''' error-message string.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateAladdinDailyPositionFile", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GenerateAladdinDailyPositionFileRequest
    
    ''' <summary>
    ''' Date at Order 0; Date.MinValue if the caller never sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public v_dtBizDate As Date
    
    ''' <summary>
    ''' Error-message slot at Order 1. Like r_sMsg above, it appears in both request and response,
    ''' so it is carried both ways.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public r_sErrMsg As String
    
    ''' <summary>
    ''' Empty constructor for the serializer; the date and message stay at their defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills both fields, using Me. to tell each field apart from the parameter of the same name.
    ''' </summary>
    Public Sub New(ByVal v_dtBizDate As Date, ByVal r_sErrMsg As String)
        MyBase.New
        Me.v_dtBizDate = v_dtBizDate
        Me.r_sErrMsg = r_sErrMsg
    End Sub
End Class

''' <summary>
''' Response side of the daily-position-file operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GenerateAladdinDailyPositionFileResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GenerateAladdinDailyPositionFileResponse
    
    ''' <summary>
    ''' Outcome flag at Order 0, False by default on an empty instance.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public GenerateAladdinDailyPositionFileResult As Boolean
    
    ''' <summary>
    ''' Error text returned at Order 1. It may come back Nothing, sent as a nil element, when the
    ''' service supplies none.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public r_sErrMsg As String
    
    ''' <summary>
    ''' Leaves the flag False and the error text Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets flag and error text together; the argument order matches the Order values 0 and 1.
    ''' </summary>
    Public Sub New(ByVal GenerateAladdinDailyPositionFileResult As Boolean, ByVal r_sErrMsg As String)
        MyBase.New
        Me.GenerateAladdinDailyPositionFileResult = GenerateAladdinDailyPositionFileResult
        Me.r_sErrMsg = r_sErrMsg
    End Sub
End Class
End Namespace
