Namespace RS_Security
    
    ''' <summary>
    ''' Client proxy for ISecurityService. ClientBase supplies Channel, and each interface member
    ''' here forwards its call to it unchanged. Two extra public overloads wrap the Authentication
    ''' and GetUserFormPermission message contracts in plain parameters and return values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SecurityServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Security.ISecurityService)
        Implements PelnoVik.RS_Security.ISecurityService
        
        ''' <summary>
        ''' Takes the binding and address for this contract from the application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configuration endpoint by name, for when several are defined for the same
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration, but the given address string replaces the configured
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as above, with the address supplied as an EndpointAddress instead of a string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from an explicit binding and address without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Plain-parameter operation with no message-contract wrapper; the Integer comes straight
        ''' back from the channel.
        ''' </summary>
        Public Function GetAuthenticationPeriod() As Integer Implements PelnoVik.RS_Security.ISecurityService.GetAuthenticationPeriod
            Return MyBase.Channel.GetAuthenticationPeriod()
        End Function
        
        ''' <summary>
        ''' Returns the Date as deserialized from the reply; nothing here converts it to local time.
        ''' </summary>
        Public Function GetServerTime() As Date Implements PelnoVik.RS_Security.ISecurityService.GetServerTime
            Return MyBase.Channel.GetServerTime()
        End Function
        
        ''' <summary>
        ''' Message-contract form of UpdateSession. EditorBrowsable Advanced can hide it from
        ''' default IntelliSense lists, and the request passes through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSession(ByVal request As PelnoVik.RS_Security.UpdateSessionRequest) As PelnoVik.RS_Security.UpdateSessionResponse Implements PelnoVik.RS_Security.ISecurityService.UpdateSession
            Return MyBase.Channel.UpdateSession(request)
        End Function
        
        ''' <summary>
        ''' Request-object form of Authentication, which the convenience overload below calls
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Authentication(ByVal request As PelnoVik.RS_Security.AuthenticationRequest) As PelnoVik.RS_Security.AuthenticationResponse Implements PelnoVik.RS_Security.ISecurityService.Authentication
            Return MyBase.Channel.Authentication(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that packs the arguments into an AuthenticationRequest, sends it,
        ''' then writes the reply's table into the caller's variable. Example: a caller who passes
        ''' table A holds afterwards whatever table the reply carried, which may be another instance
        ''' or Nothing; the result value is what the function returns.
        ''' </summary>
        Public Function Authentication(ByVal v_sUserID As String, ByVal v_sPassword As String, ByRef r_tblUser As dsClSecurity._UserDataTable) As ClassSecurityAuthenticationResult
            Dim inValue As PelnoVik.RS_Security.AuthenticationRequest = New PelnoVik.RS_Security.AuthenticationRequest()
            inValue.v_sUserID = v_sUserID
            inValue.v_sPassword = v_sPassword
            ' The caller's current table is part of the request, so its contents go to the service
            ' as well.
            inValue.r_tblUser = r_tblUser
            ' Calls through the interface member, which forwards the request object to the
            ' channel.
            Dim retVal As PelnoVik.RS_Security.AuthenticationResponse = CType(Me,PelnoVik.RS_Security.ISecurityService).Authentication(inValue)
            ' The ByRef argument is overwritten only after a reply arrives. If the call throws,
            ' the caller's variable keeps its original table.
            r_tblUser = retVal.r_tblUser
            Return retVal.AuthenticationResult
        End Function
        
        ''' <summary>
        ''' Message-contract form of GetUserFormPermission, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserFormPermission(ByVal request As PelnoVik.RS_Security.GetUserFormPermissionRequest) As PelnoVik.RS_Security.GetUserFormPermissionResponse Implements PelnoVik.RS_Security.ISecurityService.GetUserFormPermission
            Return MyBase.Channel.GetUserFormPermission(request)
        End Function
        
        ''' <summary>
        ''' Wraps the user ID in a request and returns only the permission table from the reply,
        ''' which can be Nothing.
        ''' </summary>
        Public Function GetUserFormPermission(ByVal v_sUserID As String) As dsClSecurity._UserPermissionDataTable
            Dim inValue As PelnoVik.RS_Security.GetUserFormPermissionRequest = New PelnoVik.RS_Security.GetUserFormPermissionRequest()
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_Security.GetUserFormPermissionResponse = CType(Me,PelnoVik.RS_Security.ISecurityService).GetUserFormPermission(inValue)
            Return retVal.GetUserFormPermissionResult
        End Function
        
        ''' <summary>
        ''' Pass-through for GetClientAppVersion. Callers build the empty request object themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetClientAppVersion(ByVal request As PelnoVik.RS_Security.GetClientAppVersionRequest) As PelnoVik.RS_Security.GetClientAppVersionResponse Implements PelnoVik.RS_Security.ISecurityService.GetClientAppVersion
            Return MyBase.Channel.GetClientAppVersion(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for GetServerName, with the request and reply sent unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerName(ByVal request As PelnoVik.RS_Security.GetServerNameRequest) As PelnoVik.RS_Security.GetServerNameResponse Implements PelnoVik.RS_Security.ISecurityService.GetServerName
            Return MyBase.Channel.GetServerName(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for GetServerLocal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetServerLocal(ByVal request As PelnoVik.RS_Security.GetServerLocalRequest) As PelnoVik.RS_Security.GetServerLocalResponse Implements PelnoVik.RS_Security.ISecurityService.GetServerLocal
            Return MyBase.Channel.GetServerLocal(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for GetDomain.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDomain(ByVal request As PelnoVik.RS_Security.GetDomainRequest) As PelnoVik.RS_Security.GetDomainResponse Implements PelnoVik.RS_Security.ISecurityService.GetDomain
            Return MyBase.Channel.GetDomain(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for GetRoleSource.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRoleSource(ByVal request As PelnoVik.RS_Security.GetRoleSourceRequest) As PelnoVik.RS_Security.GetRoleSourceResponse Implements PelnoVik.RS_Security.ISecurityService.GetRoleSource
            Return MyBase.Channel.GetRoleSource(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for the user-validation operation. As with the other forwarding methods,
        ''' exceptions from the channel reach the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ValidateOnePortfolioUser(ByVal request As PelnoVik.RS_Security.ValidateOnePortfolioUserRequest) As PelnoVik.RS_Security.ValidateOnePortfolioUserResponse Implements PelnoVik.RS_Security.ISecurityService.ValidateOnePortfolioUser
            Return MyBase.Channel.ValidateOnePortfolioUser(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for UpdateUserRole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUserRole(ByVal request As PelnoVik.RS_Security.UpdateUserRoleRequest) As PelnoVik.RS_Security.UpdateUserRoleResponse Implements PelnoVik.RS_Security.ISecurityService.UpdateUserRole
            Return MyBase.Channel.UpdateUserRole(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for DelUserRoleByUserID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DelUserRoleByUserID(ByVal request As PelnoVik.RS_Security.DelUserRoleByUserIDRequest) As PelnoVik.RS_Security.DelUserRoleByUserIDResponse Implements PelnoVik.RS_Security.ISecurityService.DelUserRoleByUserID
            Return MyBase.Channel.DelUserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for User_Role_ReportPermission_GetData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function User_Role_ReportPermission_GetData(ByVal request As PelnoVik.RS_Security.User_Role_ReportPermission_GetDataRequest) As PelnoVik.RS_Security.User_Role_ReportPermission_GetDataResponse Implements PelnoVik.RS_Security.ISecurityService.User_Role_ReportPermission_GetData
            Return MyBase.Channel.User_Role_ReportPermission_GetData(request)
        End Function
        
        ''' <summary>
        ''' Pass-through for User_Role_ReportPermission_Update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function User_Role_ReportPermission_Update(ByVal request As PelnoVik.RS_Security.User_Role_ReportPermission_UpdateRequest) As PelnoVik.RS_Security.User_Role_ReportPermission_UpdateResponse Implements PelnoVik.RS_Security.ISecurityService.User_Role_ReportPermission_Update
            Return MyBase.Channel.User_Role_ReportPermission_Update(request)
        End Function
        
        ''' <summary>
        ''' The only operation here with neither parameters nor a return value; it is a direct
        ''' channel call with no message classes.
        ''' </summary>
        Public Sub User_Role_ReportPermission_RefreshData() Implements PelnoVik.RS_Security.ISecurityService.User_Role_ReportPermission_RefreshData
            MyBase.Channel.User_Role_ReportPermission_RefreshData()
        End Sub
        
        ''' <summary>
        ''' Pass-through for ExecuteIntegrationFunction, with the request object forwarded as given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ExecuteIntegrationFunction(ByVal request As PelnoVik.RS_Security.ExecuteIntegrationFunctionRequest) As PelnoVik.RS_Security.ExecuteIntegrationFunctionResponse Implements PelnoVik.RS_Security.ISecurityService.ExecuteIntegrationFunction
            Return MyBase.Channel.ExecuteIntegrationFunction(request)
        End Function
        
        ''' <summary>
        ''' Last pass-through, for GetDataByUserID_RoleID; the reply object comes back unchanged
        ''' from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByUserID_RoleID(ByVal request As PelnoVik.RS_Security.GetDataByUserID_RoleIDRequest) As PelnoVik.RS_Security.GetDataByUserID_RoleIDResponse Implements PelnoVik.RS_Security.ISecurityService.GetDataByUserID_RoleID
            Return MyBase.Channel.GetDataByUserID_RoleID(request)
        End Function
        
    End Class
End Namespace
