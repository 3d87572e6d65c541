' Turns calls to a remote service contract into ordinary methods that take plain arguments. For
' each operation, a public wrapper packs its arguments into a new request message and calls the
' contract through this object's own interface implementation. It then returns the single result
' field of the response, or nothing for Sub wrappers. Each interface member only hands the message
' to the channel that the base class builds from the endpoint settings given to the constructor.
' Reads return typed DataTables from dsCALSAVOGeneral or dsClReportWizard, and the update and
' insert wrappers accept the same table types, so a table read by one method can be edited and
' passed to its matching writer. The class holds no state beyond the base class channel, so each
' call is one blocking round trip, and service or transport errors surface as exceptions rather
' than return values.
Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over every member of this class, so stepping
    ''' into a wrapper returns straight to the caller instead of walking through the message
    ''' packing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOGeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVORateRef.ISDFGeneralService)
        Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService
        
        ''' <summary>
        ''' The base class reads the client endpoint for the ISDFGeneralService contract from the
        ''' application configuration. Construction succeeds only when exactly one such endpoint is
        ''' configured; with none, or with several, the base class throws because it cannot choose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element whose name equals endpointConfigurationName, which is how a
        ''' configuration holding several endpoints for this contract is used; an unknown name makes
        ''' the base class throw.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration element but replaces its
        ''' address with remoteAddress, so one configuration entry can point at different servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can also carry identity and address
        ''' headers, which a plain address string cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all, because both binding and address come from code.
        ''' Settings such as timeouts and message size limits must therefore be set on the binding
        ''' before it is passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface half of Update_RptWidget. Advanced browsability hides it from default
        ''' IntelliSense lists, which steers callers to the plain-argument wrapper below. The
        ''' Implements clause, not the member name, ties it to the contract operation, so either
        ''' member can be renamed as long as that clause stays.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Update_RptWidget(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetRequest) As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Update_RptWidget
            ' The base class builds MyBase.Channel on first use, and the call blocks until a
            ' response or fault arrives. After a fault or transport error the channel is left
            ' Faulted and every later call through this client object fails, so the object has to
            ' be aborted and replaced.
            Return MyBase.Channel.Update_RptWidget(request)
        End Function
        
        ''' <summary>
        ''' Sends the table as the whole request payload. As a Sub it hands nothing back, so a call
        ''' that returns without an exception is the only sign the service accepted it; this wrapper
        ''' neither inspects row states nor skips an empty table.
        ''' </summary>
        Public Sub Update_RptWidget(ByVal v_DT As dsCALSAVOGeneral._RptWidgetDataTable)
            ' A new request object is built on every call, so two calls never share a request
            ' message.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetRequest = New PelnoVik.RS_CALSAVORateRef.Update_RptWidgetRequest()
            ' The assignment copies a reference, so the request holds the caller's own table
            ' object, and its contents are read when the message is serialized during the call
            ' below.
            inValue.v_DT = v_DT
            ' The cast to the interface dispatches to whichever member carries the matching
            ' Implements clause, here the function above, instead of resolving to this Sub by its
            ' similar name.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Update_RptWidget(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the per-user lookup; like every interface member in this class, it
        ''' adds nothing to the message and only passes it to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Get_RptWidgetByUserID(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetByUserIDRequest) As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetByUserIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Get_RptWidgetByUserID
            Return MyBase.Channel.Get_RptWidgetByUserID(request)
        End Function
        
        ''' <summary>
        ''' The user ID goes into the request exactly as passed, with no trimming, case change or
        ''' Nothing check, so matching and the result for an unknown ID are decided by the service.
        ''' The table type returned here is the one Update_RptWidget accepts, so rows read here can
        ''' be edited and sent back through it.
        ''' </summary>
        Public Function Get_RptWidgetByUserID(ByVal v_UserID As String) As dsCALSAVOGeneral._RptWidgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetByUserIDRequest = New PelnoVik.RS_CALSAVORateRef.Get_RptWidgetByUserIDRequest()
            inValue.v_UserID = v_UserID
            ' If the service faults or the transport fails, this line throws and the Return below
            ' never runs, so the caller gets an exception rather than a partly filled table.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Get_RptWidgetByUserID(inValue)
            ' Returns whatever table object the response carried in its result field, Nothing
            ' included, so callers that walk Rows should test the result for Nothing first.
            Return retVal.Get_RptWidgetByUserIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetEmailSetting(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEmailSettingRequest) As PelnoVik.RS_CALSAVORateRef.GetEmailSettingResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' The string is copied into the request's sEmailID field. GetEmailSettingbyID returns the
        ''' same table type but sends its argument in a different field to a separate operation, so
        ''' the two lookups are not interchangeable.
        ''' </summary>
        Public Function GetEmailSetting(ByVal sEmailID As String) As dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEmailSettingRequest = New PelnoVik.RS_CALSAVORateRef.GetEmailSettingRequest()
            inValue.sEmailID = sEmailID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEmailSettingResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        ''' <summary>
        ''' Interface member for the user-table update; it forwards the request holding the caller's
        ''' table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Update_RptWidgetUser(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetUserRequest) As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetUserResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Update_RptWidgetUser
            Return MyBase.Channel.Update_RptWidgetUser(request)
        End Function
        
        ''' <summary>
        ''' Counterpart of Get_RptWidgetUserByUserID. Both use the same table type, so a table read
        ''' there can be changed and passed back here in a single call.
        ''' </summary>
        Public Sub Update_RptWidgetUser(ByVal v_DT As dsCALSAVOGeneral._RptWidgetUserDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetUserRequest = New PelnoVik.RS_CALSAVORateRef.Update_RptWidgetUserRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Update_RptWidgetUserResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Update_RptWidgetUser(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Get_RptWidgetUserByUserID(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetUserByUserIDRequest) As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetUserByUserIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Get_RptWidgetUserByUserID
            Return MyBase.Channel.Get_RptWidgetUserByUserID(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as Get_RptWidgetByUserID but calls a separate operation with its own
        ''' table type, so passing one user ID to both yields two independent tables.
        ''' </summary>
        Public Function Get_RptWidgetUserByUserID(ByVal v_UserID As String) As dsCALSAVOGeneral._RptWidgetUserDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetUserByUserIDRequest = New PelnoVik.RS_CALSAVORateRef.Get_RptWidgetUserByUserIDRequest()
            inValue.v_UserID = v_UserID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_RptWidgetUserByUserIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Get_RptWidgetUserByUserID(inValue)
            Return retVal.Get_RptWidgetUserByUserIDResult
        End Function
        
        ''' <summary>
        ''' This interface member shares its name with the wrapper below. The two are overloads told
        ''' apart only by their parameter lists: a request message here, no arguments in the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGroupValidation(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGroupValidationRequest) As PelnoVik.RS_CALSAVORateRef.GetGroupValidationResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetGroupValidation
            Return MyBase.Channel.GetGroupValidation(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the request message is sent with no fields set and no filtering
        ''' happens on this side. The result type is shared with GetGroupValidationByFieldName, so
        ''' code that handles one result can handle the other.
        ''' </summary>
        Public Function GetGroupValidation() As dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGroupValidationRequest = New PelnoVik.RS_CALSAVORateRef.GetGroupValidationRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGroupValidationResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetGroupValidation(inValue)
            Return retVal.GetGroupValidationResult
        End Function
        
        ''' <summary>
        ''' Interface member for the field-name filter; it forwards the message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetGroupValidationByFieldName(ByVal request As PelnoVik.RS_CALSAVORateRef.GetGroupValidationByFieldNameRequest) As PelnoVik.RS_CALSAVORateRef.GetGroupValidationByFieldNameResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetGroupValidationByFieldName
            Return MyBase.Channel.GetGroupValidationByFieldName(request)
        End Function
        
        ''' <summary>
        ''' Narrows the same lookup by a field name that is passed unchanged. An empty string or
        ''' Nothing is sent as it is, and what that matches is decided by the service.
        ''' </summary>
        Public Function GetGroupValidationByFieldName(ByVal v_sFieldName As String) As dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetGroupValidationByFieldNameRequest = New PelnoVik.RS_CALSAVORateRef.GetGroupValidationByFieldNameRequest()
            inValue.v_sFieldName = v_sFieldName
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetGroupValidationByFieldNameResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetGroupValidationByFieldName(inValue)
            Return retVal.GetGroupValidationByFieldNameResult
        End Function
        
        ''' <summary>
        ''' Interface member with the same name as its parameter-free wrapper, distinguished from it
        ''' only by taking the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOManagerCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOManagerCalsavo
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Parameter-free lookup that returns the same table type as
        ''' GetaaDORDAVIOManagerCalsavoByIntExt, which differs only by sending an Integer filter.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavo() As dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOManagerCalsavo(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoByIntExtRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoByIntExtResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOManagerCalsavoByIntExt
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavoByIntExt(request)
        End Function
        
        ''' <summary>
        ''' The Integer is copied into the request with no range check. Values such as 0, 1 or -1
        ''' all reach the service unchanged, and the service's handling of each decides which rows
        ''' come back.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal v_iIntExt As Integer) As dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoByIntExtRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoByIntExtRequest()
            inValue.v_iIntExt = v_iIntExt
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOManagerCalsavoByIntExtResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOManagerCalsavoByIntExt(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoByIntExtResult
        End Function
        
        ''' <summary>
        ''' Another interface member that shares the wrapper's name and differs from it only by
        ''' taking the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Returns the full mapping table, with the same type the filtered lookups below return and
        ''' that Update_aaDORDAVIOMngExtMapCashCPPdf accepts.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdf() As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            ' The request carries no fields, so the whole selection is made by the service.
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdf(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Filters the mapping table by stock code alone;
        ''' GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode filters on both codes in one
        ''' call.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal v_sStockCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by v_sExtMgrCPCode alone. The result type matches the stock-code lookup, so the
        ''' same handling code serves both.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal v_sExtMgrCPCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest()
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Both codes are Strings, so swapped arguments compile and silently query the wrong pair.
        ''' The first argument always goes into v_sStockCode and the second into v_sExtMgrCPCode.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_CALSAVORateRef.Update_aaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Update_aaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.Update_aaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table type that all four mapping lookups above return, so a table read with
        ''' any of them can be edited and passed here. This wrapper applies no row-state filtering
        ''' and returns nothing.
        ''' </summary>
        Public Sub Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal v_DT As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_aaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_CALSAVORateRef.Update_aaDORDAVIOMngExtMapCashCPPdfRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Update_aaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Update_aaDORDAVIOMngExtMapCashCPPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member named like the wrapper below and separated from it by parameter list:
        ''' one request message here, five plain values there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddEventLog(ByVal request As PelnoVik.RS_CALSAVORateRef.AddEventLogRequest) As PelnoVik.RS_CALSAVORateRef.AddEventLogResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.AddEventLog
            Return MyBase.Channel.AddEventLog(request)
        End Function
        
        ''' <summary>
        ''' Copies all five values into the request without checks; the caller must supply v_sPCName
        ''' itself, because nothing here fills in a machine name. The Boolean comes from the
        ''' service, so a returned False and a thrown exception are separate outcomes the caller has
        ''' to handle.
        ''' </summary>
        Public Function AddEventLog(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, ByVal v_sPCName As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.AddEventLogRequest = New PelnoVik.RS_CALSAVORateRef.AddEventLogRequest()
            inValue.v_sEvtType = v_sEvtType
            inValue.v_sEvtSource = v_sEvtSource
            ' v_iEventNo is the only numeric field, and any Integer, including 0 or a negative
            ' number, is passed through as it is.
            inValue.v_iEventNo = v_iEventNo
            inValue.v_sEvtDesc = v_sEvtDesc
            inValue.v_sPCName = v_sPCName
            Dim retVal As PelnoVik.RS_CALSAVORateRef.AddEventLogResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).AddEventLog(inValue)
            Return retVal.AddEventLogResult
        End Function
        
        ''' <summary>
        ''' Interface member for the report attribute update; it forwards the request holding a
        ''' dsClReportWizard table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_UpdateRptAttributeCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateRptAttributeCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateRptAttributeCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.UpdateRptAttributeCalsavo
            Return MyBase.Channel.UpdateRptAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' This method takes a table from dsClReportWizard, not dsCALSAVOGeneral. It is the same table
        ''' type that the three report attribute getters below return.
        ''' </summary>
        Public Sub UpdateRptAttributeCalsavo(ByVal DT As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateRptAttributeCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateRptAttributeCalsavoRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateRptAttributeCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).UpdateRptAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member for the fund attribute lookup; it forwards the single-field request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetFundRptAttributeByAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundRptAttributeByAttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundRptAttributeByAttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetFundRptAttributeByAttribute
            Return MyBase.Channel.GetFundRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' The result uses the same table type that UpdateRptAttributeCalsavo accepts, so rows read
        ''' here can be edited and sent back through that method.
        ''' </summary>
        Public Function GetFundRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFundRptAttributeByAttributeRequest = New PelnoVik.RS_CALSAVORateRef.GetFundRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFundRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetFundRptAttributeByAttribute(inValue)
            Return retVal.GetFundRptAttributeByAttributeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetStockRptAttributeByAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockRptAttributeByAttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockRptAttributeByAttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetStockRptAttributeByAttribute
            Return MyBase.Channel.GetStockRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' Takes the same kind of argument as GetFundRptAttributeByAttribute but calls a separate
        ''' service operation, so switching between the two changes which operation answers, not
        ''' just the filter.
        ''' </summary>
        Public Function GetStockRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetStockRptAttributeByAttributeRequest = New PelnoVik.RS_CALSAVORateRef.GetStockRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetStockRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetStockRptAttributeByAttribute(inValue)
            Return retVal.GetStockRptAttributeByAttributeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetReportAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByStockCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetReportAttributeByStockCode
            Return MyBase.Channel.GetReportAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Keyed by a stock code instead of an attribute, yet it returns the same table type, so
        ''' its rows can go back through UpdateRptAttributeCalsavo like the rows from the attribute
        ''' lookups.
        ''' </summary>
        Public Function GetReportAttributeByStockCode(ByVal v_strStockCode As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByStockCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetReportAttributeByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByStockCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetReportAttributeByStockCode(inValue)
            Return retVal.GetReportAttributeByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByRptAttGrpNAttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByRptAttGrpNAttributeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetReportAttributeByRptAttGrpNAttribute
            Return MyBase.Channel.GetReportAttributeByRptAttGrpNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Takes two String filters in a fixed order, group first and attribute second; swapped
        ''' arguments compile without warning and query the wrong combination.
        ''' </summary>
        Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByRptAttGrpNAttributeRequest = New PelnoVik.RS_CALSAVORateRef.GetReportAttributeByRptAttGrpNAttributeRequest()
            inValue.v_strRptAttGrp = v_strRptAttGrp
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetReportAttributeByRptAttGrpNAttributeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetReportAttributeByRptAttGrpNAttribute(inValue)
            Return retVal.GetReportAttributeByRptAttGrpNAttributeResult
        End Function
        
        ''' <summary>
        ''' Interface member that shares its name with the wrapper below; the request message
        ''' parameter keeps the two overloads apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.UpdateaaDORDAVIOPriceChangeLimitCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOPriceChangeLimitCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The Double goes into the request unscaled and unchecked: 12.5 reaches the service as
        ''' 12.5 and 0.125 as 0.125, so the caller must send the value in the form the service
        ''' expects. The two strings are passed unchanged alongside it, and the Boolean answer is
        ''' the service's own.
        ''' </summary>
        Public Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest()
            inValue.sLimitType = sLimitType
            inValue.sCorpEvt = sCorpEvt
            inValue.LimitPercentage = LimitPercentage
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).UpdateaaDORDAVIOPriceChangeLimitCalsavo(inValue)
            Return retVal.UpdateaaDORDAVIOPriceChangeLimitCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_Update_Budget(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_BudgetRequest) As PelnoVik.RS_CALSAVORateRef.Update_BudgetResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Update_Budget
            Return MyBase.Channel.Update_Budget(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table type returned by GetBudget and Get_BudgetDataByID, so either read can
        ''' feed this update; nothing is returned.
        ''' </summary>
        Public Sub Update_Budget(ByVal v_DT As dsCALSAVOGeneral._BudgetDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Update_BudgetRequest = New PelnoVik.RS_CALSAVORateRef.Update_BudgetRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Update_BudgetResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Update_Budget(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_BudgetDataByID(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_BudgetDataByIDRequest) As PelnoVik.RS_CALSAVORateRef.Get_BudgetDataByIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Get_BudgetDataByID
            Return MyBase.Channel.Get_BudgetDataByID(request)
        End Function
        
        ''' <summary>
        ''' Takes five String filters in a fixed order: budget code, year, group title, currency,
        ''' asset class. Because the year is a String too, nothing here checks it numerically, and
        ''' swapping any two arguments still compiles.
        ''' </summary>
        Public Function Get_BudgetDataByID(ByVal v_qBudgetCode As String, ByVal v_Year As String, ByVal v_GroupTitle As String, ByVal v_Currency As String, ByVal v_qAssetClass As String) As dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Get_BudgetDataByIDRequest = New PelnoVik.RS_CALSAVORateRef.Get_BudgetDataByIDRequest()
            inValue.v_qBudgetCode = v_qBudgetCode
            inValue.v_Year = v_Year
            inValue.v_GroupTitle = v_GroupTitle
            inValue.v_Currency = v_Currency
            inValue.v_qAssetClass = v_qAssetClass
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Get_BudgetDataByIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Get_BudgetDataByID(inValue)
            Return retVal.Get_BudgetDataByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByStockcodeProductTypeCPcode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetDataByStockcodeProductTypeCPcodeRequest) As PelnoVik.RS_CALSAVORateRef.GetDataByStockcodeProductTypeCPcodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetDataByStockcodeProductTypeCPcode
            Return MyBase.Channel.GetDataByStockcodeProductTypeCPcode(request)
        End Function
        
        ''' <summary>
        ''' Takes three String filters in the order qStockCode, qProductType, qCPCode. The result
        ''' type is the one GetDataByqQuotationID returns and UpdateFoDORDAVIOQuotationTrn accepts.
        ''' </summary>
        Public Function GetDataByStockcodeProductTypeCPcode(ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String) As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetDataByStockcodeProductTypeCPcodeRequest = New PelnoVik.RS_CALSAVORateRef.GetDataByStockcodeProductTypeCPcodeRequest()
            inValue.qStockCode = qStockCode
            inValue.qProductType = qProductType
            inValue.qCPCode = qCPCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetDataByStockcodeProductTypeCPcodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetDataByStockcodeProductTypeCPcode(inValue)
            Return retVal.GetDataByStockcodeProductTypeCPcodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetDataByqQuotationID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetDataByqQuotationIDRequest) As PelnoVik.RS_CALSAVORateRef.GetDataByqQuotationIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetDataByqQuotationID
            Return MyBase.Channel.GetDataByqQuotationID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by a single quotation ID string. The result is still a table, so callers reach
        ''' the row through Rows and should allow for zero rows.
        ''' </summary>
        Public Function GetDataByqQuotationID(ByVal qQuotationID As String) As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetDataByqQuotationIDRequest = New PelnoVik.RS_CALSAVORateRef.GetDataByqQuotationIDRequest()
            inValue.qQuotationID = qQuotationID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetDataByqQuotationIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetDataByqQuotationID(inValue)
            Return retVal.GetDataByqQuotationIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_UpdateFoDORDAVIOQuotationTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOQuotationTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOQuotationTrnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.UpdateFoDORDAVIOQuotationTrn
            Return MyBase.Channel.UpdateFoDORDAVIOQuotationTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the quotation table back in one request, so rows fetched by either lookup above
        ''' can be edited and passed here.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOQuotationTrn(ByVal v_dtTable As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOQuotationTrnRequest = New PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOQuotationTrnRequest()
            inValue.v_dtTable = v_dtTable
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOQuotationTrnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).UpdateFoDORDAVIOQuotationTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the mail request, attachments included, as one message, so the message size
        ''' limits of the bindings in use govern how large the attachments can be.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SendMailWithAttachments(ByVal request As PelnoVik.RS_CALSAVORateRef.SendMailWithAttachmentsRequest) As PelnoVik.RS_CALSAVORateRef.SendMailWithAttachmentsResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' Copies all fifteen values into the request. The host, port, user name, password and
        ''' sender settings travel in the message with the content, and this method opens no mail
        ''' connection of its own. Each attachment stream is paired with the name after it:
        ''' ov_sAttachmentFiles with AttachmentFileName, sOthAttachment with sOthName,
        ''' sOthAttachment2 with sOthName2.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As System.IO.MemoryStream, ByVal AttachmentFileName As String, ByVal sOthAttachment As System.IO.MemoryStream, ByVal sOthName As String, ByVal sOthAttachment2 As System.IO.MemoryStream, ByVal sOthName2 As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.SendMailWithAttachmentsRequest = New PelnoVik.RS_CALSAVORateRef.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            ' Port is an Integer copied without a range check; 25 or 587 reach the service exactly
            ' as given.
            inValue.Port = Port
            inValue.MailTo = MailTo
            inValue.MailCc = MailCc
            inValue.Subject = Subject
            inValue.body = body
            ' The MemoryStream objects go into the request as they are, and this method neither
            ' rewinds nor disposes them. The caller keeps ownership and disposes them after the
            ' call.
            inValue.ov_sAttachmentFiles = ov_sAttachmentFiles
            inValue.AttachmentFileName = AttachmentFileName
            inValue.sOthAttachment = sOthAttachment
            inValue.sOthName = sOthName
            inValue.sOthAttachment2 = sOthAttachment2
            inValue.sOthName2 = sOthName2
            ' As a Sub this returns no result, so a completed call only shows that the service
            ' answered without a fault.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.SendMailWithAttachmentsResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member that shares its name with the wrapper below and differs only by taking
        ''' the request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As PelnoVik.RS_CALSAVORateRef.GenerateReportAttachmentAndSendMailInBackgroundRequest) As PelnoVik.RS_CALSAVORateRef.GenerateReportAttachmentAndSendMailInBackgroundResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GenerateReportAttachmentAndSendMailInBackground
            Return MyBase.Channel.GenerateReportAttachmentAndSendMailInBackground(request)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list as SendMailListWithGenerateCrystalReport but calls a
        ''' separate operation. dtInfo is an untyped DataTable, so its columns are not checked at
        ''' compile time, and the extra attachments are byte arrays here rather than the streams
        ''' SendMailWithAttachments uses.
        ''' </summary>
        Public Sub GenerateReportAttachmentAndSendMailInBackground(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GenerateReportAttachmentAndSendMailInBackgroundRequest = New PelnoVik.RS_CALSAVORateRef.GenerateReportAttachmentAndSendMailInBackgroundRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            ' Like every wrapper here, the call blocks until the service responds; any work done
            ' in the background belongs to the service.
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GenerateReportAttachmentAndSendMailInBackgroundResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GenerateReportAttachmentAndSendMailInBackground(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_EmailNoticeNreceipt(ByVal request As PelnoVik.RS_CALSAVORateRef.EmailNoticeNreceiptRequest) As PelnoVik.RS_CALSAVORateRef.EmailNoticeNreceiptResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.EmailNoticeNreceipt
            Return MyBase.Channel.EmailNoticeNreceipt(request)
        End Function
        
        ''' <summary>
        ''' Sends only sTempTrnID. SendMailListWithNoticeAndReceipt takes the same single string but
        ''' is a separate operation, so choosing between the two selects the service action, not a
        ''' different argument.
        ''' </summary>
        Public Sub EmailNoticeNreceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.EmailNoticeNreceiptRequest = New PelnoVik.RS_CALSAVORateRef.EmailNoticeNreceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.EmailNoticeNreceiptResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).EmailNoticeNreceipt(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_SendMailListWithNoticeAndReceipt(ByVal request As PelnoVik.RS_CALSAVORateRef.SendMailListWithNoticeAndReceiptRequest) As PelnoVik.RS_CALSAVORateRef.SendMailListWithNoticeAndReceiptResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.SendMailListWithNoticeAndReceipt
            Return MyBase.Channel.SendMailListWithNoticeAndReceipt(request)
        End Function
        
        Public Sub SendMailListWithNoticeAndReceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.SendMailListWithNoticeAndReceiptRequest = New PelnoVik.RS_CALSAVORateRef.SendMailListWithNoticeAndReceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.SendMailListWithNoticeAndReceiptResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).SendMailListWithNoticeAndReceipt(inValue)
        End Sub
        
        ''' <summary>
        ''' Interface member named like its wrapper; the request message parameter is what separates
        ''' the two overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SendMailListWithGenerateCrystalReport(ByVal request As PelnoVik.RS_CALSAVORateRef.SendMailListWithGenerateCrystalReportRequest) As PelnoVik.RS_CALSAVORateRef.SendMailListWithGenerateCrystalReportResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.SendMailListWithGenerateCrystalReport
            Return MyBase.Channel.SendMailListWithGenerateCrystalReport(request)
        End Function
        
        ''' <summary>
        ''' Matches GenerateReportAttachmentAndSendMailInBackground argument for argument, and only
        ''' the operation called differs, so the two can be swapped by mistake without any compile
        ''' error.
        ''' </summary>
        Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As DataTable, ByVal ov_sOthAttachmentFiles() As Byte, ByVal ov_sOthAttachmentFiles2() As Byte)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.SendMailListWithGenerateCrystalReportRequest = New PelnoVik.RS_CALSAVORateRef.SendMailListWithGenerateCrystalReportRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            Dim retVal As PelnoVik.RS_CALSAVORateRef.SendMailListWithGenerateCrystalReportResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).SendMailListWithGenerateCrystalReport(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Email_GetLog(ByVal request As PelnoVik.RS_CALSAVORateRef.Email_GetLogRequest) As PelnoVik.RS_CALSAVORateRef.Email_GetLogResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Email_GetLog
            Return MyBase.Channel.Email_GetLog(request)
        End Function
        
        ''' <summary>
        ''' The two Date values are copied without an ordering check, so a StartDate later than
        ''' EndDate still reaches the service. The three strings follow in the order qFundCode,
        ''' ReportType, Status.
        ''' </summary>
        Public Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qFundCode As String, ByVal ReportType As String, ByVal Status As String) As dsCALSAVOGeneral._EmailNotificationDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Email_GetLogRequest = New PelnoVik.RS_CALSAVORateRef.Email_GetLogRequest()
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.Status = Status
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Email_GetLogResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Email_GetLog(inValue)
            Return retVal.Email_GetLogResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Email_RefreshEmailStatus(ByVal request As PelnoVik.RS_CALSAVORateRef.Email_RefreshEmailStatusRequest) As PelnoVik.RS_CALSAVORateRef.Email_RefreshEmailStatusResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.Email_RefreshEmailStatus
            Return MyBase.Channel.Email_RefreshEmailStatus(request)
        End Function
        
        ''' <summary>
        ''' The parameter order differs from Email_GetLog: here qFundCode and ReportType come first
        ''' and the dates last, so code moved from one call to the other must reorder its arguments.
        ''' </summary>
        Public Sub Email_RefreshEmailStatus(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.Email_RefreshEmailStatusRequest = New PelnoVik.RS_CALSAVORateRef.Email_RefreshEmailStatusRequest()
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As PelnoVik.RS_CALSAVORateRef.Email_RefreshEmailStatusResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).Email_RefreshEmailStatus(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddGeneralStaticCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.AddGeneralStaticCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.AddGeneralStaticCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.AddGeneralStaticCalsavo
            Return MyBase.Channel.AddGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a table name and a column name as two strings and returns nothing. The same pair
        ''' of strings also keys GetaaDORDAVIOGeneralStaticCalsavoOneRowData and
        ''' GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn.
        ''' </summary>
        Public Sub AddGeneralStaticCalsavo(ByVal v_qTable As String, ByVal v_qColumn As String)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.AddGeneralStaticCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.AddGeneralStaticCalsavoRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVORateRef.AddGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).AddGeneralStaticCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_UpdateGeneralStaticCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.UpdateGeneralStaticCalsavo
            Return MyBase.Channel.UpdateGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table type that GetaaDORDAVIOGeneralStaticCalsavoData, the one-row lookup
        ''' and GetaaDORDAVIOGeneralStaticSdfbyqTable return, so rows from any of them can be edited
        ''' and sent back here.
        ''' </summary>
        Public Sub UpdateGeneralStaticCalsavo(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticCalsavoRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).UpdateGeneralStaticCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDataResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoData(request)
        End Function
        
        ''' <summary>
        ''' Parameter-free read that sends an empty request, so the service alone decides which rows
        ''' fill the returned table.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoData() As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDataRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDataRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDataResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoOneRowData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoOneRowData(request)
        End Function
        
        ''' <summary>
        ''' Despite the one-row name, the result is a full table type and nothing here limits it to
        ''' one row, so callers should check Rows.Count before reading Rows(0).
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal v_qTable As String, ByVal v_qColumn As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoOneRowData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfbyqTable
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticSdfbyqTable(request)
        End Function
        
        ''' <summary>
        ''' Filters by table name only. Use GetaaDORDAVIOGeneralStaticCalsavoOneRowData when the column is
        ''' also known.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal v_qTable As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest()
            inValue.v_qTable = v_qTable
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticSdfbyqTable(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticSdfbyqTableResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(request)
        End Function
        
        ''' <summary>
        ''' Takes the same pair of strings as the one-row lookup but returns only the service's
        ''' Boolean, with no row data.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal v_qTable As String, ByVal v_qColumn As String) As Boolean
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(request)
        End Function
        
        ''' <summary>
        ''' Reads the history table type by table name and field name. This type is separate from
        ''' the one the static-data methods above use, so its rows go back through
        ''' UpdateGeneralStaticSdHst or InsertGeneralStaticSdHst, not UpdateGeneralStaticCalsavo.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal v_Table As String, ByVal v_FieldName As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_UpdateGeneralStaticSdHst(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticSdHstRequest) As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticSdHstResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.UpdateGeneralStaticSdHst
            Return MyBase.Channel.UpdateGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' UpdateGeneralStaticSdHst and InsertGeneralStaticSdHst take the same table type and
        ''' differ only in the operation they call, so the compiler cannot catch a call to the wrong
        ''' one.
        ''' </summary>
        Public Sub UpdateGeneralStaticSdHst(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticSdHstRequest = New PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.UpdateGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).UpdateGeneralStaticSdHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(request)
        End Function
        
        ''' <summary>
        ''' The date is the third argument even though the method name lists it first. Values go
        ''' into the request in the order table name, field name, date, ID code.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal v_Table As String, ByVal v_FieldName As String, ByVal v_Date As Date, ByVal v_IDCode As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest = New PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            inValue.v_Date = v_Date
            inValue.v_IDCode = v_IDCode
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_InsertGeneralStaticSdHst(ByVal request As PelnoVik.RS_CALSAVORateRef.InsertGeneralStaticSdHstRequest) As PelnoVik.RS_CALSAVORateRef.InsertGeneralStaticSdHstResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.InsertGeneralStaticSdHst
            Return MyBase.Channel.InsertGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' Sends the history table to the insert operation rather than the update one; apart from
        ''' that it builds the same one-field request as UpdateGeneralStaticSdHst.
        ''' </summary>
        Public Sub InsertGeneralStaticSdHst(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_CALSAVORateRef.InsertGeneralStaticSdHstRequest = New PelnoVik.RS_CALSAVORateRef.InsertGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_CALSAVORateRef.InsertGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).InsertGeneralStaticSdHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBudget(ByVal request As PelnoVik.RS_CALSAVORateRef.GetBudgetRequest) As PelnoVik.RS_CALSAVORateRef.GetBudgetResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetBudget
            Return MyBase.Channel.GetBudget(request)
        End Function
        
        ''' <summary>
        ''' Parameter-free budget read; it shares its table type with Get_BudgetDataByID and
        ''' Update_Budget.
        ''' </summary>
        Public Function GetBudget() As dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetBudgetRequest = New PelnoVik.RS_CALSAVORateRef.GetBudgetRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetBudgetResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetBudget(inValue)
            Return retVal.GetBudgetResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFileUploadOptionCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFileUploadOptionCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.GetFileUploadOptionCalsavoResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetFileUploadOptionCalsavo
            Return MyBase.Channel.GetFileUploadOptionCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Parameter-free read of the upload option table; no method in this client sends this
        ''' table type back to the service.
        ''' </summary>
        Public Function GetFileUploadOptionCalsavo() As dsCALSAVOGeneral.aaDORDAVIOFileUploadOptionCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetFileUploadOptionCalsavoRequest = New PelnoVik.RS_CALSAVORateRef.GetFileUploadOptionCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetFileUploadOptionCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetFileUploadOptionCalsavo(inValue)
            Return retVal.GetFileUploadOptionCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFGeneralService_GetEmailSettingbyID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetEmailSettingbyIDRequest) As PelnoVik.RS_CALSAVORateRef.GetEmailSettingbyIDResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Sends its string in the request's v_settleID field, a different field from
        ''' GetEmailSetting's sEmailID, although both return the email setting table type.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_settleID As String) As dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetEmailSettingbyIDRequest = New PelnoVik.RS_CALSAVORateRef.GetEmailSettingbyIDRequest()
            inValue.v_settleID = v_settleID
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetEmailSettingbyIDResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetspGetCRExportDistinctValue(ByVal request As PelnoVik.RS_CALSAVORateRef.GetspGetCRExportDistinctValueRequest) As PelnoVik.RS_CALSAVORateRef.GetspGetCRExportDistinctValueResponse Implements PelnoVik.RS_CALSAVORateRef.ISDFGeneralService.GetspGetCRExportDistinctValue
            Return MyBase.Channel.GetspGetCRExportDistinctValue(request)
        End Function
        
        ''' <summary>
        ''' v_arrParamValue is typed as a single String, so the caller formats its content. It is
        ''' sent unchanged together with the report ID and parameter name, in that order after them.
        ''' </summary>
        Public Function GetspGetCRExportDistinctValue(ByVal v_sRptID As String, ByVal v_sParamName As String, ByVal v_arrParamValue As String) As dsCALSAVOGeneral.spGetCRExportDistinctValueDataTable
            Dim inValue As PelnoVik.RS_CALSAVORateRef.GetspGetCRExportDistinctValueRequest = New PelnoVik.RS_CALSAVORateRef.GetspGetCRExportDistinctValueRequest()
            inValue.v_sRptID = v_sRptID
            inValue.v_sParamName = v_sParamName
            inValue.v_arrParamValue = v_arrParamValue
            Dim retVal As PelnoVik.RS_CALSAVORateRef.GetspGetCRExportDistinctValueResponse = CType(Me,PelnoVik.RS_CALSAVORateRef.ISDFGeneralService).GetspGetCRExportDistinctValue(inValue)
            Return retVal.GetspGetCRExportDistinctValueResult
        End Function
    End Class
    
End Namespace
