' Acts as a custom Enterprise Library exception handler that reports client errors to the user and
' to server-side logs. HandleException first picks out connection failures by exception type name.
' If the message mentions the security service, the user gets a connection message and the
' exception is returned at once. Any other such failure ends the process. All remaining exceptions
' go to ShowThreadExceptionDialog, which builds a location text from the client stack trace and
' any service fault detail, sends it to Logify unless a setting turns that off, writes it to the
' database event log and shows the message. The host entry resolved in the constructor supplies
' the IP address for the Logify report.
Imports DevExpress.XtraEditors
Imports Microsoft.Practices.EnterpriseLibrary.Common.Configuration
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration
Imports PelnoVik

''' <summary>
''' The attribute lets the exception handling block build this handler from configuration, passing
''' the configured attributes to the constructor.
''' </summary>
<ConfigurationElementType(GetType(CustomHandlerData))>
Public Class AppMessageExceptionHandler : Implements IExceptionHandler
    ''' <summary>
    ''' Resolved once when the handler is built; its first address is reported as the client IP in
    ''' each Logify event.
    ''' </summary>
    Private Host As System.Net.IPHostEntry

    ''' <summary>
    ''' The NameValueCollection parameter is the constructor form the block requires for custom
    ''' handlers, and its values are not read. The DNS lookup runs here, so a failed lookup surfaces
    ''' when the handler is built rather than when an exception is handled.
    ''' </summary>
    Public Sub New(ByVal ignore As System.Collections.Specialized.NameValueCollection)
        Host = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName())
    End Sub

    ''' <summary>
    ''' The block calls this for each exception routed to the handler and passes on the exception it
    ''' returns. Connection failures take the early path below; everything else goes through the
    ''' dialog routine.
    ''' </summary>
    Public Function HandleException(ByVal e As System.Exception, ByVal correlationID As System.Guid) As System.Exception Implements IExceptionHandler.HandleException
        ' Only the short type name is compared, so these types match from any namespace without
        ' being referenced here. Example: an EndpointNotFoundException whose message names
        ' SecurityService.svc takes the first branch.
        If e.GetType.Name = "EndpointNotFoundException" Or e.GetType.Name = "MessageSecurityException" Then
            If e.Message.Contains("SecurityService.svc") Then
                ' Returning here skips the dialog routine, so this case is logged neither to
                ' Logify nor to the database event log.
                XtraMessageBox.Show("Cannot connect to the Application Server.  ErrorMessage: " & e.Message, "Server not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return e
            Else
                XtraMessageBox.Show("Connection disconnected due to session time-out or dropped. " &
                                    "ErrorMessage: " & e.Message & vbNewLine &
                                    "Please restart the application.", "Disconnected", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Ends the process at once, so no later step of this method runs for this case.
                Process.GetCurrentProcess().Kill()
            End If
        End If

        If ShowThreadExceptionDialog(e) = MsgBoxResult.Abort Then
            Application.Exit()
        End If

        Return e
    End Function

    ''' <summary>
    ''' Assembles the error text, logs it to Logify and to the database event log, then shows the
    ''' exception message to the user.
    ''' </summary>
    Private Function ShowThreadExceptionDialog(ByVal e As System.Exception) As MsgBoxResult
        Dim errorMsg As String

        errorMsg = "Location :" & vbCr
        ' Finds the second ": " in the message. InStr is 1-based and returns 0 when nothing is
        ' found, so a message without ": " searches again from position 1 and gets 0. Example: "A:
        ' B: C" gives 2, then 5, so the client stack trace is left out; "Timeout: expired" gives
        ' 8, then 0, so the trace is added.
        Dim v_intPos As Integer = InStr(e.Message, ": ")
        v_intPos = InStr(v_intPos + 1, e.Message, ": ")

        If v_intPos > 0 Then
            v_intPos = v_intPos + 2
            v_intPos = InStr(v_intPos, e.Message, "at Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.")
        Else
            ' Reached only for messages with fewer than two ": "; the trimmed client stack trace
            ' follows the Location header directly.
            errorMsg = errorMsg & Trim(e.StackTrace)
        End If

        ' From here on, any runtime error resumes at the next statement. Each cast below raises
        ' unless e is a FaultException of that service's fault type, and the raise skips the whole
        ' assignment, so only the matching service's detail is appended. The same rule covers the
        ' logging and message box calls further down.
        On Error Resume Next

        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_Accounting.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_AssetClassPricingService.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_AutoWizard.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CapitalService.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CashService.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_Common.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_ExcelReport.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_LimitEngine.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_MatchingEngine.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_OmgeoAdapter.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_WelneRio.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        ' This service and the next two add their fault's MessageText, not StackTraceText, under
        ' the same heading.
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_SysaVel.ServiceFault)).Detail.MessageText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_RadarDerivative.ServiceFault)).Detail.MessageText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_GarleNo.ServiceFault)).Detail.MessageText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_RadarPortFolio.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RenvaNor.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_RadarReport.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_MelbeVel.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_DrabeTix.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOAccounting.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOBond.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOCash.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOCommon.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOCompliance.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_QUAMEFEN.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVODer.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOEquity.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOGeneral.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVORateRef.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_JALVIVIK.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOSystem.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_CALSAVOTran.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_Security.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_Setting.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_Transaction.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_UnitPricing.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)
        errorMsg = errorMsg & "Server Stack Trace:" & vbCr & CType(e, System.ServiceModel.FaultException(Of RS_UtilityService.ServiceFault)).Detail.StackTraceText
        FilterMsg(errorMsg)

        Dim SettingDT As New RS_Setting.dsClSetting._SettingDataTable

        ' If this call fails, the assignment is skipped and the new empty table stays. Rows.Count
        ' is then 0, so the report is still sent.
        SettingDT = FendarenServices.SettingService.GetSettingBySettingName("LogToLogify")
        ' Logify reporting stays on unless the LogToLogify setting exists with the value False in
        ' any letter case; an empty, missing or other value keeps it on.
        If SettingDT.Rows.Count > 0 AndAlso Not String.IsNullOrEmpty(SettingDT(0).S_Value) AndAlso SettingDT(0).S_Value.Equals("False", StringComparison.OrdinalIgnoreCase) Then
        Else
            ' If any argument raises while it is being evaluated, the whole report call is
            ' skipped, but the database log and message below still run.
            LogifyReportEvant(g_ServerName, SecurityManager.CurrentUser.U_ID, SecurityManager.CurrentUser.Email, Host.AddressList.GetValue(0).ToString, Environment.MachineName, Now, e.Message, errorMsg, ClientAppVersion())
        End If

        ' The database log records the failing method and its declaring type only when TargetSite
        ' is known; otherwise empty strings take their place.
        If e.TargetSite Is Nothing Then
            FendarenServices.CALSAVOSystemService.DBEventLog("APPERR", Environment.MachineName, errorMsg, "", e.Message, "")
        Else
            FendarenServices.CALSAVOSystemService.DBEventLog("APPERR", Environment.MachineName, errorMsg, e.TargetSite.Name, e.Message, e.TargetSite.DeclaringType.FullName)
        End If

        ' A failure in the Graphics.PageUnit getter with "parameter is not valid" is logged above
        ' but returns before the message box, so the user does not see it.
        If Not e.TargetSite Is Nothing AndAlso e.TargetSite.Name = "get_PageUnit" AndAlso e.TargetSite.DeclaringType.FullName = "System.Drawing.Graphics" Then
            If e.Message.ToLower.Contains("parameter is not valid") Then
                Return Nothing
            End If
        End If

        XtraMessageBox.Show(e.Message, MYLanguage.Str_ApplicationError, MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Function

    ''' <summary>
    ''' Packs the report into a one-row event table under a fixed application name and hands it to
    ''' the Logify service's asynchronous update. Nothing here waits for or reads the result.
    ''' </summary>
    Private Sub LogifyReportEvant(ByVal v_sServerName As String,
                         ByVal v_sUsername As String,
                         ByVal v_sUserEmail As String,
                         ByVal v_sIPAddress As String,
                         ByVal v_sMachineName As String,
                         ByVal v_dtErrorTime As Date,
                         ByVal v_sErrorMsg As String,
                         ByVal v_sStackTrace As String,
                         ByVal v_sClientAppVersion As String
                         )
        'start asynchronous code
        Dim EventTrnDt As New LOGIFY.DsMain.EventTrnDataTable
        Dim EventTrnDr = EventTrnDt.NewEventTrnRow

        EventTrnDr.Application = "OnePortfolio"
        EventTrnDr.ServerName = v_sServerName
        EventTrnDr.Username = v_sUsername
        EventTrnDr.UserEmail = v_sUserEmail
        EventTrnDr.IPAddress = v_sIPAddress
        EventTrnDr.MachineName = v_sMachineName
        EventTrnDr.ErrorTime = v_dtErrorTime
        EventTrnDr.ErrorMessage = v_sErrorMsg
        EventTrnDr.ErrorStackTrace = v_sStackTrace
        EventTrnDr.ClientAppVersion = v_sClientAppVersion
        EventTrnDt.Rows.Add(EventTrnDr)

        FendarenServices.LOGIFYService.UpdateEventTrnAsync(EventTrnDt)

        'end asynchronous code

    End Sub

    ''' <summary>
    ''' The deployed version. It stands in a method of its own so that where System.Deployment
    ''' can't be loaded (Mono) the failure is raised at the call, which On Error Resume Next skips,
    ''' as it skips the version of a program that was not deployed.
    ''' </summary>
    Private Function ClientAppVersion() As String
        Return My.Application.Deployment.CurrentVersion.ToString
    End Function

    Private Sub FilterMsg(ByRef r_ShowMsg)
        Dim v_intPos As Long

        v_intPos = InStr(r_ShowMsg, ":line")
    End Sub


End Class
