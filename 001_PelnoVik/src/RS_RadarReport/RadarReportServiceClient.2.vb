' Declares the completion events of a WCF client class that derives from ClientBase over the
' IRadarReportService contract and also implements that contract, giving callers one event per
' service operation to subscribe to. Each event's argument type decides what a handler can read: a
' typed completed-args class for operations that return data, or plain AsyncCompletedEventArgs,
' which carries only error, cancellation and user state.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        Public Event GetConnectionInfoCompleted As EventHandler(Of GetConnectionInfoCompletedEventArgs)
        
        Public Event InsertReportWizardRecordCompleted As EventHandler(Of InsertReportWizardRecordCompletedEventArgs)
        
        ''' <summary>
        ''' The args type is the base AsyncCompletedEventArgs, so a handler learns the outcome of a
        ''' delete only from its Error and Cancelled properties.
        ''' </summary>
        Public Event DeleteReportWizardRecordCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetRepWizardLookUpCompleted As EventHandler(Of GetRepWizardLookUpCompletedEventArgs)
        
        Public Event GetReportWizardTreeCompleted As EventHandler(Of GetReportWizardTreeCompletedEventArgs)
        
        ''' <summary>
        ''' This event is separate from GetReportWizardTreeCompleted, so handlers on one are never
        ''' invoked through the other.
        ''' </summary>
        Public Event GetReportWizardTreeWithPermissionCompleted As EventHandler(Of GetReportWizardTreeWithPermissionCompletedEventArgs)
        
        Public Event ExportSupportDataCompleted As EventHandler(Of ExportSupportDataCompletedEventArgs)
        
        Public Event GetDynamicReportDataCompleted As EventHandler(Of GetDynamicReportDataCompletedEventArgs)
        
        Public Event GetUnGroupedReportCompleted As EventHandler(Of GetUnGroupedReportCompletedEventArgs)
        
        ''' <summary>
        ''' Removing a group has its own args type, while saving a group below uses the base args,
        ''' so only removal can deliver a result.
        ''' </summary>
        Public Event RemoveReportGroupCompleted As EventHandler(Of RemoveReportGroupCompletedEventArgs)
        
        Public Event SaveReportGroupCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetColumnListCompleted As EventHandler(Of GetColumnListCompletedEventArgs)
        
        Public Event GetReportTypeCompleted As EventHandler(Of GetReportTypeCompletedEventArgs)
        
        Public Event UpdateRptTypeCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event CreateRptTemplateCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteRptTemplateCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event GetReportTemplateByNameCompleted As EventHandler(Of GetReportTemplateByNameCompletedEventArgs)
        
        Public Event SaveUserDefinedRptFileCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' This event also carries no result value, only completion status.
        ''' </summary>
        Public Event UserReportParamTagCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
    End Class
    
End Namespace
