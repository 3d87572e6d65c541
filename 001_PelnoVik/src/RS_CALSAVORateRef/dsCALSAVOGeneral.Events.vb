Option Strict Off
Option Explicit On

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        
        ''' <summary>
        ''' Handler type for change notifications whose argument is a _BudgetRowChangeEvent. Like
        ''' every delegate in this file, it is a Sub taking sender As Object and a strongly typed e,
        ''' and its name is the argument type's name with Handler appended.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _BudgetRowChangeEventHandler(ByVal sender As Object, ByVal e As _BudgetRowChangeEvent)
        
        ''' <summary>
        ''' _CollateParam and _CollateParamSetting below each have their own argument type, so a
        ''' handler is written against one or the other.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _CollateParamRowChangeEventHandler(ByVal sender As Object, ByVal e As _CollateParamRowChangeEvent)
        
        ''' <summary>
        ''' Its e is a _CollateParamSettingRowChangeEvent; the sender must be cast before use, as
        ''' with every delegate here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _CollateParamSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _CollateParamSettingRowChangeEvent)
        
        ''' <summary>
        ''' Handlers bound here receive a _EmailNotificationRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailNotificationRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailNotificationRowChangeEvent)
        
        ''' <summary>
        ''' _EmailNotificationAttachments has a handler distinct from _EmailNotification above; the
        ''' shared prefix does not make their argument types interchangeable.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailNotificationAttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailNotificationAttachmentsRowChangeEvent)
        
        ''' <summary>
        ''' Takes a _EmailSettingRowChangeEvent as e, keeping the same two-parameter order as the
        ''' rest.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _EmailSettingRowChangeEventHandler(ByVal sender As Object, ByVal e As _EmailSettingRowChangeEvent)
        
        ''' <summary>
        ''' Its argument type is _ReportWizardTreeRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _ReportWizardTreeRowChangeEventHandler(ByVal sender As Object, ByVal e As _ReportWizardTreeRowChangeEvent)
        
        ''' <summary>
        ''' _RptMailList, _RptWidget and _RptWidgetUser each have a separate delegate and argument
        ''' type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptMailListRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptMailListRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptWidgetRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptWidgetRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub _RptWidgetUserRowChangeEventHandler(ByVal sender As Object, ByVal e As _RptWidgetUserRowChangeEvent)
        
        ''' <summary>
        ''' The aaDORDAVIO-prefixed delegates start here and keep the same two-parameter Sub shape.
        ''' The prefix is part of the argument type name and must match exactly when handlers are
        ''' declared.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOAuditLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOAuditLogRowChangeEvent)
        
        ''' <summary>
        ''' Its e is an aaDORDAVIOBlockedBackDatedLogRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOBlockedBackDatedLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOBlockedBackDatedLogRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEmailAddCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEmailAddCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive an aaDORDAVIOEnquiryCalsavoRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEnquiryCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEnquiryCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOEventLogRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOEventLogRowChangeEvent)
        
        ''' <summary>
        ''' aaDORDAVIOFileUploadHst and aaDORDAVIOFileUploadOptionCalsavo below are separate
        ''' delegates with separate argument types.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFileUploadHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFileUploadHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOFileUploadOptionCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOFileUploadOptionCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGeneralStaticCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' aaDORDAVIOGeneralStaticHst differs from aaDORDAVIOGeneralStaticCalsavo above in both
        ''' delegate and argument type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGeneralStaticHstRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGeneralStaticHstRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOGrpValidationCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOGrpValidationCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Its e is an aaDORDAVIOMngCalsavoRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent is a different argument type from
        ''' aaDORDAVIOMngCalsavoRowChangeEvent above, despite the shared prefix.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOMngExtMapCashCPPdfRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOMngExtMapCashCPPdfRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive an aaDORDAVIORepWizCalsavoRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORepWizCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORepWizCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptDataDependencyListRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptDataDependencyListRowChangeEvent)
        
        ''' <summary>
        ''' Its argument type name ends in upper-case CALSAVO, unlike most neighbours, and must be
        ''' spelled that way when handlers are declared.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptTypeCALSAVORowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptTypeCALSAVORowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIORptWizardTemplateSaveRowChangeEvent)
        
        ''' <summary>
        ''' Takes an aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSendTrusteeRepCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOSqlEnqCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOSqlEnqCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive an aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler(ByVal sender As Object, ByVal e As aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent)
        
        ''' <summary>
        ''' Departs from the aa prefix but keeps the same shape; its e is a
        ''' FoDORDAVIOQuotationTrnRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub FoDORDAVIOQuotationTrnRowChangeEventHandler(ByVal sender As Object, ByVal e As FoDORDAVIOQuotationTrnRowChangeEvent)
        
        ''' <summary>
        ''' Handlers receive a GeneralLookUpRowChangeEvent as e.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub GeneralLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As GeneralLookUpRowChangeEvent)
        
        ''' <summary>
        ''' The p-prefixed delegates from here on follow the same sender-plus-typed-argument shape
        ''' as the rest.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizCALSAVOSelectUngroupReportIDRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORepWizLookUpRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORepWizLookUpRowChangeEvent)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As paaDORDAVIORptTypeSelectByAssociateByRptTypeRowChangeEvent)
        
        ''' <summary>
        ''' Its e is a pConvertNoToLetterRowChangeEvent.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub pConvertNoToLetterRowChangeEventHandler(ByVal sender As Object, ByVal e As pConvertNoToLetterRowChangeEvent)
        
        ''' <summary>
        ''' sp_CollateParamInsertUpdate has its own argument type, separate from the _CollateParam
        ''' delegates above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub sp_CollateParamInsertUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As sp_CollateParamInsertUpdateRowChangeEvent)
        
        ''' <summary>
        ''' Pairs with spGetCRExportDistinctValueRowChangeEvent, defined just below and the only
        ''' argument class declared in this file.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Delegate Sub spGetCRExportDistinctValueRowChangeEventHandler(ByVal sender As Object, ByVal e As spGetCRExportDistinctValueRowChangeEvent)
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class spGetCRExportDistinctValueRowChangeEvent
            Inherits Global.System.EventArgs
            
            ''' <summary>
            ''' Row carried by the notification, typed as spGetCRExportDistinctValueRow. It is set
            ''' only in New, so it never changes after construction.
            ''' </summary>
            Private eventRow As spGetCRExportDistinctValueRow
            
            ''' <summary>
            ''' The DataRowAction describing the change, such as Add, Change, Delete, Commit or
            ''' Rollback. It is also set only in New.
            ''' </summary>
            Private eventAction As Global.System.Data.DataRowAction
            
            ''' <summary>
            ''' Copies both arguments into the private fields with no checks: New(r,
            ''' DataRowAction.Rollback) gives Row = r and Action = Rollback, and Nothing for row is
            ''' stored and returned as Nothing. DebuggerNonUserCode lets the debugger step over it
            ''' when only user code is debugged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As spGetCRExportDistinctValueRow, ByVal action As Global.System.Data.DataRowAction)
                ' The base constructor is that of System.EventArgs, per the Inherits line, and it
                ' runs before the fields are assigned.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' Read-only and returns the stored row reference directly, so a handler reads the same
            ''' row instance the constructor received.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As spGetCRExportDistinctValueRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' Read-only accessor for the stored action. A handler that must tell, say, Delete from
            ''' Change compares this value against the DataRowAction members.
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
