Namespace RS_MelbeVel
    
    Partial Public Class DsProEqtBo
        
        ''' <summary>
        ''' Signature a handler must match to receive row-change notifications for the
        ''' BoEqtCDSPositionHst table. The sender is whatever object raises the event, and e carries
        ''' the event data. Any method with exactly these two parameter types can be attached with
        ''' AddHandler, and one with any other parameter types cannot.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtCDSPositionHstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtCDSPositionHstRowChangeEvent)
        
        ''' <summary>
        ''' The delegates from here to spGetCorpEvtSplitData share this two-parameter shape and
        ''' differ only in the argument class of e. A handler written for one table's argument type
        ''' therefore cannot be attached to another table's event, even though all of them carry
        ''' row-change data.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtCDSPositionMstRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtCDSPositionMstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtDivVoucherTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtDivVoucherTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDecTmpRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDecTmpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDeclareManualTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDeclareManualTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub BoEqtEvtDeclareTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As BoEqtEvtDeclareTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub DBProcessRowChangeEventHandler(ByVal sender As Object, ByVal e As DBProcessRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub InvEventLookupRowChangeEventHandler(ByVal sender As Object, ByVal e As InvEventLookupRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub LorvoVexInvEventTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As LorvoVexInvEventTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TELVORALocalDivClaimRowChangeEventHandler(ByVal sender As Object, ByVal e As TELVORALocalDivClaimRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TELVORALocalDivReceivedRowChangeEventHandler(ByVal sender As Object, ByVal e As TELVORALocalDivReceivedRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub TmpCorpEventRowChangeEventHandler(ByVal sender As Object, ByVal e As TmpCorpEventRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaEQTHandlingFeeCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaEQTHandlingFeeCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaEqtBonusFreezeUnitTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As aaEqtBonusFreezeUnitTrnRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaEqtFreezeTrnLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaEqtFreezeTrnLogRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoEqtEvtDeclareTrnLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoEqtEvtDeclareTrnLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pBoEqtEvtDeclareTrnSelectStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As pBoEqtEvtDeclareTrnSelectStatusRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pvaaEqtBonusFreezeUnitTrnViewRowChangeEventHandler(ByVal sender As Object, ByVal e As pvaaEqtBonusFreezeUnitTrnViewRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetCorpEvtSplitDataRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetCorpEvtSplitDataRowChangeEvent)
        
        ''' <summary>
        ''' Argument object given to a BoEqtEvtDecTmpRowChangeEventHandler. It pairs the affected
        ''' BoEqtEvtDecTmpRow with the DataRowAction that says what happened to it, so one handler
        ''' can branch on Action instead of needing a separate event per kind of change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class BoEqtEvtDecTmpRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Holds the reference passed in, not a snapshot of the row. A handler that reads Row
            ''' sees the row's live values, and any edit it makes changes the row inside its table.
            ''' </summary>
            Private eventRow As BoEqtEvtDecTmpRow
            
            ''' <summary>
            ''' DataRowAction distinguishes Add, Change, Delete, Commit, Rollback, ChangeOriginal,
            ''' ChangeCurrentAndOriginal and Nothing. For a Delete, the row's current values can no
            ''' longer be read through the row's accessors.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As BoEqtEvtDecTmpRow, ByVal action As Global.System.Data.DataRowAction)
                ' Both fields are set only in this constructor, and neither property has a setter,
                ' so the row and action pair stays fixed for the life of the object. A Nothing row
                ' is stored without a check and comes back as Nothing from Row.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As BoEqtEvtDecTmpRow
                Get
                    ' Returns the same row object given to the constructor, so comparing it by
                    ' reference with a row a caller already holds tells whether the event concerns
                    ' that row.
                    Return Me.eventRow
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As Global.System.Data.DataRowAction
                Get
                    ' Read this before touching Row's values: after a Delete, reading the row's
                    ' current version throws DeletedRowInaccessibleException.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
    End Class
End Namespace
