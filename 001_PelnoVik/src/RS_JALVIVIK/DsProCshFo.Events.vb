Option Strict Off
Option Explicit On

Namespace RS_JALVIVIK
    
    Partial Public Class DsProCshFo
        
        ''' <summary>
        ''' Each delegate here follows the .NET event shape of a sender plus an EventArgs-derived
        ''' argument. Any method that takes Object and the matching argument class can be attached
        ''' with AddHandler. The GeneratedCode attribute marks these members as output of the typed
        ''' DataSet generator, so hand edits in this partial class are lost when that tool rebuilds
        ''' it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _FoCshBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetailRowChangeEvent)
        
        ''' <summary>
        ''' This delegate type is separate from the one above even though the two names share a
        ''' prefix. VB delegate types are not interchangeable, so a handler attached here must
        ''' declare exactly this argument class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _FoCshBankDetail_BloombergAIM_CNCRRowChangeEventHandler(ByVal sender As Object, ByVal e As _FoCshBankDetail_BloombergAIM_CNCRRowChangeEvent)
        
        ''' <summary>
        ''' The argument is the BreachDTRowChangeEvent class declared below. A handler reads the
        ''' affected row from e.Row and the kind of change from e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BreachDTRowChangeEventHandler(ByVal sender As Object, ByVal e As BreachDTRowChangeEvent)
        
        ''' <summary>
        ''' The sender parameter is typed Object, so a handler that needs the concrete source must
        ''' cast it itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub CashPoolFundRowChangeEventHandler(ByVal sender As Object, ByVal e As CashPoolFundRowChangeEvent)
        
        ''' <summary>
        ''' The argument is the FoCshBufferSettingCalsavoRowChangeEvent class below, which pairs a
        ''' typed row with a DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshBufferSettingCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshBufferSettingCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshFundViewRowChangeEvent)
        
        ''' <summary>
        ''' FoCshPositionTrn and FoCshPositionTrnHst get separate handler types. A method written
        ''' for one cannot subscribe to the other without changing its second parameter.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshPositionTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshPositionTrnHstRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshPositionTrnHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoCshProposeTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoCshProposeTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GetCshMstFundViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCshMstFundViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub rptCshPlacementSlipToTrusteeRowChangeEventHandler(ByVal sender As Object, ByVal e As rptCshPlacementSlipToTrusteeRowChangeEvent)
        
        ''' <summary>
        ''' The argument is the sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent class declared below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_FENNODEXCashFlowRPFPCBCCRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent)
        
        ''' <summary>
        ''' The argument is sp_GenCashPoolFundComponentRowChangeEvent, declared below with the same
        ''' Row and Action pair as every other argument class in this partial.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashPoolFundComponentRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashPoolFundComponentRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryTodaySettFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTodaySettFlagRowChangeEvent)
        
        ''' <summary>
        ''' The argument is sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent, declared
        ''' below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenCashProjectionSummarywithGLBankBalanceRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenRCBankDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCBankDetailRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GenRCSODCashAvailableRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GenRCSODCashAvailableRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetGLBankBalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetGLBankBalanceRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetMaxPrintPageFlagRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetMaxPrintPageFlagRowChangeEvent)
        
        ''' <summary>
        ''' The argument is sp_GetPlacementandProposeDealRowChangeEvent, declared below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetPlacementandProposeDealRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetPlacementandProposeDealRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_GetTBBankAmountForAutoCapBetweenFundRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RptCshHoldingRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptCshHoldingRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_RptRCCashFlowDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_RptRCCashFlowDetailsRowChangeEvent)
        
        ''' <summary>
        ''' The argument is TmpCYDATRAWithdrawalProcessRowChangeEvent, the last argument class in
        ''' this partial.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpCYDATRAWithdrawalProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpCYDATRAWithdrawalProcessRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BreachDTRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the row the event is about. It is assigned only in the constructor and read
            ''' back only through Row, so an instance keeps pointing at the same row for its whole
            ''' life.
            ''' </summary>
            Private eventRow As BreachDTRow
            
            ''' <summary>
            ''' Holds the DataRowAction value describing what happened to the row, such as Add,
            ''' Change, Delete, Commit or Rollback. Like eventRow, it is written once in the
            ''' constructor.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Both values must be supplied when the event argument is built, because the class has
            ''' no setters to fill them in afterwards.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BreachDTRow, ByVal action As Global.System.Data.DataRowAction)
                ' The EventArgs base constructor runs before any field is set. EventArgs itself
                ' carries no data, so this class's whole state is the two private fields.
                MyBase.New
                ' The row is stored without a null check. Passing Nothing produces an event whose
                ' Row is Nothing, and a handler that reads members of e.Row would then throw
                ' NullReferenceException.
                Me.eventRow = row
                ' The enum is stored without validation. An integer cast to DataRowAction that
                ' matches no defined member is kept as-is, so a Select Case on Action should have
                ' a Case Else.
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' There is no setter, so a handler cannot redirect the event to a different row. It
            ''' only sees the instance passed to the constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BreachDTRow
                Get
                    ' Returns the field unchanged; no lookup or conversion happens when a handler
                    ' reads e.Row.
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers usually branch on this value. For example, Action = DataRowAction.Delete
            ''' says the row is being removed, while Add says it was just inserted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the action recorded at construction, so repeated reads within one
                    ' handler always agree.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class FoCshBufferSettingCalsavoRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The typed row reported by this event; it stays fixed once the constructor sets it.
            ''' </summary>
            Private eventRow As FoCshBufferSettingCalsavoRow
            
            ''' <summary>
            ''' The DataRowAction paired with that row, read by handlers through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' No argument is checked. The constructor accepts Nothing for the row and any
            ''' DataRowAction value, and the properties later return them unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As FoCshBufferSettingCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base EventArgs constructor runs before the two assignments.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As FoCshBufferSettingCalsavoRow
                Get
                    ' This is the only way to read the stored row, because the backing field is
                    ' private.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read-only, so code that receives this event cannot rewrite what kind of
                    ' change it reports.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row for sp_FENNODEXCashFlowRPFPCBCCRowChangeEvent, held privately and exposed
            ''' only through Row.
            ''' </summary>
            Private eventRow As sp_FENNODEXCashFlowRPFPCBCCRow
            
            ''' <summary>
            ''' The recorded change kind. Together with eventRow it is the entire payload a
            ''' subscriber receives.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The arguments are stored in the same order they are passed, row first and action
            ''' second, with no transformation.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_FENNODEXCashFlowRPFPCBCCRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' A Nothing row is accepted here and shows up later as a Nothing Row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_FENNODEXCashFlowRPFPCBCCRow
                Get
                    ' Plain field read; the returned value is whatever the constructor stored.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' A handler comparing this against DataRowAction.Change, for instance, only
                    ' needs this property; nothing else in the class is involved.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenCashPoolFundComponentRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The typed row for sp_GenCashPoolFundComponentRowChangeEvent; it cannot change after
            ''' construction.
            ''' </summary>
            Private eventRow As sp_GenCashPoolFundComponentRow
            
            ''' <summary>
            ''' The action value that tells subscribers whether the row was added, changed, deleted
            ''' or otherwise acted on.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Neither parameter has a default, so callers must pass an explicit DataRowAction,
            ''' even DataRowAction.Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenCashPoolFundComponentRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Assigned before the action, but the order has no effect because neither field
                ' depends on the other.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenCashPoolFundComponentRow
                Get
                    ' The event does not build a new row on each read; repeated calls return the
                    ' same stored value.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Exposes the change kind without a setter, so every subscriber attached to
                    ' one raise sees the same value.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row carried by sp_GenCashProjectionSummaryTotalSumSameDateRowChangeEvent, fixed
            ''' when the instance is created.
            ''' </summary>
            Private eventRow As sp_GenCashProjectionSummaryTotalSumSameDateRow
            
            ''' <summary>
            ''' The DataRowAction for that row. A handler distinguishing insert from delete for this
            ''' table reads it through Action.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The signature mirrors the delegate's second parameter type, so an instance of this
            ''' class is exactly what the matching handler receives.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GenCashProjectionSummaryTotalSumSameDateRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                ' Stored without checking, so the event can carry Nothing as its row.
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GenCashProjectionSummaryTotalSumSameDateRow
                Get
                    ' Returns the typed row rather than a base type, so handlers can use its
                    ' members without casting.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The stored DataRowAction, returned as given to the constructor.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class sp_GetPlacementandProposeDealRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row for sp_GetPlacementandProposeDealRowChangeEvent, readable only through Row.
            ''' </summary>
            Private eventRow As sp_GetPlacementandProposeDealRow
            
            ''' <summary>
            ''' Records whether the row was added, changed, deleted, committed or rolled back, in
            ''' whatever form the caller supplied.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' The class only collects its two inputs; it does no work beyond storing them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As sp_GetPlacementandProposeDealRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' The action is kept even if it is not a defined enum member.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As sp_GetPlacementandProposeDealRow
                Get
                    ' The typed row reference that subscribers inspect.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' The stored action, letting a handler skip cases it does not care about, such
                    ' as returning early unless Action is Add.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class TmpCYDATRAWithdrawalProcessRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' The row for TmpCYDATRAWithdrawalProcessRowChangeEvent, assigned once and never
            ''' reassigned.
            ''' </summary>
            Private eventRow As TmpCYDATRAWithdrawalProcessRow
            
            ''' <summary>
            ''' The DataRowAction paired with that row; it is the second of the two values this
            ''' class holds.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Same construction rule as the other argument classes here: both values come in
            ''' together and neither is validated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As TmpCYDATRAWithdrawalProcessRow, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                ' After this assignment the instance is complete, and no later call can change
                ' either field.
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As TmpCYDATRAWithdrawalProcessRow
                Get
                    ' Returns the stored row; a Nothing row passed in comes back as Nothing.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Returns the stored action exactly as the constructor received it.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
