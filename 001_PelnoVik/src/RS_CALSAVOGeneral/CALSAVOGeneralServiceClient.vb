' Exposes the ISDFGeneralService contract as a client proxy, so callers can reach its
' report-widget, email, budget, quotation, general-static and event-log operations as ordinary
' method calls. Each operation has two members. A public method takes plain values, builds a
' request message and copies each argument into the matching field. It then casts Me to
' ISDFGeneralService to call a second member, which implements the interface and hands the message
' to ClientBase's Channel. Read methods return the one Result field of the response. Subs return
' as soon as the reply arrives. Apart from the channel that ClientBase owns, no state is kept
' between calls, and the client sets no order among operations.
Namespace RS_CALSAVOGeneral
    
    ''' <summary>
    ''' All calls share the one channel held by the ClientBase base class, and the constructor that
    ''' was used decides how that channel is built. When a call throws a communication or timeout
    ''' exception, the client moves to the Faulted state and later calls through it fail. Code that
    ''' catches such errors should call Abort on this instance and create a new one, rather than
    ''' calling Close. DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOGeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService)
        Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService
        
        ''' <summary>
        ''' Uses the one client endpoint that the application configuration declares for
        ''' ISDFGeneralService. ClientBase throws InvalidOperationException if there is no such
        ''' endpoint or more than one. Once a second endpoint exists, use one of the name-taking
        ''' constructors below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint whose name equals endpointConfigurationName, and takes
        ''' both its binding and its address from that entry. If no entry has that name, ClientBase
        ''' throws InvalidOperationException while the client is being built, before any call is
        ''' made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration entry but replaces its
        ''' address with remoteAddress. ClientBase turns the string into an EndpointAddress, so a
        ''' malformed URI fails here, when the client is built, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, but the address arrives as an EndpointAddress already built.
        ''' That object can also carry an identity or address headers, which a plain string cannot
        ''' express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code from binding and remoteAddress; no configuration
        ''' file is read. Timeouts and message-size quotas come only from the binding object passed
        ''' in, so large tables or attachments need those quotas raised on that object.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements ISDFGeneralService.Update_RptWidget by passing the request message unchanged
        ''' to the channel, which serializes it, sends it and blocks until the response message
        ''' comes back. The Advanced browsable state hides the member from default IntelliSense
        ''' lists, so callers find the plain-argument Sub below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Update_RptWidget(ByVal request As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetRequest) As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Update_RptWidget
            Return MyBase.Channel.Update_RptWidget(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole widget table as given. No rows are filtered and no checks are made on
        ''' this side. Get_RptWidgetByUserID returns this same table type, so a table read from it
        ''' can be edited and passed straight back here.
        ''' </summary>
        Public Sub Update_RptWidget(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetRequest = New PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetRequest()
            inValue.v_DT = v_DT
            ' The cast is needed because the member that implements
            ' ISDFGeneralService.Update_RptWidget is published under a longer name. Calling
            ' Update_RptWidget on Me would resolve to this Sub instead, which takes a table, not a
            ' request message. The call returns only when the reply arrives, so a failure on the
            ' service side surfaces as an exception here.
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Update_RptWidget(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the widget lookup message. It is reached only through the
        ''' interface cast in the Get_RptWidgetByUserID function below, or by code that holds the
        ''' client typed as ISDFGeneralService.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Get_RptWidgetByUserID(ByVal request As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetByUserIDRequest) As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetByUserIDResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Get_RptWidgetByUserID
            Return MyBase.Channel.Get_RptWidgetByUserID(request)
        End Function
        
        ''' <summary>
        ''' v_UserID is sent exactly as passed, including Nothing or an empty string; this side does
        ''' no trimming or validation. The returned _RptWidgetDataTable is a new object deserialized
        ''' from the reply, so changing it affects nothing on the service until it is sent back
        ''' through Update_RptWidget.
        ''' </summary>
        Public Function Get_RptWidgetByUserID(ByVal v_UserID As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetByUserIDRequest = New PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetByUserIDRequest()
            inValue.v_UserID = v_UserID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Get_RptWidgetByUserID(inValue)
            ' Returns only the result field and drops the response wrapper. If the reply carries
            ' no table, this returns Nothing, so callers should check for that before they read
            ' Rows.
            Return retVal.Get_RptWidgetByUserIDResult
        End Function
        
        ''' <summary>
        ''' Implements the interface's GetEmailSetting operation by forwarding the request to the
        ''' channel. GetEmailSetting(sEmailID) below is the plain-argument way in.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetEmailSetting(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingRequest) As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Looks up email settings by one String key, sEmailID. GetEmailSettingbyID, near the end
        ''' of the class, returns the same _EmailSettingDataTable type but fills a request field
        ''' named v_settleID. Both overloads take a single String, so the compiler will not catch a
        ''' call to the wrong one.
        ''' </summary>
        Public Function GetEmailSetting(ByVal sEmailID As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingRequest = New PelnoVik.RS_CALSAVOGeneral.GetEmailSettingRequest()
            inValue.sEmailID = sEmailID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        ''' <summary>
        ''' Forwards the widget-user update message to the channel unchanged. Only
        ''' Update_RptWidgetUser reaches it from inside this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Update_RptWidgetUser(ByVal request As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetUserRequest) As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetUserResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Update_RptWidgetUser
            Return MyBase.Channel.Update_RptWidgetUser(request)
        End Function
        
        ''' <summary>
        ''' Counterpart of Get_RptWidgetUserByUserID: this Sub accepts the table type that method
        ''' returns, so a read, edit and write cycle needs no conversion. The type differs from the
        ''' _RptWidgetDataTable that Update_RptWidget takes, and the compiler rejects a mix-up
        ''' between the two.
        ''' </summary>
        Public Sub Update_RptWidgetUser(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetUserRequest = New PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetUserRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Update_RptWidgetUserResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Update_RptWidgetUser(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the widget-user lookup; the function below builds its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Get_RptWidgetUserByUserID(ByVal request As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDRequest) As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Get_RptWidgetUserByUserID
            Return MyBase.Channel.Get_RptWidgetUserByUserID(request)
        End Function
        
        ''' <summary>
        ''' Same user-key lookup shape as Get_RptWidgetByUserID and the same v_UserID field name,
        ''' but it returns _RptWidgetUserDataTable instead of _RptWidgetDataTable.
        ''' </summary>
        Public Function Get_RptWidgetUserByUserID(ByVal v_UserID As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._RptWidgetUserDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDRequest = New PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDRequest()
            inValue.v_UserID = v_UserID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Get_RptWidgetUserByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Get_RptWidgetUserByUserID(inValue)
            Return retVal.Get_RptWidgetUserByUserIDResult
        End Function
        
        ''' <summary>
        ''' Here the implementing member keeps the operation's own name, GetGroupValidation. It
        ''' differs from the parameterless overload below only by its request parameter, so overload
        ''' resolution, not the name, decides which of the two runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGroupValidation(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationRequest) As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetGroupValidation
            Return MyBase.Channel.GetGroupValidation(request)
        End Function
        
        ''' <summary>
        ''' Sends a request message with no fields set and returns whatever rows the reply carries.
        ''' GetGroupValidationByFieldName returns the same aaDORDAVIOGrpValidationCalsavoDataTable
        ''' type, narrowed by a field name.
        ''' </summary>
        Public Function GetGroupValidation() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationRequest = New PelnoVik.RS_CALSAVOGeneral.GetGroupValidationRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetGroupValidation(inValue)
            Return retVal.GetGroupValidationResult
        End Function
        
        ''' <summary>
        ''' Forwards the field-name validation request to the channel. It is published under a
        ''' prefixed name, so the GetGroupValidationByFieldName function needs the interface cast to
        ''' reach it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetGroupValidationByFieldName(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationByFieldNameRequest) As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationByFieldNameResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetGroupValidationByFieldName
            Return MyBase.Channel.GetGroupValidationByFieldName(request)
        End Function
        
        ''' <summary>
        ''' Copies v_sFieldName into the one request field and returns the same table type as
        ''' GetGroupValidation(). An empty string is sent as an empty string; it is not turned into
        ''' the unfiltered call.
        ''' </summary>
        Public Function GetGroupValidationByFieldName(ByVal v_sFieldName As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationByFieldNameRequest = New PelnoVik.RS_CALSAVOGeneral.GetGroupValidationByFieldNameRequest()
            inValue.v_sFieldName = v_sFieldName
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetGroupValidationByFieldNameResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetGroupValidationByFieldName(inValue)
            Return retVal.GetGroupValidationByFieldNameResult
        End Function
        
        ''' <summary>
        ''' The implementing member shares the operation's name and differs from the parameterless
        ''' function only by its request parameter, like GetGroupValidation above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOManagerCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOManagerCalsavo
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. GetaaDORDAVIOManagerCalsavoByIntExt returns the same table type narrowed
        ''' by one Integer.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavo() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOManagerCalsavo(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the Integer-keyed manager request to the channel. The prefixed name avoids a
        ''' clash with the public overload that takes an Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOManagerCalsavoByIntExt
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavoByIntExt(request)
        End Function
        
        ''' <summary>
        ''' v_iIntExt is passed through as an Integer with no range check and no meaning given to
        ''' any value. For example, 0 or -1 reaches the service exactly as written, and what comes
        ''' back is decided by the reply alone.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal v_iIntExt As Integer) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtRequest()
            inValue.v_iIntExt = v_iIntExt
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOManagerCalsavoByIntExtResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOManagerCalsavoByIntExt(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoByIntExtResult
        End Function
        
        ''' <summary>
        ''' Implements the parameterless read of aaDORDAVIOMngExtMapCashCPPdfDataTable. The three
        ''' filtered reads below each have their own prefixed implementing member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the reply's table. The three variants below return
        ''' this same type, keyed by v_sStockCode, by v_sExtMgrCPCode, or by both together.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdf() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdf(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-code-keyed request for the same table type to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Fills only v_sStockCode. For the combined filter,
        ''' GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode sends both keys in one request.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal v_sStockCode As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the v_sExtMgrCPCode-keyed request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Fills only v_sExtMgrCPCode. This function has the same signature shape as the stock-code
        ''' variant (one String in, same table out), so the compiler cannot tell the two apart if
        ''' the wrong one is called.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal v_sExtMgrCPCode As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest()
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult
        End Function
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and is told apart from the two-String
        ''' overload below by its single request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Stock code comes first, then v_sExtMgrCPCode. Both are Strings, so swapping them still
        ''' compiles but sends each value in the other's field. Named arguments guard against that.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the update that writes aaDORDAVIOMngExtMapCashCPPdfDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Update_aaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.Update_aaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table type that all four reads above return, so rows fetched by any of them
        ''' can be changed and written back here. The whole table is sent as given.
        ''' </summary>
        Public Sub Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Update_aaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Update_aaDORDAVIOMngExtMapCashCPPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements AddEventLog. The public overload below sets five request fields before it
        ''' reaches this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEventLog(ByVal request As PelnoVik.RS_CALSAVOGeneral.AddEventLogRequest) As PelnoVik.RS_CALSAVOGeneral.AddEventLogResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.AddEventLog
            Return MyBase.Channel.AddEventLog(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's Boolean result as it stands; this side does not turn False into an
        ''' exception. The order is type, source, number, description, PC name. Four of these are
        ''' Strings, so swapping neighbours compiles; for example, putting v_sEvtDesc where
        ''' v_sEvtSource belongs writes each value into the other's field.
        ''' </summary>
        Public Function AddEventLog(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, ByVal v_sPCName As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.AddEventLogRequest = New PelnoVik.RS_CALSAVOGeneral.AddEventLogRequest()
            inValue.v_sEvtType = v_sEvtType
            inValue.v_sEvtSource = v_sEvtSource
            inValue.v_iEventNo = v_iEventNo
            inValue.v_sEvtDesc = v_sEvtDesc
            inValue.v_sPCName = v_sPCName
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.AddEventLogResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).AddEventLog(inValue)
            Return retVal.AddEventLogResult
        End Function
        
        ''' <summary>
        ''' Forwards the report-attribute update to the channel. The request field is named DT, not
        ''' v_DT as in most other update messages here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_UpdateRptAttributeCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.UpdateRptAttributeCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.UpdateRptAttributeCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.UpdateRptAttributeCalsavo
            Return MyBase.Channel.UpdateRptAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes a dsClReportWizard table, not a dsCALSAVOGeneral one. The report attribute reads below
        ''' return this same type, so their results can be edited and passed back here.
        ''' </summary>
        Public Sub UpdateRptAttributeCalsavo(ByVal DT As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.UpdateRptAttributeCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.UpdateRptAttributeCalsavoRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.UpdateRptAttributeCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).UpdateRptAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the fund-side attribute lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetFundRptAttributeByAttribute(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetFundRptAttributeByAttributeRequest) As PelnoVik.RS_CALSAVOGeneral.GetFundRptAttributeByAttributeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetFundRptAttributeByAttribute
            Return MyBase.Channel.GetFundRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' Takes one attribute string and returns
        ''' dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable. GetStockRptAttributeByAttribute
        ''' has the same parameter and return types but calls a different operation, so choosing
        ''' between the two matters even though either one compiles.
        ''' </summary>
        Public Function GetFundRptAttributeByAttribute(ByVal v_strAttribute As String) As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetFundRptAttributeByAttributeRequest = New PelnoVik.RS_CALSAVOGeneral.GetFundRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetFundRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetFundRptAttributeByAttribute(inValue)
            Return retVal.GetFundRptAttributeByAttributeResult
        End Function
        
        ''' <summary>
        ''' Forwards the stock-side attribute lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetStockRptAttributeByAttribute(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetStockRptAttributeByAttributeRequest) As PelnoVik.RS_CALSAVOGeneral.GetStockRptAttributeByAttributeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetStockRptAttributeByAttribute
            Return MyBase.Channel.GetStockRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' Same request shape and result type as GetFundRptAttributeByAttribute, including the
        ''' v_strAttribute field name. Only the target operation differs.
        ''' </summary>
        Public Function GetStockRptAttributeByAttribute(ByVal v_strAttribute As String) As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetStockRptAttributeByAttributeRequest = New PelnoVik.RS_CALSAVOGeneral.GetStockRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetStockRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetStockRptAttributeByAttribute(inValue)
            Return retVal.GetStockRptAttributeByAttributeResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the attribute lookup keyed by stock code.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetReportAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByStockCodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetReportAttributeByStockCode
            Return MyBase.Channel.GetReportAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Narrows the attribute table by v_strStockCode instead of by attribute. The returned rows
        ''' can go back through UpdateRptAttributeCalsavo.
        ''' </summary>
        Public Function GetReportAttributeByStockCode(ByVal v_strStockCode As String) As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByStockCodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetReportAttributeByStockCode(inValue)
            Return retVal.GetReportAttributeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and differs from the two-String
        ''' overload only by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeRequest) As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetReportAttributeByRptAttGrpNAttribute
            Return MyBase.Channel.GetReportAttributeByRptAttGrpNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Sends the attribute group first and the attribute second. Both are Strings, so this
        ''' order is the only thing that separates them.
        ''' </summary>
        Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String) As PelnoVik.RS_RadarReport.dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeRequest = New PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeRequest()
            inValue.v_strRptAttGrp = v_strRptAttGrp
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetReportAttributeByRptAttGrpNAttributeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetReportAttributeByRptAttGrpNAttribute(inValue)
            Return retVal.GetReportAttributeByRptAttGrpNAttributeResult
        End Function
        
        ''' <summary>
        ''' Implements the price-change-limit update. The implementing member keeps the operation's
        ''' name, and the three-argument overload below builds its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.UpdateaaDORDAVIOPriceChangeLimitCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOPriceChangeLimitCalsavo(request)
        End Function
        
        ''' <summary>
        ''' LimitPercentage is sent as a Double with no scaling or rounding on this side. The
        ''' caller's convention alone decides whether five percent goes as 5 or as 0.05; this method
        ''' cannot tell the two apart. The reply's Boolean result is returned as it stands.
        ''' </summary>
        Public Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest()
            inValue.sLimitType = sLimitType
            inValue.sCorpEvt = sCorpEvt
            inValue.LimitPercentage = LimitPercentage
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).UpdateaaDORDAVIOPriceChangeLimitCalsavo(inValue)
            Return retVal.UpdateaaDORDAVIOPriceChangeLimitCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the budget update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_Update_Budget(ByVal request As PelnoVik.RS_CALSAVOGeneral.Update_BudgetRequest) As PelnoVik.RS_CALSAVOGeneral.Update_BudgetResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Update_Budget
            Return MyBase.Channel.Update_Budget(request)
        End Function
        
        ''' <summary>
        ''' Accepts the _BudgetDataTable returned by GetBudget and Get_BudgetDataByID, so budget
        ''' rows can be read, edited and written back with no conversion.
        ''' </summary>
        Public Sub Update_Budget(ByVal v_DT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Update_BudgetRequest = New PelnoVik.RS_CALSAVOGeneral.Update_BudgetRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Update_BudgetResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Update_Budget(inValue)
        End Sub
        
        ''' <summary>
        ''' The implementing member keeps the operation's name; the five-String overload below is
        ''' the plain-argument form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_BudgetDataByID(ByVal request As PelnoVik.RS_CALSAVOGeneral.Get_BudgetDataByIDRequest) As PelnoVik.RS_CALSAVOGeneral.Get_BudgetDataByIDResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Get_BudgetDataByID
            Return MyBase.Channel.Get_BudgetDataByID(request)
        End Function
        
        ''' <summary>
        ''' All five keys are Strings, the year included, so a year is passed in its text form and
        ''' nothing here parses or checks it. The fields are filled in parameter order, and any of
        ''' them may be Nothing.
        ''' </summary>
        Public Function Get_BudgetDataByID(ByVal v_qBudgetCode As String, ByVal v_Year As String, ByVal v_GroupTitle As String, ByVal v_Currency As String, ByVal v_qAssetClass As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Get_BudgetDataByIDRequest = New PelnoVik.RS_CALSAVOGeneral.Get_BudgetDataByIDRequest()
            inValue.v_qBudgetCode = v_qBudgetCode
            inValue.v_Year = v_Year
            inValue.v_GroupTitle = v_GroupTitle
            inValue.v_Currency = v_Currency
            inValue.v_qAssetClass = v_qAssetClass
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Get_BudgetDataByIDResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Get_BudgetDataByID(inValue)
            Return retVal.Get_BudgetDataByIDResult
        End Function
        
        ''' <summary>
        ''' Implements the quotation lookup by three keys. The three-String overload below shares
        ''' the operation's name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByStockcodeProductTypeCPcode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetDataByStockcodeProductTypeCPcode
            Return MyBase.Channel.GetDataByStockcodeProductTypeCPcode(request)
        End Function
        
        ''' <summary>
        ''' Fills qStockCode, qProductType and qCPCode in that order and returns
        ''' FoDORDAVIOQuotationTrnDataTable. The three Strings can be swapped without a compile
        ''' error.
        ''' </summary>
        Public Function GetDataByStockcodeProductTypeCPcode(ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeRequest()
            inValue.qStockCode = qStockCode
            inValue.qProductType = qProductType
            inValue.qCPCode = qCPCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetDataByStockcodeProductTypeCPcodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetDataByStockcodeProductTypeCPcode(inValue)
            Return retVal.GetDataByStockcodeProductTypeCPcodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-ID quotation lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetDataByqQuotationID(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetDataByqQuotationIDRequest) As PelnoVik.RS_CALSAVOGeneral.GetDataByqQuotationIDResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetDataByqQuotationID
            Return MyBase.Channel.GetDataByqQuotationID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same quotation table type as the three-key lookup, narrowed by qQuotationID
        ''' alone.
        ''' </summary>
        Public Function GetDataByqQuotationID(ByVal qQuotationID As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetDataByqQuotationIDRequest = New PelnoVik.RS_CALSAVOGeneral.GetDataByqQuotationIDRequest()
            inValue.qQuotationID = qQuotationID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetDataByqQuotationIDResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetDataByqQuotationID(inValue)
            Return retVal.GetDataByqQuotationIDResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the quotation update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_UpdateFoDORDAVIOQuotationTrn(ByVal request As PelnoVik.RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnRequest) As PelnoVik.RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.UpdateFoDORDAVIOQuotationTrn
            Return MyBase.Channel.UpdateFoDORDAVIOQuotationTrn(request)
        End Function
        
        ''' <summary>
        ''' Writes back the table type returned by both quotation lookups. The request field here is
        ''' v_dtTable, unlike the v_DT used by the widget and budget updates.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOQuotationTrn(ByVal v_dtTable As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnRequest = New PelnoVik.RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnRequest()
            inValue.v_dtTable = v_dtTable
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.UpdateFoDORDAVIOQuotationTrnResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).UpdateFoDORDAVIOQuotationTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements the mail-sending operation; the fifteen-argument Sub below fills its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailWithAttachments(ByVal request As PelnoVik.RS_CALSAVOGeneral.SendMailWithAttachmentsRequest) As PelnoVik.RS_CALSAVOGeneral.SendMailWithAttachmentsResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' Host, credentials, sender address and Port come from the arguments on every call;
        ''' nothing is read from this client's configuration. Each of the three MemoryStream
        ''' arguments pairs with the name String that follows it. The method neither rewinds nor
        ''' disposes the streams, so the caller keeps ownership and disposes them once the call has
        ''' returned.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As System.IO.MemoryStream, ByVal AttachmentFileName As String, ByVal sOthAttachment As System.IO.MemoryStream, ByVal sOthName As String, ByVal sOthAttachment2 As System.IO.MemoryStream, ByVal sOthName2 As String)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.SendMailWithAttachmentsRequest = New PelnoVik.RS_CALSAVOGeneral.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            inValue.Port = Port
            inValue.MailTo = MailTo
            inValue.MailCc = MailCc
            inValue.Subject = Subject
            inValue.body = body
            inValue.ov_sAttachmentFiles = ov_sAttachmentFiles
            inValue.AttachmentFileName = AttachmentFileName
            inValue.sOthAttachment = sOthAttachment
            inValue.sOthName = sOthName
            inValue.sOthAttachment2 = sOthAttachment2
            inValue.sOthName2 = sOthName2
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.SendMailWithAttachmentsResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and differs from the five-argument
        ''' Sub only by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As PelnoVik.RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundRequest) As PelnoVik.RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GenerateReportAttachmentAndSendMailInBackground
            Return MyBase.Channel.GenerateReportAttachmentAndSendMailInBackground(request)
        End Function
        
        ''' <summary>
        ''' Sends a report path and name, an untyped System.Data.DataTable and two byte arrays. The
        ''' Sub returns when the reply arrives; any work the service does after replying cannot be
        ''' seen from this side.
        ''' </summary>
        Public Sub GenerateReportAttachmentAndSendMailInBackground(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundRequest = New PelnoVik.RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GenerateReportAttachmentAndSendMailInBackgroundResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GenerateReportAttachmentAndSendMailInBackground(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the notice-and-receipt email request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_EmailNoticeNreceipt(ByVal request As PelnoVik.RS_CALSAVOGeneral.EmailNoticeNreceiptRequest) As PelnoVik.RS_CALSAVOGeneral.EmailNoticeNreceiptResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.EmailNoticeNreceipt
            Return MyBase.Channel.EmailNoticeNreceipt(request)
        End Function
        
        ''' <summary>
        ''' Sends only sTempTrnID. SendMailListWithNoticeAndReceipt takes the same single String
        ''' with the same field name but calls a different operation.
        ''' </summary>
        Public Sub EmailNoticeNreceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.EmailNoticeNreceiptRequest = New PelnoVik.RS_CALSAVOGeneral.EmailNoticeNreceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.EmailNoticeNreceiptResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).EmailNoticeNreceipt(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the mail-list notice-and-receipt operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_SendMailListWithNoticeAndReceipt(ByVal request As PelnoVik.RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptRequest) As PelnoVik.RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.SendMailListWithNoticeAndReceipt
            Return MyBase.Channel.SendMailListWithNoticeAndReceipt(request)
        End Function
        
        ''' <summary>
        ''' Same one-argument shape as EmailNoticeNreceipt, so the operation called is the only
        ''' difference between the two Subs.
        ''' </summary>
        Public Sub SendMailListWithNoticeAndReceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptRequest = New PelnoVik.RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.SendMailListWithNoticeAndReceiptResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).SendMailListWithNoticeAndReceipt(inValue)
        End Sub
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and is separated from the
        ''' five-argument Sub only by overload resolution.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailListWithGenerateCrystalReport(ByVal request As PelnoVik.RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportRequest) As PelnoVik.RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.SendMailListWithGenerateCrystalReport
            Return MyBase.Channel.SendMailListWithGenerateCrystalReport(request)
        End Function
        
        ''' <summary>
        ''' Takes exactly the same five arguments, in the same order, as
        ''' GenerateReportAttachmentAndSendMailInBackground, yet sends them to another operation.
        ''' Each of the two can be called where the other was meant without a compile error.
        ''' </summary>
        Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportRequest = New PelnoVik.RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.SendMailListWithGenerateCrystalReportResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).SendMailListWithGenerateCrystalReport(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements the email log read; the overload below supplies the five request fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_GetLog(ByVal request As PelnoVik.RS_CALSAVOGeneral.Email_GetLogRequest) As PelnoVik.RS_CALSAVOGeneral.Email_GetLogResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Email_GetLog
            Return MyBase.Channel.Email_GetLog(request)
        End Function
        
        ''' <summary>
        ''' The dates come first here, then fund code, report type and status.
        ''' Email_RefreshEmailStatus puts fund code and report type before its dates, so code that
        ''' copies the argument order from one call to the other fails to compile for the Date
        ''' positions rather than mixing values silently.
        ''' </summary>
        Public Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qFundCode As String, ByVal ReportType As String, ByVal Status As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailNotificationDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Email_GetLogRequest = New PelnoVik.RS_CALSAVOGeneral.Email_GetLogRequest()
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.Status = Status
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Email_GetLogResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Email_GetLog(inValue)
            Return retVal.Email_GetLogResult
        End Function
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and is told apart from the
        ''' four-argument Sub by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_RefreshEmailStatus(ByVal request As PelnoVik.RS_CALSAVOGeneral.Email_RefreshEmailStatusRequest) As PelnoVik.RS_CALSAVOGeneral.Email_RefreshEmailStatusResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.Email_RefreshEmailStatus
            Return MyBase.Channel.Email_RefreshEmailStatus(request)
        End Function
        
        ''' <summary>
        ''' Takes fund code and report type first, then StartDate and EndDate. Nothing here checks
        ''' that StartDate is not later than EndDate.
        ''' </summary>
        Public Sub Email_RefreshEmailStatus(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.Email_RefreshEmailStatusRequest = New PelnoVik.RS_CALSAVOGeneral.Email_RefreshEmailStatusRequest()
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.Email_RefreshEmailStatusResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).Email_RefreshEmailStatus(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements the general-static add, which sends a table name and a column name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddGeneralStaticCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.AddGeneralStaticCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.AddGeneralStaticCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.AddGeneralStaticCalsavo
            Return MyBase.Channel.AddGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are Strings, table first, then column, and they are copied without
        ''' checks. GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn takes the same pair.
        ''' </summary>
        Public Sub AddGeneralStaticCalsavo(ByVal v_qTable As String, ByVal v_qColumn As String)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.AddGeneralStaticCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.AddGeneralStaticCalsavoRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.AddGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).AddGeneralStaticCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the general-static update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_UpdateGeneralStaticCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.UpdateGeneralStaticCalsavo
            Return MyBase.Channel.UpdateGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the aaDORDAVIOGeneralStaticCalsavoDataTable that the general-static reads
        ''' return, so their rows can be changed and written back.
        ''' </summary>
        Public Sub UpdateGeneralStaticCalsavo(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).UpdateGeneralStaticCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' The implementing member keeps the operation's name; the parameterless function below
        ''' sends an empty request through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoData(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's general-static table with no filter sent.
        ''' GetaaDORDAVIOGeneralStaticSdfbyqTable returns the same type narrowed by table name.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoData() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDataResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDataResult
        End Function
        
        ''' <summary>
        ''' Implements the table-and-column general-static read; the implementing member keeps the
        ''' operation's name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoOneRowData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoOneRowData(request)
        End Function
        
        ''' <summary>
        ''' Despite the name, the result is a whole table type. Nothing on this side limits it to
        ''' one row, so callers should check Rows.Count before they index it.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal v_qTable As String, ByVal v_qColumn As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoOneRowData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult
        End Function
        
        ''' <summary>
        ''' Forwards the read keyed by table name to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfbyqTable
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticSdfbyqTable(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetaaDORDAVIOGeneralStaticCalsavoData, narrowed to one table name.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal v_qTable As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest()
            inValue.v_qTable = v_qTable
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticSdfbyqTable(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticSdfbyqTableResult
        End Function
        
        ''' <summary>
        ''' The implementing member keeps the operation's name and differs from the two-String
        ''' overload by its request parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's Boolean result, not a table, even though the name matches the
        ''' table-returning reads around it. It takes the same table and column pair as
        ''' AddGeneralStaticCalsavo.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal v_qTable As String, ByVal v_qColumn As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult
        End Function
        
        ''' <summary>
        ''' Implements the history read keyed by table and field name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOGeneralStaticHstDataTable, the type that UpdateGeneralStaticSdHst and
        ''' InsertGeneralStaticSdHst accept. The request fields are v_Table and v_FieldName, not the
        ''' v_qTable and v_qColumn used by the non-history reads.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal v_Table As String, ByVal v_FieldName As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult
        End Function
        
        ''' <summary>
        ''' Forwards the history update to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_UpdateGeneralStaticSdHst(ByVal request As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticSdHstRequest) As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticSdHstResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.UpdateGeneralStaticSdHst
            Return MyBase.Channel.UpdateGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' Uses the same table type as InsertGeneralStaticSdHst. Which of the two Subs is called
        ''' decides which service operation receives the rows.
        ''' </summary>
        Public Sub UpdateGeneralStaticSdHst(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticSdHstRequest = New PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.UpdateGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).UpdateGeneralStaticSdHst(inValue)
        End Sub
        
        ''' <summary>
        ''' The implementing member keeps the operation's name; the four-argument overload below
        ''' fills its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(request)
        End Function
        
        ''' <summary>
        ''' The parameters run table, field, date, ID code, which differs from the order in the
        ''' method name. v_Date is the only non-String argument, so misplacing it fails to compile,
        ''' but the three Strings can still be swapped.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal v_Table As String, ByVal v_FieldName As String, ByVal v_Date As Date, ByVal v_IDCode As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest = New PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            inValue.v_Date = v_Date
            inValue.v_IDCode = v_IDCode
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the history insert to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_InsertGeneralStaticSdHst(ByVal request As PelnoVik.RS_CALSAVOGeneral.InsertGeneralStaticSdHstRequest) As PelnoVik.RS_CALSAVOGeneral.InsertGeneralStaticSdHstResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.InsertGeneralStaticSdHst
            Return MyBase.Channel.InsertGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' Shares its argument type and field name with UpdateGeneralStaticSdHst. The whole table
        ''' goes over as given, and only the operation called differs.
        ''' </summary>
        Public Sub InsertGeneralStaticSdHst(ByVal v_qDT As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.InsertGeneralStaticSdHstRequest = New PelnoVik.RS_CALSAVOGeneral.InsertGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.InsertGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).InsertGeneralStaticSdHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Implements the unfiltered budget read; the implementing member keeps the operation's
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBudget(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetBudgetRequest) As PelnoVik.RS_CALSAVOGeneral.GetBudgetResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetBudget
            Return MyBase.Channel.GetBudget(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns every budget row the reply carries.
        ''' Get_BudgetDataByID returns the same type for five keys, and Update_Budget writes it
        ''' back.
        ''' </summary>
        Public Function GetBudget() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetBudgetRequest = New PelnoVik.RS_CALSAVOGeneral.GetBudgetRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetBudgetResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetBudget(inValue)
            Return retVal.GetBudgetResult
        End Function
        
        ''' <summary>
        ''' Implements the file-upload option read; the parameterless function below uses it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileUploadOptionCalsavo(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetFileUploadOptionCalsavoRequest) As PelnoVik.RS_CALSAVOGeneral.GetFileUploadOptionCalsavoResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetFileUploadOptionCalsavo
            Return MyBase.Channel.GetFileUploadOptionCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns aaDORDAVIOFileUploadOptionCalsavoDataTable. No method
        ''' in this class writes that table type back.
        ''' </summary>
        Public Function GetFileUploadOptionCalsavo() As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOFileUploadOptionCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetFileUploadOptionCalsavoRequest = New PelnoVik.RS_CALSAVOGeneral.GetFileUploadOptionCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetFileUploadOptionCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetFileUploadOptionCalsavo(inValue)
            Return retVal.GetFileUploadOptionCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the email-setting lookup by v_settleID to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_CALSAVOGeneral_ISDFGeneralService_GetEmailSettingbyID(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingbyIDRequest) As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingbyIDResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same _EmailSettingDataTable as GetEmailSetting but fills a differently named
        ''' request field, so each key reaches the service under its own name.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_settleID As String) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingbyIDRequest = New PelnoVik.RS_CALSAVOGeneral.GetEmailSettingbyIDRequest()
            inValue.v_settleID = v_settleID
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetEmailSettingbyIDResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
        ''' <summary>
        ''' Implements the distinct-value read; the implementing member keeps the operation's name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetspGetCRExportDistinctValue(ByVal request As PelnoVik.RS_CALSAVOGeneral.GetspGetCRExportDistinctValueRequest) As PelnoVik.RS_CALSAVOGeneral.GetspGetCRExportDistinctValueResponse Implements PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService.GetspGetCRExportDistinctValue
            Return MyBase.Channel.GetspGetCRExportDistinctValue(request)
        End Function
        
        ''' <summary>
        ''' v_arrParamValue is a single String and goes over unchanged, and i_Auto is an Integer
        ''' that is not range-checked here. The four arguments are copied in order into the request
        ''' before spGetCRExportDistinctValueDataTable is returned from the reply.
        ''' </summary>
        Public Function GetspGetCRExportDistinctValue(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String, ByVal i_Auto As Integer) As PelnoVik.RS_RadarReport.dsCALSAVOGeneral.spGetCRExportDistinctValueDataTable
            Dim inValue As PelnoVik.RS_CALSAVOGeneral.GetspGetCRExportDistinctValueRequest = New PelnoVik.RS_CALSAVOGeneral.GetspGetCRExportDistinctValueRequest()
            inValue.v_sRptID = v_sRptID
            inValue.v_sParamName = v_sParamName
            inValue.v_arrParamValue = v_arrParamValue
            inValue.i_Auto = i_Auto
            Dim retVal As PelnoVik.RS_CALSAVOGeneral.GetspGetCRExportDistinctValueResponse = CType(Me,PelnoVik.RS_CALSAVOGeneral.ISDFGeneralService).GetspGetCRExportDistinctValue(inValue)
            Return retVal.GetspGetCRExportDistinctValueResult
        End Function
    End Class
End Namespace
