' Exposes a remote settings, reporting and mail service to the rest of the program as ordinary
' method calls over a WCF channel. Every operation appears twice. One member is message-level: it
' takes a request object and hands it straight to the inherited Channel. The other is a
' convenience overload: it fills that request from plain arguments, calls the message-level member
' through the service interface, and unwraps the single result property. Data travels as typed
' DataTables, strings, dates, numbers, byte arrays and memory streams, and none of it is
' validated, cached or transformed on this side. The only state is the channel held by ClientBase,
' so an instance needs a usable endpoint from one of its constructors before any call, and a
' communication failure reaches the caller as an exception from that channel rather than as a
' return value.
Imports System.IO

Namespace RS_Setting
    
    ''' <summary>
    ''' Channel creation, opening and endpoint binding come from ClientBase. The class also
    ''' implements the service contract itself, so each convenience overload can route through the
    ''' interface mapping instead of naming the message-level member directly. DebuggerStepThrough
    ''' makes Step Into pass over these members, so stepping from calling code lands back in the
    ''' caller rather than inside the proxy.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOGeneralServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Setting.ISDFGeneralService)
        Implements PelnoVik.RS_Setting.ISDFGeneralService
        
        ''' <summary>
        ''' Takes the endpoint for the ISDFGeneralService contract from the application's
        ''' configuration. WCF raises an error at construction when that configuration holds no
        ''' endpoint for the contract, or holds several and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks one named endpoint element from configuration, which lets a configuration file
        ''' list several endpoints for this contract. The string must match that endpoint's name
        ''' attribute exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named configuration endpoint but replaces its
        ''' address with the given URI string. The same configured binding can then point at a
        ''' different server without editing configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string-address overload, except that an EndpointAddress can carry
        ''' identity and headers together with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration at all, because the caller supplies both binding
        ''' and address in code. Of the five constructors, this is the only one that works when the
        ''' configuration file has no endpoint for the contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of Update_RptWidget: it hands the prebuilt request to
        ''' Channel unchanged. EditorBrowsable Advanced hides it from normal IntelliSense lists. The
        ''' prefixed name keeps it apart from the simpler overload below. The Implements clause, not
        ''' the name, is what binds it to the contract, so renaming it is harmless as long as that
        ''' clause stays.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Update_RptWidget(ByVal request As PelnoVik.RS_Setting.Update_RptWidgetRequest) As PelnoVik.RS_Setting.Update_RptWidgetResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Update_RptWidget
            Return MyBase.Channel.Update_RptWidget(request)
        End Function
        
        ''' <summary>
        ''' Wraps a widget table in a request and sends it. The table is serialized into the
        ''' message, so nothing the service does to its copy changes the rows or row states of the
        ''' caller's table.
        ''' </summary>
        Public Sub Update_RptWidget(ByVal v_DT As dsCALSAVOGeneral._RptWidgetDataTable)
            Dim inValue As PelnoVik.RS_Setting.Update_RptWidgetRequest = New PelnoVik.RS_Setting.Update_RptWidgetRequest()
            inValue.v_DT = v_DT
            ' The cast to the contract interface is what reaches the prefixed member above: its
            ' public name differs from the operation name, so the call through the interface lets
            ' the Implements mapping select it. Being a Sub, this method gives the caller nothing
            ' to check, so an exception from the channel is the only sign that the update did not
            ' go through.
            Dim retVal As PelnoVik.RS_Setting.Update_RptWidgetResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Update_RptWidget(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the lookup request to Channel. Any exception raised there, such as a
        ''' TimeoutException or a FaultException carrying a service error, propagates unchanged
        ''' because nothing here catches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Get_RptWidgetByUserID(ByVal request As PelnoVik.RS_Setting.Get_RptWidgetByUserIDRequest) As PelnoVik.RS_Setting.Get_RptWidgetByUserIDResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Get_RptWidgetByUserID
            Return MyBase.Channel.Get_RptWidgetByUserID(request)
        End Function
        
        ''' <summary>
        ''' Looks up widget rows for one user ID. The ID is copied into the request as given, so
        ''' Nothing or an empty string reaches the service unchanged and the service decides what
        ''' comes back.
        ''' </summary>
        Public Function Get_RptWidgetByUserID(ByVal v_UserID As String) As dsCALSAVOGeneral._RptWidgetDataTable
            Dim inValue As PelnoVik.RS_Setting.Get_RptWidgetByUserIDRequest = New PelnoVik.RS_Setting.Get_RptWidgetByUserIDRequest()
            inValue.v_UserID = v_UserID
            Dim retVal As PelnoVik.RS_Setting.Get_RptWidgetByUserIDResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Get_RptWidgetByUserID(inValue)
            ' The result property is returned without a check, so a response that carries no table
            ' gives the caller Nothing, not an empty table.
            Return retVal.Get_RptWidgetByUserIDResult
        End Function
        
        ''' <summary>
        ''' Message-level form of GetEmailSetting. Its request carries the key in sEmailID, unlike
        ''' GetEmailSettingbyID further down, which fills v_settleID, although both return the same
        ''' email-setting table type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetEmailSetting(ByVal request As PelnoVik.RS_Setting.GetEmailSettingRequest) As PelnoVik.RS_Setting.GetEmailSettingResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetEmailSetting
            Return MyBase.Channel.GetEmailSetting(request)
        End Function
        
        ''' <summary>
        ''' Fetches email settings keyed by sEmailID. A caller holding the other kind of key must
        ''' use GetEmailSettingbyID instead: swapping the two compiles, because both take one
        ''' String, but the value lands in the wrong request field.
        ''' </summary>
        Public Function GetEmailSetting(ByVal sEmailID As String) As dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_Setting.GetEmailSettingRequest = New PelnoVik.RS_Setting.GetEmailSettingRequest()
            inValue.sEmailID = sEmailID
            Dim retVal As PelnoVik.RS_Setting.GetEmailSettingResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetEmailSetting(inValue)
            Return retVal.GetEmailSettingResult
        End Function
        
        ''' <summary>
        ''' Hands the widget-user update request to Channel unchanged, like the other prefixed
        ''' members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Update_RptWidgetUser(ByVal request As PelnoVik.RS_Setting.Update_RptWidgetUserRequest) As PelnoVik.RS_Setting.Update_RptWidgetUserResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Update_RptWidgetUser
            Return MyBase.Channel.Update_RptWidgetUser(request)
        End Function
        
        ''' <summary>
        ''' Sends a widget-user table to be saved. It mirrors Update_RptWidget, but its parameter is
        ''' the separate _RptWidgetUserDataTable type, so a widget table cannot be passed here by
        ''' mistake.
        ''' </summary>
        Public Sub Update_RptWidgetUser(ByVal v_DT As dsCALSAVOGeneral._RptWidgetUserDataTable)
            Dim inValue As PelnoVik.RS_Setting.Update_RptWidgetUserRequest = New PelnoVik.RS_Setting.Update_RptWidgetUserRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_Setting.Update_RptWidgetUserResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Update_RptWidgetUser(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel forwarder for the widget-user lookup, reached from the overload below through
        ''' the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Get_RptWidgetUserByUserID(ByVal request As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDRequest) As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Get_RptWidgetUserByUserID
            Return MyBase.Channel.Get_RptWidgetUserByUserID(request)
        End Function
        
        ''' <summary>
        ''' Returns widget-user rows for a user ID. The result has the same typed table as the input
        ''' of Update_RptWidgetUser, so a caller can edit the rows it gets here and send the table
        ''' back through that method.
        ''' </summary>
        Public Function Get_RptWidgetUserByUserID(ByVal v_UserID As String) As dsCALSAVOGeneral._RptWidgetUserDataTable
            Dim inValue As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDRequest = New PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDRequest()
            inValue.v_UserID = v_UserID
            Dim retVal As PelnoVik.RS_Setting.Get_RptWidgetUserByUserIDResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Get_RptWidgetUserByUserID(inValue)
            Return retVal.Get_RptWidgetUserByUserIDResult
        End Function
        
        ''' <summary>
        ''' Here the message-level member carries the plain operation name, so it and the
        ''' parameterless wrapper below differ only in their parameters. Passing a
        ''' GetGroupValidationRequest selects this member, and a call with no arguments selects the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGroupValidation(ByVal request As PelnoVik.RS_Setting.GetGroupValidationRequest) As PelnoVik.RS_Setting.GetGroupValidationResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetGroupValidation
            Return MyBase.Channel.GetGroupValidation(request)
        End Function
        
        ''' <summary>
        ''' Fetches the group validation table. The operation has no inputs, but the contract is
        ''' message-based, so an empty request object is still built and sent.
        ''' </summary>
        Public Function GetGroupValidation() As dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetGroupValidationRequest = New PelnoVik.RS_Setting.GetGroupValidationRequest()
            ' Overload resolution alone would already pick the request-typed member, so the cast
            ' is not needed to find it, but it keeps this call going through the contract in the
            ' same way as every other wrapper here.
            Dim retVal As PelnoVik.RS_Setting.GetGroupValidationResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetGroupValidation(inValue)
            Return retVal.GetGroupValidationResult
        End Function
        
        ''' <summary>
        ''' Hands the field-name request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetGroupValidationByFieldName(ByVal request As PelnoVik.RS_Setting.GetGroupValidationByFieldNameRequest) As PelnoVik.RS_Setting.GetGroupValidationByFieldNameResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetGroupValidationByFieldName
            Return MyBase.Channel.GetGroupValidationByFieldName(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetGroupValidation, with v_sFieldName carried in the
        ''' request, so one piece of calling code can read either result.
        ''' </summary>
        Public Function GetGroupValidationByFieldName(ByVal v_sFieldName As String) As dsCALSAVOGeneral.aaDORDAVIOGrpValidationCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetGroupValidationByFieldNameRequest = New PelnoVik.RS_Setting.GetGroupValidationByFieldNameRequest()
            inValue.v_sFieldName = v_sFieldName
            Dim retVal As PelnoVik.RS_Setting.GetGroupValidationByFieldNameResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetGroupValidationByFieldName(inValue)
            Return retVal.GetGroupValidationByFieldNameResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member, told apart from the parameterless wrapper by argument
        ''' type, as with GetGroupValidation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOManagerCalsavo(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOManagerCalsavo
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Parameterless fetch of the manager table. The ByIntExt variant below returns the same
        ''' table type when a filter value is needed.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavo() As dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoRequest()
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOManagerCalsavo(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoResult
        End Function
        
        ''' <summary>
        ''' Hands the IntExt request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetaaDORDAVIOManagerCalsavoByIntExt(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOManagerCalsavoByIntExt
            Return MyBase.Channel.GetaaDORDAVIOManagerCalsavoByIntExt(request)
        End Function
        
        ''' <summary>
        ''' Sends v_iIntExt as an Integer with no range check on this side, so zero, negatives or
        ''' any other Integer reach the service exactly as passed.
        ''' </summary>
        Public Function GetaaDORDAVIOManagerCalsavoByIntExt(ByVal v_iIntExt As Integer) As dsCALSAVOGeneral.aaDORDAVIOMngCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtRequest()
            inValue.v_iIntExt = v_iIntExt
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOManagerCalsavoByIntExtResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOManagerCalsavoByIntExt(inValue)
            Return retVal.GetaaDORDAVIOManagerCalsavoByIntExtResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member. Passing the request object picks this member, and
        ''' calling with no arguments picks the wrapper that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Returns the mapping rows with an empty request. This method and the three By... lookups
        ''' below share one table type, so a caller can switch between the full list and a filtered
        ''' lookup without changing how it reads rows.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdf() As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfRequest()
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdf(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfResult
        End Function
        
        ''' <summary>
        ''' Hands the stock-code request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Single-key lookup: this request type carries only the stock code, and the ExtMgrCPCode
        ''' is not part of the message at all.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(ByVal v_sStockCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Hands the ExtMgrCPCode request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Lookup by v_sExtMgrCPCode alone, the mirror of the stock-code lookup above, with the
        ''' same result type.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(ByVal v_sExtMgrCPCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeRequest()
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByExtMgrCPCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member. The two-string wrapper below is the one chosen when
        ''' plain strings are passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode
            Return MyBase.Channel.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(request)
        End Function
        
        ''' <summary>
        ''' Puts both keys into one request. Both parameters are Strings, so a call with the two
        ''' values swapped compiles without warning: the first is the stock code and the second is
        ''' the ExtMgrCPCode.
        ''' </summary>
        Public Function GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(ByVal v_sStockCode As String, ByVal v_sExtMgrCPCode As String) As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sExtMgrCPCode = v_sExtMgrCPCode
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCode(inValue)
            Return retVal.GetaaDORDAVIOMngExtMapCashCPPdfByStockCodeExtMgrCPCodeResult
        End Function
        
        ''' <summary>
        ''' Hands the mapping update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal request As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfRequest) As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Update_aaDORDAVIOMngExtMapCashCPPdf
            Return MyBase.Channel.Update_aaDORDAVIOMngExtMapCashCPPdf(request)
        End Function
        
        ''' <summary>
        ''' Sends a mapping table back. It takes the same table type that the four lookups above
        ''' return, so a fetched table can be edited and submitted here without conversion.
        ''' </summary>
        Public Sub Update_aaDORDAVIOMngExtMapCashCPPdf(ByVal v_DT As dsCALSAVOGeneral.aaDORDAVIOMngExtMapCashCPPdfDataTable)
            Dim inValue As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfRequest = New PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_Setting.Update_aaDORDAVIOMngExtMapCashCPPdfResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Update_aaDORDAVIOMngExtMapCashCPPdf(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member. Its request-object parameter keeps it apart from the
        ''' five-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddEventLog(ByVal request As PelnoVik.RS_Setting.AddEventLogRequest) As PelnoVik.RS_Setting.AddEventLogResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.AddEventLog
            Return MyBase.Channel.AddEventLog(request)
        End Function
        
        ''' <summary>
        ''' Builds an event-log request from five separate values and returns the service's Boolean
        ''' result, which is the only outcome the caller sees apart from exceptions. No defaults are
        ''' filled in: for example, passing 0 for v_iEventNo sends 0, and v_sPCName is sent as
        ''' supplied rather than read from the local machine.
        ''' </summary>
        Public Function AddEventLog(ByVal v_sEvtType As String, ByVal v_sEvtSource As String, ByVal v_iEventNo As Integer, ByVal v_sEvtDesc As String, ByVal v_sPCName As String) As Boolean
            Dim inValue As PelnoVik.RS_Setting.AddEventLogRequest = New PelnoVik.RS_Setting.AddEventLogRequest()
            inValue.v_sEvtType = v_sEvtType
            inValue.v_sEvtSource = v_sEvtSource
            inValue.v_iEventNo = v_iEventNo
            inValue.v_sEvtDesc = v_sEvtDesc
            inValue.v_sPCName = v_sPCName
            Dim retVal As PelnoVik.RS_Setting.AddEventLogResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).AddEventLog(inValue)
            Return retVal.AddEventLogResult
        End Function
        
        ''' <summary>
        ''' Hands the report-attribute update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_UpdateRptAttributeCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoRequest) As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.UpdateRptAttributeCalsavo
            Return MyBase.Channel.UpdateRptAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' The report attribute operations use tables from dsClReportWizard, not dsCALSAVOGeneral. The
        ''' two typed tables are separate classes and cannot be swapped.
        ''' </summary>
        Public Sub UpdateRptAttributeCalsavo(ByVal DT As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoRequest = New PelnoVik.RS_Setting.UpdateRptAttributeCalsavoRequest()
            ' This request names its table field DT, not v_DT as in the other update requests,
            ' which matters when matching request properties by name.
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_Setting.UpdateRptAttributeCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).UpdateRptAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the fund-side attribute request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetFundRptAttributeByAttribute(ByVal request As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeRequest) As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetFundRptAttributeByAttribute
            Return MyBase.Channel.GetFundRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' Queries report attributes by attribute name through the fund-side operation.
        ''' GetStockRptAttributeByAttribute below takes the same argument and returns the same table
        ''' type, so only the operation called decides whether fund or stock rows come back.
        ''' </summary>
        Public Function GetFundRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeRequest = New PelnoVik.RS_Setting.GetFundRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_Setting.GetFundRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetFundRptAttributeByAttribute(inValue)
            Return retVal.GetFundRptAttributeByAttributeResult
        End Function
        
        ''' <summary>
        ''' Hands the stock-side attribute request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetStockRptAttributeByAttribute(ByVal request As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeRequest) As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetStockRptAttributeByAttribute
            Return MyBase.Channel.GetStockRptAttributeByAttribute(request)
        End Function
        
        ''' <summary>
        ''' Stock-side counterpart of GetFundRptAttributeByAttribute. Calling the wrong one of the
        ''' pair still compiles and still returns a table of the right type, only filled by the
        ''' other operation.
        ''' </summary>
        Public Function GetStockRptAttributeByAttribute(ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeRequest = New PelnoVik.RS_Setting.GetStockRptAttributeByAttributeRequest()
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_Setting.GetStockRptAttributeByAttributeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetStockRptAttributeByAttribute(inValue)
            Return retVal.GetStockRptAttributeByAttributeResult
        End Function
        
        ''' <summary>
        ''' Hands the stock-code attribute request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetReportAttributeByStockCode(ByVal request As PelnoVik.RS_Setting.GetReportAttributeByStockCodeRequest) As PelnoVik.RS_Setting.GetReportAttributeByStockCodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetReportAttributeByStockCode
            Return MyBase.Channel.GetReportAttributeByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up report attributes for one stock code. The result type is the input type of
        ''' UpdateRptAttributeCalsavo, so rows read here can be edited and written back through that
        ''' method.
        ''' </summary>
        Public Function GetReportAttributeByStockCode(ByVal v_strStockCode As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetReportAttributeByStockCodeRequest = New PelnoVik.RS_Setting.GetReportAttributeByStockCodeRequest()
            inValue.v_strStockCode = v_strStockCode
            Dim retVal As PelnoVik.RS_Setting.GetReportAttributeByStockCodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetReportAttributeByStockCode(inValue)
            Return retVal.GetReportAttributeByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member, kept apart from the two-string wrapper by parameter
        ''' type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal request As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeRequest) As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetReportAttributeByRptAttGrpNAttribute
            Return MyBase.Channel.GetReportAttributeByRptAttGrpNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Two-key lookup by attribute group, then attribute. Both keys are Strings, so a call with
        ''' the values swapped compiles without warning.
        ''' </summary>
        Public Function GetReportAttributeByRptAttGrpNAttribute(ByVal v_strRptAttGrp As String, ByVal v_strAttribute As String) As dsClReportWizard.aaDORDAVIORptAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeRequest = New PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeRequest()
            inValue.v_strRptAttGrp = v_strRptAttGrp
            inValue.v_strAttribute = v_strAttribute
            Dim retVal As PelnoVik.RS_Setting.GetReportAttributeByRptAttGrpNAttributeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetReportAttributeByRptAttGrpNAttribute(inValue)
            Return retVal.GetReportAttributeByRptAttGrpNAttributeResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member. The three-argument overload below builds its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest) As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.UpdateaaDORDAVIOPriceChangeLimitCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOPriceChangeLimitCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends a price-change limit for one limit type and one corporate event, and returns the
        ''' service's Boolean result. LimitPercentage is sent as a Double unchanged, with no range
        ''' check or scaling here, so a caller must use the service's own scale: for five percent,
        ''' 5.0 and 0.05 both pass through as given.
        ''' </summary>
        Public Function UpdateaaDORDAVIOPriceChangeLimitCalsavo(ByVal sLimitType As String, ByVal sCorpEvt As String, ByVal LimitPercentage As Double) As Boolean
            Dim inValue As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest = New PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoRequest()
            inValue.sLimitType = sLimitType
            inValue.sCorpEvt = sCorpEvt
            inValue.LimitPercentage = LimitPercentage
            Dim retVal As PelnoVik.RS_Setting.UpdateaaDORDAVIOPriceChangeLimitCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).UpdateaaDORDAVIOPriceChangeLimitCalsavo(inValue)
            Return retVal.UpdateaaDORDAVIOPriceChangeLimitCalsavoResult
        End Function
        
        ''' <summary>
        ''' Hands the budget update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_Update_Budget(ByVal request As PelnoVik.RS_Setting.Update_BudgetRequest) As PelnoVik.RS_Setting.Update_BudgetResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Update_Budget
            Return MyBase.Channel.Update_Budget(request)
        End Function
        
        ''' <summary>
        ''' Saves a budget table. GetBudget and Get_BudgetDataByID return this same type, so their
        ''' results can be changed and passed here directly.
        ''' </summary>
        Public Sub Update_Budget(ByVal v_DT As dsCALSAVOGeneral._BudgetDataTable)
            Dim inValue As PelnoVik.RS_Setting.Update_BudgetRequest = New PelnoVik.RS_Setting.Update_BudgetRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_Setting.Update_BudgetResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Update_Budget(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member. The five-string overload below builds its request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_BudgetDataByID(ByVal request As PelnoVik.RS_Setting.Get_BudgetDataByIDRequest) As PelnoVik.RS_Setting.Get_BudgetDataByIDResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Get_BudgetDataByID
            Return MyBase.Channel.Get_BudgetDataByID(request)
        End Function
        
        ''' <summary>
        ''' Filters budgets by five String keys in this order: budget code, year, group title,
        ''' currency, asset class. The year is a String as well, so a caller holding an Integer year
        ''' must convert it, for example with ToString, before the call.
        ''' </summary>
        Public Function Get_BudgetDataByID(ByVal v_qBudgetCode As String, ByVal v_Year As String, ByVal v_GroupTitle As String, ByVal v_Currency As String, ByVal v_qAssetClass As String) As dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_Setting.Get_BudgetDataByIDRequest = New PelnoVik.RS_Setting.Get_BudgetDataByIDRequest()
            inValue.v_qBudgetCode = v_qBudgetCode
            inValue.v_Year = v_Year
            inValue.v_GroupTitle = v_GroupTitle
            inValue.v_Currency = v_Currency
            inValue.v_qAssetClass = v_qAssetClass
            Dim retVal As PelnoVik.RS_Setting.Get_BudgetDataByIDResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Get_BudgetDataByID(inValue)
            Return retVal.Get_BudgetDataByIDResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the three-key quotation lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByStockcodeProductTypeCPcode(ByVal request As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeRequest) As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetDataByStockcodeProductTypeCPcode
            Return MyBase.Channel.GetDataByStockcodeProductTypeCPcode(request)
        End Function
        
        ''' <summary>
        ''' Looks up quotation rows by stock code, product type and CP code, in that order. All
        ''' three are Strings copied into the request unchanged, so their order is the only thing
        ''' that tells them apart.
        ''' </summary>
        Public Function GetDataByStockcodeProductTypeCPcode(ByVal qStockCode As String, ByVal qProductType As String, ByVal qCPCode As String) As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeRequest = New PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeRequest()
            inValue.qStockCode = qStockCode
            inValue.qProductType = qProductType
            inValue.qCPCode = qCPCode
            Dim retVal As PelnoVik.RS_Setting.GetDataByStockcodeProductTypeCPcodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetDataByStockcodeProductTypeCPcode(inValue)
            Return retVal.GetDataByStockcodeProductTypeCPcodeResult
        End Function
        
        ''' <summary>
        ''' Hands the quotation-ID request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetDataByqQuotationID(ByVal request As PelnoVik.RS_Setting.GetDataByqQuotationIDRequest) As PelnoVik.RS_Setting.GetDataByqQuotationIDResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetDataByqQuotationID
            Return MyBase.Channel.GetDataByqQuotationID(request)
        End Function
        
        ''' <summary>
        ''' Single-key quotation lookup. It returns the same table type as the three-key lookup
        ''' above, which is also the type UpdateFoDORDAVIOQuotationTrn accepts.
        ''' </summary>
        Public Function GetDataByqQuotationID(ByVal qQuotationID As String) As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable
            Dim inValue As PelnoVik.RS_Setting.GetDataByqQuotationIDRequest = New PelnoVik.RS_Setting.GetDataByqQuotationIDRequest()
            inValue.qQuotationID = qQuotationID
            Dim retVal As PelnoVik.RS_Setting.GetDataByqQuotationIDResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetDataByqQuotationID(inValue)
            Return retVal.GetDataByqQuotationIDResult
        End Function
        
        ''' <summary>
        ''' Hands the quotation update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_UpdateFoDORDAVIOQuotationTrn(ByVal request As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnRequest) As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.UpdateFoDORDAVIOQuotationTrn
            Return MyBase.Channel.UpdateFoDORDAVIOQuotationTrn(request)
        End Function
        
        ''' <summary>
        ''' Submits quotation rows. The parameter and the request field are both named v_dtTable
        ''' here rather than v_DT.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOQuotationTrn(ByVal v_dtTable As dsCALSAVOGeneral.FoDORDAVIOQuotationTrnDataTable)
            Dim inValue As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnRequest = New PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnRequest()
            inValue.v_dtTable = v_dtTable
            Dim retVal As PelnoVik.RS_Setting.UpdateFoDORDAVIOQuotationTrnResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).UpdateFoDORDAVIOQuotationTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for sending one mail, chosen when a
        ''' SendMailWithAttachmentsRequest is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailWithAttachments(ByVal request As PelnoVik.RS_Setting.SendMailWithAttachmentsRequest) As PelnoVik.RS_Setting.SendMailWithAttachmentsResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.SendMailWithAttachments
            Return MyBase.Channel.SendMailWithAttachments(request)
        End Function
        
        ''' <summary>
        ''' Asks the service to send one mail, using the host, port, user name, password, sender, To
        ''' and Cc addresses, subject and body given by the caller. Up to three attachments can go
        ''' with it: a main one plus two others, each a MemoryStream paired with a file name. The
        ''' System.IO import exists for these stream parameters. The streams are placed in the
        ''' request as they are, and this method neither rewinds nor disposes them, so they stay
        ''' owned by the caller.
        ''' </summary>
        Public Sub SendMailWithAttachments(ByVal Host As String, ByVal Username As String, ByVal Password As String, ByVal MailFrom As String, ByVal Port As Integer, ByVal MailTo As String, ByVal MailCc As String, ByVal Subject As String, ByVal body As String, ByVal ov_sAttachmentFiles As MemoryStream, ByVal AttachmentFileName As String, ByVal sOthAttachment As MemoryStream, ByVal sOthName As String, ByVal sOthAttachment2 As MemoryStream, ByVal sOthName2 As String)
            Dim inValue As PelnoVik.RS_Setting.SendMailWithAttachmentsRequest = New PelnoVik.RS_Setting.SendMailWithAttachmentsRequest()
            inValue.Host = Host
            inValue.Username = Username
            inValue.Password = Password
            inValue.MailFrom = MailFrom
            ' Port is an Integer with no range check here, so a value such as 0 or 70000 is still
            ' sent.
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
            Dim retVal As PelnoVik.RS_Setting.SendMailWithAttachmentsResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).SendMailWithAttachments(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for the report-and-mail operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateReportAttachmentAndSendMailInBackground(ByVal request As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundRequest) As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GenerateReportAttachmentAndSendMailInBackground
            Return MyBase.Channel.GenerateReportAttachmentAndSendMailInBackground(request)
        End Function
        
        ''' <summary>
        ''' Passes a report path and name, a DataTable of mail details, and two extra attachments as
        ''' byte arrays rather than streams. Unlike most methods here, dtInfo is an untyped
        ''' System.Data.DataTable, so the compiler cannot check its columns. The parameter list is
        ''' identical to SendMailListWithGenerateCrystalReport, so only the method chosen decides
        ''' which operation runs. As a Sub, it gives the caller no result to check.
        ''' </summary>
        Public Sub GenerateReportAttachmentAndSendMailInBackground(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles As Byte(), ByVal ov_sOthAttachmentFiles2 As Byte())
            Dim inValue As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundRequest = New PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            Dim retVal As PelnoVik.RS_Setting.GenerateReportAttachmentAndSendMailInBackgroundResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GenerateReportAttachmentAndSendMailInBackground(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the notice-and-receipt request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_EmailNoticeNreceipt(ByVal request As PelnoVik.RS_Setting.EmailNoticeNreceiptRequest) As PelnoVik.RS_Setting.EmailNoticeNreceiptResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.EmailNoticeNreceipt
            Return MyBase.Channel.EmailNoticeNreceipt(request)
        End Function
        
        ''' <summary>
        ''' Triggers notice-and-receipt mail for one temporary transaction ID. Only that ID goes
        ''' into the request, so the mail content has to be put together on the service side.
        ''' </summary>
        Public Sub EmailNoticeNreceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_Setting.EmailNoticeNreceiptRequest = New PelnoVik.RS_Setting.EmailNoticeNreceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_Setting.EmailNoticeNreceiptResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).EmailNoticeNreceipt(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the mail-list request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_SendMailListWithNoticeAndReceipt(ByVal request As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptRequest) As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.SendMailListWithNoticeAndReceipt
            Return MyBase.Channel.SendMailListWithNoticeAndReceipt(request)
        End Function
        
        ''' <summary>
        ''' Takes the same single sTempTrnID as EmailNoticeNreceipt but calls a separate operation.
        ''' Because the two share one parameter shape, the method name alone decides which one runs.
        ''' </summary>
        Public Sub SendMailListWithNoticeAndReceipt(ByVal sTempTrnID As String)
            Dim inValue As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptRequest = New PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptRequest()
            inValue.sTempTrnID = sTempTrnID
            Dim retVal As PelnoVik.RS_Setting.SendMailListWithNoticeAndReceiptResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).SendMailListWithNoticeAndReceipt(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for the report mail-list operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SendMailListWithGenerateCrystalReport(ByVal request As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportRequest) As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.SendMailListWithGenerateCrystalReport
            Return MyBase.Channel.SendMailListWithGenerateCrystalReport(request)
        End Function
        
        ''' <summary>
        ''' Has the same inputs as GenerateReportAttachmentAndSendMailInBackground but goes to a
        ''' different operation. Either byte array may be Nothing, because the client assigns both
        ''' without a check.
        ''' </summary>
        Public Sub SendMailListWithGenerateCrystalReport(ByVal reportPath As String, ByVal reportName As String, ByVal dtInfo As System.Data.DataTable, ByVal ov_sOthAttachmentFiles As Byte(), ByVal ov_sOthAttachmentFiles2 As Byte())
            Dim inValue As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportRequest = New PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportRequest()
            inValue.reportPath = reportPath
            inValue.reportName = reportName
            inValue.dtInfo = dtInfo
            inValue.ov_sOthAttachmentFiles = ov_sOthAttachmentFiles
            inValue.ov_sOthAttachmentFiles2 = ov_sOthAttachmentFiles2
            Dim retVal As PelnoVik.RS_Setting.SendMailListWithGenerateCrystalReportResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).SendMailListWithGenerateCrystalReport(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for the email log query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_GetLog(ByVal request As PelnoVik.RS_Setting.Email_GetLogRequest) As PelnoVik.RS_Setting.Email_GetLogResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Email_GetLog
            Return MyBase.Channel.Email_GetLog(request)
        End Function
        
        ''' <summary>
        ''' Reads the email log for a date range, filtered by fund code, report type and status.
        ''' Mind the order: the dates come first here, while Email_RefreshEmailStatus takes them
        ''' last, so calls copied between the two need their arguments rearranged.
        ''' </summary>
        Public Function Email_GetLog(ByVal StartDate As Date, ByVal EndDate As Date, ByVal qFundCode As String, ByVal ReportType As String, ByVal Status As String) As dsCALSAVOGeneral._EmailNotificationDataTable
            Dim inValue As PelnoVik.RS_Setting.Email_GetLogRequest = New PelnoVik.RS_Setting.Email_GetLogRequest()
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.Status = Status
            Dim retVal As PelnoVik.RS_Setting.Email_GetLogResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Email_GetLog(inValue)
            Return retVal.Email_GetLogResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the status refresh.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Email_RefreshEmailStatus(ByVal request As PelnoVik.RS_Setting.Email_RefreshEmailStatusRequest) As PelnoVik.RS_Setting.Email_RefreshEmailStatusResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.Email_RefreshEmailStatus
            Return MyBase.Channel.Email_RefreshEmailStatus(request)
        End Function
        
        ''' <summary>
        ''' Asks the service to refresh email statuses for a fund, report type and date range. The
        ''' client does not check that StartDate is on or before EndDate, so a reversed range is
        ''' sent exactly as given.
        ''' </summary>
        Public Sub Email_RefreshEmailStatus(ByVal qFundCode As String, ByVal ReportType As String, ByVal StartDate As Date, ByVal EndDate As Date)
            Dim inValue As PelnoVik.RS_Setting.Email_RefreshEmailStatusRequest = New PelnoVik.RS_Setting.Email_RefreshEmailStatusRequest()
            inValue.qFundCode = qFundCode
            inValue.ReportType = ReportType
            inValue.StartDate = StartDate
            inValue.EndDate = EndDate
            Dim retVal As PelnoVik.RS_Setting.Email_RefreshEmailStatusResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).Email_RefreshEmailStatus(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for adding a general-static entry.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddGeneralStaticCalsavo(ByVal request As PelnoVik.RS_Setting.AddGeneralStaticCalsavoRequest) As PelnoVik.RS_Setting.AddGeneralStaticCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.AddGeneralStaticCalsavo
            Return MyBase.Channel.AddGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Adds a general-static entry named by a table and column pair. The lookups
        ''' GetaaDORDAVIOGeneralStaticCalsavoOneRowData and
        ''' GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn take the same pair in the same
        ''' order.
        ''' </summary>
        Public Sub AddGeneralStaticCalsavo(ByVal v_qTable As String, ByVal v_qColumn As String)
            Dim inValue As PelnoVik.RS_Setting.AddGeneralStaticCalsavoRequest = New PelnoVik.RS_Setting.AddGeneralStaticCalsavoRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_Setting.AddGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).AddGeneralStaticCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the general-static update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_UpdateGeneralStaticCalsavo(ByVal request As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoRequest) As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.UpdateGeneralStaticCalsavo
            Return MyBase.Channel.UpdateGeneralStaticCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Saves a general-static table. Its type matches what
        ''' GetaaDORDAVIOGeneralStaticCalsavoData, the OneRowData lookup and the SdfbyqTable lookup
        ''' return, so their results can be edited and sent back here.
        ''' </summary>
        Public Sub UpdateGeneralStaticCalsavo(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable)
            Dim inValue As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoRequest = New PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_Setting.UpdateGeneralStaticCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).UpdateGeneralStaticCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member, chosen over the parameterless wrapper when a request
        ''' object is passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoData(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoData(request)
        End Function
        
        ''' <summary>
        ''' Returns the general-static table in response to an empty request, because the operation
        ''' takes no inputs.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoData() As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataRequest()
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDataResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDataResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the single-entry lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoOneRowData
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoOneRowData(request)
        End Function
        
        ''' <summary>
        ''' Fetches the entry for one table and column pair. The result is still a DataTable, not a
        ''' row, so the caller must read the row out of it.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoOneRowData(ByVal v_qTable As String, ByVal v_qColumn As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoOneRowData(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoOneRowDataResult
        End Function
        
        ''' <summary>
        ''' Hands the table-name request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticSdfbyqTable
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticSdfbyqTable(request)
        End Function
        
        ''' <summary>
        ''' Narrows by table name alone, and returns the same table type as the pair lookup above.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticSdfbyqTable(ByVal v_qTable As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableRequest()
            inValue.v_qTable = v_qTable
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticSdfbyqTableResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticSdfbyqTable(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticSdfbyqTableResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the table-and-column query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(request)
        End Function
        
        ''' <summary>
        ''' Unlike its neighbours, this returns a Boolean rather than a table, taken straight from
        ''' the response. Nothing here interprets that value, so its meaning for a given table and
        ''' column pair is set by the service.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(ByVal v_qTable As String, ByVal v_qColumn As String) As Boolean
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnRequest()
            inValue.v_qTable = v_qTable
            inValue.v_qColumn = v_qColumn
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumn(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticCalsavoDatabyqTablenqColumnResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the history lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(request)
        End Function
        
        ''' <summary>
        ''' History lookup by table name and field name. Its request fields are v_Table and
        ''' v_FieldName, not the v_qTable and v_qColumn used by the general-static calls.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(ByVal v_Table As String, ByVal v_FieldName As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldName(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyTableNamenFieldNameResult
        End Function
        
        ''' <summary>
        ''' Hands the history update request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_UpdateGeneralStaticSdHst(ByVal request As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstRequest) As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.UpdateGeneralStaticSdHst
            Return MyBase.Channel.UpdateGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' Sends history rows through the update operation. InsertGeneralStaticSdHst below takes
        ''' the same table type, so the method chosen, not the data, decides which operation runs.
        ''' </summary>
        Public Sub UpdateGeneralStaticSdHst(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstRequest = New PelnoVik.RS_Setting.UpdateGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_Setting.UpdateGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).UpdateGeneralStaticSdHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member for the narrowed history lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode
            Return MyBase.Channel.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(request)
        End Function
        
        ''' <summary>
        ''' History lookup narrowed by date and ID code. The parameter order is table, field, date,
        ''' ID, so the Date sits third, between Strings.
        ''' </summary>
        Public Function GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(ByVal v_Table As String, ByVal v_FieldName As String, ByVal v_Date As Date, ByVal v_IDCode As String) As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeRequest()
            inValue.v_Table = v_Table
            inValue.v_FieldName = v_FieldName
            inValue.v_Date = v_Date
            inValue.v_IDCode = v_IDCode
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCode(inValue)
            Return retVal.GetaaDORDAVIOGeneralStaticHstbyDatenTableNamenFieldNamenIDCodeResult
        End Function
        
        ''' <summary>
        ''' Hands the history insert request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_InsertGeneralStaticSdHst(ByVal request As PelnoVik.RS_Setting.InsertGeneralStaticSdHstRequest) As PelnoVik.RS_Setting.InsertGeneralStaticSdHstResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.InsertGeneralStaticSdHst
            Return MyBase.Channel.InsertGeneralStaticSdHst(request)
        End Function
        
        ''' <summary>
        ''' Sends history rows through the insert operation, the counterpart of
        ''' UpdateGeneralStaticSdHst, which takes the same table type.
        ''' </summary>
        Public Sub InsertGeneralStaticSdHst(ByVal v_qDT As dsCALSAVOGeneral.aaDORDAVIOGeneralStaticHstDataTable)
            Dim inValue As PelnoVik.RS_Setting.InsertGeneralStaticSdHstRequest = New PelnoVik.RS_Setting.InsertGeneralStaticSdHstRequest()
            inValue.v_qDT = v_qDT
            Dim retVal As PelnoVik.RS_Setting.InsertGeneralStaticSdHstResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).InsertGeneralStaticSdHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed message-level member, kept apart from the parameterless wrapper below by its
        ''' parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBudget(ByVal request As PelnoVik.RS_Setting.GetBudgetRequest) As PelnoVik.RS_Setting.GetBudgetResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetBudget
            Return MyBase.Channel.GetBudget(request)
        End Function
        
        ''' <summary>
        ''' Returns the budget table in response to an empty request. Get_BudgetDataByID gives a
        ''' filtered table of the same type.
        ''' </summary>
        Public Function GetBudget() As dsCALSAVOGeneral._BudgetDataTable
            Dim inValue As PelnoVik.RS_Setting.GetBudgetRequest = New PelnoVik.RS_Setting.GetBudgetRequest()
            Dim retVal As PelnoVik.RS_Setting.GetBudgetResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetBudget(inValue)
            Return retVal.GetBudgetResult
        End Function
        
        ''' <summary>
        ''' Unprefixed message-level member for the upload options.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileUploadOptionCalsavo(ByVal request As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoRequest) As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetFileUploadOptionCalsavo
            Return MyBase.Channel.GetFileUploadOptionCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Returns the file-upload option table. The operation takes no inputs, so the request is
        ''' sent empty.
        ''' </summary>
        Public Function GetFileUploadOptionCalsavo() As dsCALSAVOGeneral.aaDORDAVIOFileUploadOptionCalsavoDataTable
            Dim inValue As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoRequest = New PelnoVik.RS_Setting.GetFileUploadOptionCalsavoRequest()
            Dim retVal As PelnoVik.RS_Setting.GetFileUploadOptionCalsavoResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetFileUploadOptionCalsavo(inValue)
            Return retVal.GetFileUploadOptionCalsavoResult
        End Function
        
        ''' <summary>
        ''' Hands the settle-ID request to Channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Setting_ISDFGeneralService_GetEmailSettingbyID(ByVal request As PelnoVik.RS_Setting.GetEmailSettingbyIDRequest) As PelnoVik.RS_Setting.GetEmailSettingbyIDResponse Implements PelnoVik.RS_Setting.ISDFGeneralService.GetEmailSettingbyID
            Return MyBase.Channel.GetEmailSettingbyID(request)
        End Function
        
        ''' <summary>
        ''' Fetches email settings by v_settleID. The result type is the same as for
        ''' GetEmailSetting, but the request field differs, so the two are not interchangeable even
        ''' though each takes a single String.
        ''' </summary>
        Public Function GetEmailSettingbyID(ByVal v_settleID As String) As dsCALSAVOGeneral._EmailSettingDataTable
            Dim inValue As PelnoVik.RS_Setting.GetEmailSettingbyIDRequest = New PelnoVik.RS_Setting.GetEmailSettingbyIDRequest()
            inValue.v_settleID = v_settleID
            Dim retVal As PelnoVik.RS_Setting.GetEmailSettingbyIDResponse = CType(Me,PelnoVik.RS_Setting.ISDFGeneralService).GetEmailSettingbyID(inValue)
            Return retVal.GetEmailSettingbyIDResult
        End Function
        
    End Class
    
End Namespace
