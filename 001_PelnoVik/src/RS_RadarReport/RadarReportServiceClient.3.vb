' Declares the completion events of the radar report service client, a partial class built on WCF
' ClientBase over the IRadarReportService contract. Each event's argument type shows what its
' handlers get: AsyncCompletedEventArgs gives only error, cancellation and user state, while the
' service-specific argument classes carry more.
Option Strict On
Option Explicit On


Namespace RS_RadarReport
    
    Partial Public Class RadarReportServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarReport.IRadarReportService)
        Implements PelnoVik.RS_RadarReport.IRadarReportService
        
        ''' <summary>
        ''' Handlers get the plain AsyncCompletedEventArgs, so they must check Error and Cancelled
        ''' themselves; no result value comes with it.
        ''' </summary>
        Public Event UserReportSecurityAssignCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' This and the other events typed with service-specific argument classes pass their own
        ''' argument object to handlers, unlike the plain events.
        ''' </summary>
        Public Event GetUserDefinedReportListCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetUserDefinedReportListCompletedEventArgs)
        
        Public Event GetProcSettingCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetProcSettingCompletedEventArgs)
        
        ''' <summary>
        ''' Saving a proc setting gives handlers only AsyncCompletedEventArgs, while
        ''' GetProcSettingCompleted above has its own argument class.
        ''' </summary>
        Public Event SaveProcSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteRptTypeCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteProcSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event ReportTrackCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.ReportTrackCompletedEventArgs)
        
        Public Event GetRptDataDependencyListCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetRptDataDependencyListCompletedEventArgs)
        
        ''' <summary>
        ''' The "Setting" in this name is the only difference from GetCollateParambyTaskIDCompleted
        ''' below, and each has its own argument class, so subscribe to the one you need.
        ''' </summary>
        Public Event GetCollateParamSettingbyTaskIDCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetCollateParamSettingbyTaskIDCompletedEventArgs)
        
        Public Event GetCollateParambyTaskIDCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetCollateParambyTaskIDCompletedEventArgs)
        
        Public Event GetCollateEmailByMailGroupCompleted As System.EventHandler(Of PelnoVik.RS_RadarReport.GetCollateEmailByMailGroupCompletedEventArgs)
        
        Public Event InsertCollateParamSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event InsertCollateParamCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event InsertCollateEmailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event UpdateCollateEmailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteCollateParamSettingCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event DeleteCollateParamCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' The delete events carry only AsyncCompletedEventArgs, so handlers learn only whether an
        ''' error or cancellation occurred.
        ''' </summary>
        Public Event DeleteCollateEmailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
    End Class
    
End Namespace
