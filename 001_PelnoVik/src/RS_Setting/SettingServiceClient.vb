Namespace RS_Setting
    
    ''' <summary>
    ''' Proxy for ISettingService. Each interface member forwards its request message unchanged to
    ''' MyBase.Channel, which ClientBase builds from the endpoint chosen by the constructor. The
    ''' public overloads that take plain values wrap those values in a request object and unwrap one
    ''' result field. ClientBase opens the channel on the first call if Open was not called. If the
    ''' channel faults, later calls on the same instance throw, so after a communication error
    ''' callers should Abort this client and create a new one. DebuggerStepThrough makes the
    ''' debugger step over these forwarding bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SettingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Setting.ISettingService)
        Implements PelnoVik.RS_Setting.ISettingService
        
        ''' <summary>
        ''' Uses the one client endpoint configured for ISettingService in the application
        ''' configuration. Construction throws if no endpoint matches the contract, or if several
        ''' match and none is named.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint whose name attribute equals endpointConfigurationName, and
        ''' takes both the binding and the address from that configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry for the binding but replaces its address with
        ''' remoteAddress. The string is turned into an endpoint address, so it must be a valid
        ''' absolute URI or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except the address arrives already built as an
        ''' EndpointAddress, which can carry identity and headers besides the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, because both the binding and the address are supplied in
        ''' code. This lets callers point the same client type at addresses chosen at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The interface members take and return message contract objects. They stay Public, as VB
        ''' class members without an access keyword are, but EditorBrowsable Advanced hides them
        ''' from IntelliSense in the default view, so callers mostly see the plain-value overloads.
        ''' Operations without such an overload, like this one, are reachable only by building the
        ''' request object directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserList(ByVal request As PelnoVik.RS_Setting.Get_UserListRequest) As PelnoVik.RS_Setting.Get_UserListResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserList
            ' The request goes through untouched, so any field the caller left unset is sent with
            ' its type's default value. Errors from the service or the transport come back as
            ' exceptions thrown by this channel call.
            Return MyBase.Channel.Get_UserList(request)
        End Function
        
        ''' <summary>
        ''' Only a request-object form exists here. The caller fills the user identifier fields on
        ''' the request and reads the result from the returned response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserByUserID(ByVal request As PelnoVik.RS_Setting.Get_UserByUserIDRequest) As PelnoVik.RS_Setting.Get_UserByUserIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserByUserID
            ' Any exception raised on the channel propagates to the caller; nothing in this class
            ' catches or retries.
            Return MyBase.Channel.Get_UserByUserID(request)
        End Function
        
        ''' <summary>
        ''' Update operations return a response object like the queries do, so the caller can read
        ''' whatever result member the contract defines.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_User(ByVal request As PelnoVik.RS_Setting.Update_UserRequest) As PelnoVik.RS_Setting.Update_UserResponse Implements PelnoVik.RS_Setting.ISettingService.Update_User
            Return MyBase.Channel.Update_User(request)
        End Function
        
        ''' <summary>
        ''' Sessions are fetched as a whole response object. The session removal operation below
        ''' takes its own request type, so a session value read here has to be copied into that
        ''' request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserSessions(ByVal request As PelnoVik.RS_Setting.Get_UserSessionsRequest) As PelnoVik.RS_Setting.Get_UserSessionsResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserSessions
            Return MyBase.Channel.Get_UserSessions(request)
        End Function
        
        ''' <summary>
        ''' This is the only member in the class whose name begins with Remove, and it follows the
        ''' same pass-through pattern as the update calls.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RemoveUserSession(ByVal request As PelnoVik.RS_Setting.RemoveUserSessionRequest) As PelnoVik.RS_Setting.RemoveUserSessionResponse Implements PelnoVik.RS_Setting.ISettingService.RemoveUserSession
            Return MyBase.Channel.RemoveUserSession(request)
        End Function
        
        ''' <summary>
        ''' The role list, the single-role lookup and the role update below form a read and write
        ''' trio that all goes through the same channel instance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRoleList(ByVal request As PelnoVik.RS_Setting.Get_UserRoleListRequest) As PelnoVik.RS_Setting.Get_UserRoleListResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserRoleList
            Return MyBase.Channel.Get_UserRoleList(request)
        End Function
        
        ''' <summary>
        ''' The lookup key is set on the request object. No overload here accepts the key directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRoleByRoleID(ByVal request As PelnoVik.RS_Setting.Get_UserRoleByRoleIDRequest) As PelnoVik.RS_Setting.Get_UserRoleByRoleIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserRoleByRoleID
            Return MyBase.Channel.Get_UserRoleByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Writes go through the same channel as reads, so a faulted channel blocks both until a
        ''' new client is created.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_UserRole(ByVal request As PelnoVik.RS_Setting.Update_UserRoleRequest) As PelnoVik.RS_Setting.Update_UserRoleResponse Implements PelnoVik.RS_Setting.ISettingService.Update_UserRole
            Return MyBase.Channel.Update_UserRole(request)
        End Function
        
        ''' <summary>
        ''' Two role-permission queries follow, one keyed by role ID and one by item ID, each with
        ''' its own request and response types even though both read role permissions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_RolePermissionByRoleID(ByVal request As PelnoVik.RS_Setting.Get_User_RolePermissionByRoleIDRequest) As PelnoVik.RS_Setting.Get_User_RolePermissionByRoleIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_RolePermissionByRoleID
            Return MyBase.Channel.Get_User_RolePermissionByRoleID(request)
        End Function
        
        ''' <summary>
        ''' Keyed by item ID rather than role ID. The choice is made by calling a different
        ''' operation, not by setting a different field on one request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_RolePermissionByItemID(ByVal request As PelnoVik.RS_Setting.Get_User_RolePermissionByItemIDRequest) As PelnoVik.RS_Setting.Get_User_RolePermissionByItemIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_RolePermissionByItemID
            Return MyBase.Channel.Get_User_RolePermissionByItemID(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart to the two role-permission queries above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_User_RolePermission(ByVal request As PelnoVik.RS_Setting.Update_User_RolePermissionRequest) As PelnoVik.RS_Setting.Update_User_RolePermissionResponse Implements PelnoVik.RS_Setting.ISettingService.Update_User_RolePermission
            Return MyBase.Channel.Update_User_RolePermission(request)
        End Function
        
        ''' <summary>
        ''' Three fund-group reads share this area. They differ only in which request type is used,
        ''' and the _FundGrp variant takes its own request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrpByID(ByVal request As PelnoVik.RS_Setting.Get_User_UserFundGrpByIDRequest) As PelnoVik.RS_Setting.Get_User_UserFundGrpByIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_UserFundGrpByID
            Return MyBase.Channel.Get_User_UserFundGrpByID(request)
        End Function
        
        ''' <summary>
        ''' A separate operation from Get_User_UserFundGrpByID, with its own message types, so the
        ''' two request objects are not interchangeable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrpByID_FundGrp(ByVal request As PelnoVik.RS_Setting.Get_User_UserFundGrpByID_FundGrpRequest) As PelnoVik.RS_Setting.Get_User_UserFundGrpByID_FundGrpResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_UserFundGrpByID_FundGrp
            Return MyBase.Channel.Get_User_UserFundGrpByID_FundGrp(request)
        End Function
        
        ''' <summary>
        ''' This fund-group read is the one whose name carries no key suffix.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserFundGrp(ByVal request As PelnoVik.RS_Setting.Get_User_UserFundGrpRequest) As PelnoVik.RS_Setting.Get_User_UserFundGrpResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_UserFundGrp
            Return MyBase.Channel.Get_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart for the fund-group data read by the three calls above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_User_UserFundGrp(ByVal request As PelnoVik.RS_Setting.Update_User_UserFundGrpRequest) As PelnoVik.RS_Setting.Update_User_UserFundGrpResponse Implements PelnoVik.RS_Setting.ISettingService.Update_User_UserFundGrp
            Return MyBase.Channel.Update_User_UserFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Looks up user-role links by role. The lookup by user below also has a string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserRoleByRoleID(ByVal request As PelnoVik.RS_Setting.Get_User_UserRoleByRoleIDRequest) As PelnoVik.RS_Setting.Get_User_UserRoleByRoleIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_UserRoleByRoleID
            ' Same forwarding as the other members. The string overload that follows ends up here
            ' after it builds the request.
            Return MyBase.Channel.Get_User_UserRoleByRoleID(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_UserRoleByUserID(ByVal request As PelnoVik.RS_Setting.Get_User_UserRoleByUserIDRequest) As PelnoVik.RS_Setting.Get_User_UserRoleByUserIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_UserRoleByUserID
            Return MyBase.Channel.Get_User_UserRoleByUserID(request)
        End Function
        
        ''' <summary>
        ''' Overloads the interface member by parameter type: passing a String picks this version,
        ''' and passing a request object picks the one above. Both versions reach the service
        ''' through the same channel call.
        ''' </summary>
        Public Function Get_User_UserRoleByUserID(ByVal v_sUserID As String) As dsClSecurity._User_UserRoleDataTable
            ' A new request is built on every call, so two calls never share request state through
            ' this method.
            Dim inValue As PelnoVik.RS_Setting.Get_User_UserRoleByUserIDRequest = New PelnoVik.RS_Setting.Get_User_UserRoleByUserIDRequest
            inValue.v_sUserID = v_sUserID
            ' Casting Me to ISettingService sends the call through the interface member, which
            ' forwards to the channel, instead of reaching the channel directly, so both entry
            ' points follow one path.
            Dim retVal As PelnoVik.RS_Setting.Get_User_UserRoleByUserIDResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).Get_User_UserRoleByUserID(inValue)
            ' Only the result field is returned. Any other members the response carries are
            ' discarded.
            Return retVal.Get_User_UserRoleByUserIDResult
        End Function
        
        ''' <summary>
        ''' Writes the user-role links that the two queries above read. Only the request-object form
        ''' is offered.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_User_UserRole(ByVal request As PelnoVik.RS_Setting.Update_User_UserRoleRequest) As PelnoVik.RS_Setting.Update_User_UserRoleResponse Implements PelnoVik.RS_Setting.ISettingService.Update_User_UserRole
            Return MyBase.Channel.Update_User_UserRole(request)
        End Function
        
        ''' <summary>
        ''' Two dashboard reads follow, one whose name ends in Type and one ending in Item. Each has
        ''' its own message types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_Type(ByVal request As PelnoVik.RS_Setting.Get_User_DashBoardByID_TypeRequest) As PelnoVik.RS_Setting.Get_User_DashBoardByID_TypeResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_DashBoardByID_Type
            Return MyBase.Channel.Get_User_DashBoardByID_Type(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the Type variant. Which operation the caller invokes decides the filter,
        ''' not a field on a shared request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_DashBoardByID_Item(ByVal request As PelnoVik.RS_Setting.Get_User_DashBoardByID_ItemRequest) As PelnoVik.RS_Setting.Get_User_DashBoardByID_ItemResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_DashBoardByID_Item
            Return MyBase.Channel.Get_User_DashBoardByID_Item(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart to the two dashboard queries.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_User_DashBoard(ByVal request As PelnoVik.RS_Setting.Update_User_DashBoardRequest) As PelnoVik.RS_Setting.Update_User_DashBoardResponse Implements PelnoVik.RS_Setting.ISettingService.Update_User_DashBoard
            Return MyBase.Channel.Update_User_DashBoard(request)
        End Function
        
        ''' <summary>
        ''' A general permission query that returns the full response object. The single-item check
        ''' with a Boolean shortcut is GetUserItemPermission near the end of the class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserPermission(ByVal request As PelnoVik.RS_Setting.Get_UserPermissionRequest) As PelnoVik.RS_Setting.Get_UserPermissionResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserPermission
            Return MyBase.Channel.Get_UserPermission(request)
        End Function
        
        ''' <summary>
        ''' Password history by user. The string overload below returns the data table directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserPasswordHstByUserID(ByVal request As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDRequest) As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserPasswordHstByUserID
            Return MyBase.Channel.Get_UserPasswordHstByUserID(request)
        End Function
        
        ''' <summary>
        ''' Takes only the user ID and returns the password history table from the response. The
        ''' wider query with the All suffix has no such shortcut.
        ''' </summary>
        Public Function Get_UserPasswordHstByUserID(ByVal v_sUserID As String) As dsClSecurity._UserPasswordHstDataTable
            Dim inValue As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDRequest = New PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDRequest
            inValue.v_sUserID = v_sUserID
            ' Routed through the interface member like the other overloads, so any channel
            ' exception surfaces here unchanged.
            Dim retVal As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).Get_UserPasswordHstByUserID(inValue)
            Return retVal.Get_UserPasswordHstByUserIDResult
        End Function
        
        ''' <summary>
        ''' A separate operation from the one above with its own request type. It is reachable only
        ''' through a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserPasswordHstByUserIDAll(ByVal request As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDAllRequest) As PelnoVik.RS_Setting.Get_UserPasswordHstByUserIDAllResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserPasswordHstByUserIDAll
            Return MyBase.Channel.Get_UserPasswordHstByUserIDAll(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart for password history rows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_UserPasswordHst(ByVal request As PelnoVik.RS_Setting.Update_UserPasswordHstRequest) As PelnoVik.RS_Setting.Update_UserPasswordHstResponse Implements PelnoVik.RS_Setting.ISettingService.Update_UserPasswordHst
            Return MyBase.Channel.Update_UserPasswordHst(request)
        End Function
        
        ''' <summary>
        ''' Restricted-password read. The overload below sends an empty request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_UserRestrictedPassword(ByVal request As PelnoVik.RS_Setting.Get_UserRestrictedPasswordRequest) As PelnoVik.RS_Setting.Get_UserRestrictedPasswordResponse Implements PelnoVik.RS_Setting.ISettingService.Get_UserRestrictedPassword
            Return MyBase.Channel.Get_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, so the request is sent with none of its fields set. The data table
        ''' comes back from the single result field.
        ''' </summary>
        Public Function Get_UserRestrictedPassword() As dsClSecurity._UserRestrictedPasswordDataTable
            Dim inValue As PelnoVik.RS_Setting.Get_UserRestrictedPasswordRequest = New PelnoVik.RS_Setting.Get_UserRestrictedPasswordRequest
            Dim retVal As PelnoVik.RS_Setting.Get_UserRestrictedPasswordResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).Get_UserRestrictedPassword(inValue)
            Return retVal.Get_UserRestrictedPasswordResult
        End Function
        
        ''' <summary>
        ''' Looks up a restricted password by name through a request object. There is no string
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRSTPasswordByName(ByVal request As PelnoVik.RS_Setting.GetRSTPasswordByNameRequest) As PelnoVik.RS_Setting.GetRSTPasswordByNameResponse Implements PelnoVik.RS_Setting.ISettingService.GetRSTPasswordByName
            Return MyBase.Channel.GetRSTPasswordByName(request)
        End Function
        
        ''' <summary>
        ''' Update counterpart for the restricted-password table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_UserRestrictedPassword(ByVal request As PelnoVik.RS_Setting.Update_UserRestrictedPasswordRequest) As PelnoVik.RS_Setting.Update_UserRestrictedPasswordResponse Implements PelnoVik.RS_Setting.ISettingService.Update_UserRestrictedPassword
            Return MyBase.Channel.Update_UserRestrictedPassword(request)
        End Function
        
        ''' <summary>
        ''' Authentication log write in request form. The Sub overload below accepts the table
        ''' itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_UserAuthenticationLog(ByVal request As PelnoVik.RS_Setting.Update_UserAuthenticationLogRequest) As PelnoVik.RS_Setting.Update_UserAuthenticationLogResponse Implements PelnoVik.RS_Setting.ISettingService.Update_UserAuthenticationLog
            Return MyBase.Channel.Update_UserAuthenticationLog(request)
        End Function
        
        ''' <summary>
        ''' A Sub, not a Function: the response is received and dropped. The caller therefore learns
        ''' only that the call finished without an exception, not any result the service returned.
        ''' </summary>
        Public Sub Update_UserAuthenticationLog(ByVal v_dtUserAuthenticationLog As dsClSecurity._UserAuthenticationLogDataTable)
            Dim inValue As PelnoVik.RS_Setting.Update_UserAuthenticationLogRequest = New PelnoVik.RS_Setting.Update_UserAuthenticationLogRequest
            ' The table object is assigned to the request by reference before the call.
            inValue.v_dtUserAuthenticationLog = v_dtUserAuthenticationLog
            Dim retVal As PelnoVik.RS_Setting.Update_UserAuthenticationLogResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).Update_UserAuthenticationLog(inValue)
        End Sub
        
        ''' <summary>
        ''' Three authentication-log reads follow, filtered by user and event type, by user and date
        ''' range, or by date range alone. None has a plain-value overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As PelnoVik.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As PelnoVik.RS_Setting.Get_User_AuthenticationLogByU_ID_Event_TypeResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_AuthenticationLogByU_ID_Event_Type
            Return MyBase.Channel.Get_User_AuthenticationLogByU_ID_Event_Type(request)
        End Function
        
        ''' <summary>
        ''' Requires a request object carrying both the user and the date range.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As PelnoVik.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeRequest) As PelnoVik.RS_Setting.Get_User_AUthenticationLogByU_ID_DateRangeResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_AUthenticationLogByU_ID_DateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByU_ID_DateRange(request)
        End Function
        
        ''' <summary>
        ''' Filters by date range alone, with no user, for the authentication log.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_User_AUthenticationLogByDateRange(ByVal request As PelnoVik.RS_Setting.Get_User_AUthenticationLogByDateRangeRequest) As PelnoVik.RS_Setting.Get_User_AUthenticationLogByDateRangeResponse Implements PelnoVik.RS_Setting.ISettingService.Get_User_AUthenticationLogByDateRange
            Return MyBase.Channel.Get_User_AUthenticationLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Four audit-log queries follow. They share one return table type and differ only in which
        ''' filters they send: date range, plus user, plus table name, or both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOAuditLogByDateRange(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeResponse Implements PelnoVik.RS_Setting.ISettingService.GetaaDORDAVIOAuditLogByDateRange
            Return MyBase.Channel.GetaaDORDAVIOAuditLogByDateRange(request)
        End Function
        
        ''' <summary>
        ''' Date is a value type, so these parameters can never be Nothing. A Date left unset
        ''' arrives as Date.MinValue. Neither bound is checked or reordered here, so a start after
        ''' the end is passed to the service as given.
        ''' </summary>
        Public Function GetaaDORDAVIOAuditLogByDateRange(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeRequest
            inValue.v_dtStartDate = v_dtStartDate
            ' Both bounds are copied into the request unchanged. Any adjustment to the time of day
            ' or time zone is up to the caller or the service.
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetaaDORDAVIOAuditLogByDateRange(inValue)
            ' The table returned has the same type for all four audit-log variants, so callers can
            ' bind any of them to one grid or routine.
            Return retVal.GetaaDORDAVIOAuditLogByDateRangeResult
        End Function
        
        ''' <summary>
        ''' Adds a user filter to the date-range audit query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOAuditLogByDateRangeUser(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserResponse Implements PelnoVik.RS_Setting.ISettingService.GetaaDORDAVIOAuditLogByDateRangeUser
            Return MyBase.Channel.GetaaDORDAVIOAuditLogByDateRangeUser(request)
        End Function
        
        ''' <summary>
        ''' Adds the user ID to the two dates. A null or empty user string is passed through without
        ''' a check, and how the service treats it is not decided here.
        ''' </summary>
        Public Function GetaaDORDAVIOAuditLogByDateRangeUser(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUserID As String) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserRequest
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sUserID = v_sUserID
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetaaDORDAVIOAuditLogByDateRangeUser(inValue)
            Return retVal.GetaaDORDAVIOAuditLogByDateRangeUserResult
        End Function
        
        ''' <summary>
        ''' The narrowest audit query, filtered by date range, user and table name together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOAuditLogByDateRangeUserTable(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserTableRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserTableResponse Implements PelnoVik.RS_Setting.ISettingService.GetaaDORDAVIOAuditLogByDateRangeUserTable
            Return MyBase.Channel.GetaaDORDAVIOAuditLogByDateRangeUserTable(request)
        End Function
        
        ''' <summary>
        ''' All four filters go into one request. To drop the user or the table filter, the caller
        ''' must choose one of the other variants, because this overload always sends both.
        ''' </summary>
        Public Function GetaaDORDAVIOAuditLogByDateRangeUserTable(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUserID As String, ByVal v_sTableName As String) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserTableRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserTableRequest
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sUserID = v_sUserID
            inValue.v_sTableName = v_sTableName
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeUserTableResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetaaDORDAVIOAuditLogByDateRangeUserTable(inValue)
            Return retVal.GetaaDORDAVIOAuditLogByDateRangeUserTableResult
        End Function
        
        ''' <summary>
        ''' Filters the audit log by date range and table name without a user.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOAuditLogByDateRangeTable(ByVal request As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeTableRequest) As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeTableResponse Implements PelnoVik.RS_Setting.ISettingService.GetaaDORDAVIOAuditLogByDateRangeTable
            Return MyBase.Channel.GetaaDORDAVIOAuditLogByDateRangeTable(request)
        End Function
        
        ''' <summary>
        ''' The table name is passed as a string with no validation here, so a name the service does
        ''' not recognise is sent as is.
        ''' </summary>
        Public Function GetaaDORDAVIOAuditLogByDateRangeTable(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTableName As String) As dsCALSAVOGeneral.aaDORDAVIOAuditLogDataTable
            Dim inValue As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeTableRequest = New PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeTableRequest
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sTableName = v_sTableName
            Dim retVal As PelnoVik.RS_Setting.GetaaDORDAVIOAuditLogByDateRangeTableResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetaaDORDAVIOAuditLogByDateRangeTable(inValue)
            Return retVal.GetaaDORDAVIOAuditLogByDateRangeTableResult
        End Function
        
        ''' <summary>
        ''' Adds an exception entry for the start-of-day and end-of-day process named by SODEOD. The
        ''' query by date and type follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddSODEODExcp(ByVal request As PelnoVik.RS_Setting.AddSODEODExcpRequest) As PelnoVik.RS_Setting.AddSODEODExcpResponse Implements PelnoVik.RS_Setting.ISettingService.AddSODEODExcp
            Return MyBase.Channel.AddSODEODExcp(request)
        End Function
        
        ''' <summary>
        ''' Reads the entries written by AddSODEODExcp, filtered by date and type through the
        ''' request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSODEODExcpByDateType(ByVal request As PelnoVik.RS_Setting.GetSODEODExcpByDateTypeRequest) As PelnoVik.RS_Setting.GetSODEODExcpByDateTypeResponse Implements PelnoVik.RS_Setting.ISettingService.GetSODEODExcpByDateType
            Return MyBase.Channel.GetSODEODExcpByDateType(request)
        End Function
        
        ''' <summary>
        ''' Cycle details read. A separate cycle read and cycle update follow.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCycleDetails(ByVal request As PelnoVik.RS_Setting.GetCycleDetailsRequest) As PelnoVik.RS_Setting.GetCycleDetailsResponse Implements PelnoVik.RS_Setting.ISettingService.GetCycleDetails
            Return MyBase.Channel.GetCycleDetails(request)
        End Function
        
        ''' <summary>
        ''' Updates the cycle sequence through its own operation, separately from UpdateCycle below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateCycleSequence(ByVal request As PelnoVik.RS_Setting.UpdateCycleSequenceRequest) As PelnoVik.RS_Setting.UpdateCycleSequenceResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateCycleSequence
            Return MyBase.Channel.UpdateCycleSequence(request)
        End Function
        
        ''' <summary>
        ''' Plain cycle read, distinct from GetCycleDetails above, with its own message types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCycle(ByVal request As PelnoVik.RS_Setting.GetCycleRequest) As PelnoVik.RS_Setting.GetCycleResponse Implements PelnoVik.RS_Setting.ISettingService.GetCycle
            Return MyBase.Channel.GetCycle(request)
        End Function
        
        ''' <summary>
        ''' Cycle update counterpart to GetCycle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateCycle(ByVal request As PelnoVik.RS_Setting.UpdateCycleRequest) As PelnoVik.RS_Setting.UpdateCycleResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateCycle
            Return MyBase.Channel.UpdateCycle(request)
        End Function
        
        ''' <summary>
        ''' Reads settings through a request object. The lookup by name below is the one with a
        ''' string overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSetting(ByVal request As PelnoVik.RS_Setting.GetSettingRequest) As PelnoVik.RS_Setting.GetSettingResponse Implements PelnoVik.RS_Setting.ISettingService.GetSetting
            Return MyBase.Channel.GetSetting(request)
        End Function
        
        ''' <summary>
        ''' Named-setting lookup in request form. The overload that follows sends only the name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingBySettingName(ByVal request As PelnoVik.RS_Setting.GetSettingBySettingNameRequest) As PelnoVik.RS_Setting.GetSettingBySettingNameResponse Implements PelnoVik.RS_Setting.ISettingService.GetSettingBySettingName
            Return MyBase.Channel.GetSettingBySettingName(request)
        End Function
        
        ''' <summary>
        ''' Sets only the setting name on the request and returns the setting data table from the
        ''' response. Matching is done by the service, so a name that matches nothing produces
        ''' whatever result the service returns for that case.
        ''' </summary>
        Public Function GetSettingBySettingName(ByVal v_sSettingName As String) As dsClSetting._SettingDataTable
            Dim inValue As PelnoVik.RS_Setting.GetSettingBySettingNameRequest = New PelnoVik.RS_Setting.GetSettingBySettingNameRequest
            inValue.v_sSettingName = v_sSettingName
            Dim retVal As PelnoVik.RS_Setting.GetSettingBySettingNameResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetSettingBySettingName(inValue)
            Return retVal.GetSettingBySettingNameResult
        End Function
        
        ''' <summary>
        ''' Setting categories filtered by type, with only the request-object form offered.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get_SettingCategoryByType(ByVal request As PelnoVik.RS_Setting.Get_SettingCategoryByTypeRequest) As PelnoVik.RS_Setting.Get_SettingCategoryByTypeResponse Implements PelnoVik.RS_Setting.ISettingService.Get_SettingCategoryByType
            Return MyBase.Channel.Get_SettingCategoryByType(request)
        End Function
        
        ''' <summary>
        ''' Settings filtered by type. Pairs with UpdateSettingByType below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingByType(ByVal request As PelnoVik.RS_Setting.GetSettingByTypeRequest) As PelnoVik.RS_Setting.GetSettingByTypeResponse Implements PelnoVik.RS_Setting.ISettingService.GetSettingByType
            Return MyBase.Channel.GetSettingByType(request)
        End Function
        
        ''' <summary>
        ''' A separate operation for the email-related subset of settings, with its own message
        ''' types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingForEmail(ByVal request As PelnoVik.RS_Setting.GetSettingForEmailRequest) As PelnoVik.RS_Setting.GetSettingForEmailResponse Implements PelnoVik.RS_Setting.ISettingService.GetSettingForEmail
            Return MyBase.Channel.GetSettingForEmail(request)
        End Function
        
        ''' <summary>
        ''' Setting options read, available only in request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettingOption(ByVal request As PelnoVik.RS_Setting.GetSettingOptionRequest) As PelnoVik.RS_Setting.GetSettingOptionResponse Implements PelnoVik.RS_Setting.ISettingService.GetSettingOption
            Return MyBase.Channel.GetSettingOption(request)
        End Function
        
        ''' <summary>
        ''' Writes settings by type, the counterpart to GetSettingByType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettingByType(ByVal request As PelnoVik.RS_Setting.UpdateSettingByTypeRequest) As PelnoVik.RS_Setting.UpdateSettingByTypeResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateSettingByType
            Return MyBase.Channel.UpdateSettingByType(request)
        End Function
        
        ''' <summary>
        ''' General settings write, separate from the by-type update above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSetting(ByVal request As PelnoVik.RS_Setting.UpdateSettingRequest) As PelnoVik.RS_Setting.UpdateSettingResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateSetting
            Return MyBase.Channel.UpdateSetting(request)
        End Function
        
        ''' <summary>
        ''' Updates the start-of-day and end-of-day process state. Its exceptions are added through
        ''' AddSODEODExcp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSODEOD(ByVal request As PelnoVik.RS_Setting.UpdateSODEODRequest) As PelnoVik.RS_Setting.UpdateSODEODResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateSODEOD
            Return MyBase.Channel.UpdateSODEOD(request)
        End Function
        
        ''' <summary>
        ''' Encryption is carried out by the service. The overload below packages the input string
        ''' and key into one request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EncryptString(ByVal request As PelnoVik.RS_Setting.EncryptStringRequest) As PelnoVik.RS_Setting.EncryptStringResponse Implements PelnoVik.RS_Setting.ISettingService.EncryptString
            Return MyBase.Channel.EncryptString(request)
        End Function
        
        ''' <summary>
        ''' Both the input string and the key are copied into the request and sent over the
        ''' configured binding. The returned string is whatever the service produces. There is no
        ''' matching overload for DecryptString, which must be called with a DecryptStringRequest.
        ''' </summary>
        Public Function EncryptString(ByVal v_sString As String, ByVal v_sKey As String) As String
            Dim inValue As PelnoVik.RS_Setting.EncryptStringRequest = New PelnoVik.RS_Setting.EncryptStringRequest
            inValue.v_sString = v_sString
            inValue.v_sKey = v_sKey
            Dim retVal As PelnoVik.RS_Setting.EncryptStringResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).EncryptString(inValue)
            Return retVal.EncryptStringResult
        End Function
        
        ''' <summary>
        ''' Decrypt counterpart to EncryptString, reachable only through a request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DecryptString(ByVal request As PelnoVik.RS_Setting.DecryptStringRequest) As PelnoVik.RS_Setting.DecryptStringResponse Implements PelnoVik.RS_Setting.ISettingService.DecryptString
            Return MyBase.Channel.DecryptString(request)
        End Function
        
        ''' <summary>
        ''' Item-level permission check. The overload below reduces it to a Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUserItemPermission(ByVal request As PelnoVik.RS_Setting.GetUserItemPermissionRequest) As PelnoVik.RS_Setting.GetUserItemPermissionResponse Implements PelnoVik.RS_Setting.ISettingService.GetUserItemPermission
            Return MyBase.Channel.GetUserItemPermission(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean result field directly. A call that fails throws instead of returning
        ''' False, so callers that treat an error as a denial must catch the exception themselves.
        ''' </summary>
        Public Function GetUserItemPermission(ByVal v_sUserID As String, ByVal v_sItemName As String) As Boolean
            Dim inValue As PelnoVik.RS_Setting.GetUserItemPermissionRequest = New PelnoVik.RS_Setting.GetUserItemPermissionRequest
            inValue.v_sUserID = v_sUserID
            ' The item name is sent exactly as given, without trimming or case folding here.
            inValue.v_sItemName = v_sItemName
            Dim retVal As PelnoVik.RS_Setting.GetUserItemPermissionResponse = CType(Me,PelnoVik.RS_Setting.ISettingService).GetUserItemPermission(inValue)
            Return retVal.GetUserItemPermissionResult
        End Function
        
        ''' <summary>
        ''' This write is reachable only through a request object. Like every member above, it goes
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateAgencyEOMGloablData(ByVal request As PelnoVik.RS_Setting.UpdateAgencyEOMGloablDataRequest) As PelnoVik.RS_Setting.UpdateAgencyEOMGloablDataResponse Implements PelnoVik.RS_Setting.ISettingService.UpdateAgencyEOMGloablData
            Return MyBase.Channel.UpdateAgencyEOMGloablData(request)
        End Function
        
    End Class
End Namespace
