' Declares the client-side WCF service contract for a remote settings service, covering users,
' roles, permissions, fund groups, dashboards, password records, authentication and audit logs,
' cycles, settings and string encryption. Each method sends one request object and gets back one
' response object as a SOAP request-reply exchange, routed by the explicit Action strings instead
' of by method names. Every operation declares the same ServiceFault fault contract and asks for
' XmlSerializer formatting with fault support, so the request, response and fault types must all
' be XmlSerializer-compatible. The interface holds no state. A proxy or channel built on it
' carries the calls, and the contract itself enforces no order between them.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_Setting
''' <summary>
''' ConfigurationName is the string that the endpoint's contract setting in the application
''' configuration must match. Renaming the interface therefore leaves configuration working as long
''' as this value stays the same. No Namespace is given, so the contract uses WCF's default
''' namespace, which is the one the Action URIs below are built on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Setting.ISettingService")>  _
Public Interface ISettingService
    
    ''' <summary>
    ''' This is a request-reply call, so the calling thread blocks until the reply arrives, a fault
    ''' is thrown, or the binding's send timeout elapses. A ServiceFault reply reaches the caller as
    ''' FaultException(Of ServiceFault), with the deserialized fault in its Detail property.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserListResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserList(ByVal request As Get_UserListRequest) As Get_UserListResponse
    
    ''' <summary>
    ''' The Action value, not the VB method name, decides which server operation receives the
    ''' message. Renaming this method leaves the wire call unchanged, but editing the Action string
    ''' points the call at a different server operation or at none.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserByUserIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserByUserID(ByVal request As Get_UserByUserIDRequest) As Get_UserByUserIDResponse
    
    ''' <summary>
    ''' The fault action follows a fixed pattern: the operation's action with ServiceFaultFault
    ''' appended. Here that is the Update_User action plus that suffix. A hand edit must keep this
    ''' string equal to the fault action the service sends.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User", ReplyAction:="http://tempuri.org/ISettingService/Update_UserResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_User(ByVal request As Update_UserRequest) As Update_UserResponse
    
    ''' <summary>
    ''' Under XmlSerializer formatting, Get_UserSessionsRequest and Get_UserSessionsResponse need a
    ''' public parameterless constructor, and only their public read-write members are serialized. A
    ''' member that is not public read-write never reaches the wire, and no error is raised.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserSessions", ReplyAction:="http://tempuri.org/ISettingService/Get_UserSessionsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserSessionsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserSessions(ByVal request As Get_UserSessionsRequest) As Get_UserSessionsResponse
    
    ''' <summary>
    ''' Nothing here marks the operation as one-way, so the caller waits for
    ''' RemoveUserSessionResponse before it continues. A failure on the server therefore comes back
    ''' to the caller as an exception instead of being lost.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/RemoveUserSession", ReplyAction:="http://tempuri.org/ISettingService/RemoveUserSessionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/RemoveUserSessionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RemoveUserSession(ByVal request As RemoveUserSessionRequest) As RemoveUserSessionResponse
    
    ''' <summary>
    ''' SupportFaults:=True makes the XmlSerializer also handle the ServiceFault detail. Without it,
    ''' the DataContractSerializer would read the fault detail, and a type shaped for XmlSerializer
    ''' could then fail to deserialize.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleList", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleListResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserRoleList(ByVal request As Get_UserRoleListRequest) As Get_UserRoleListResponse
    
    ''' <summary>
    ''' The Name and Namespace on the fault contract must match the detail element the service
    ''' writes. If either differs, the client cannot recognise the typed fault and raises a plain
    ''' FaultException instead of FaultException(Of ServiceFault).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserRoleByRoleID(ByVal request As Get_UserRoleByRoleIDRequest) As Get_UserRoleByRoleIDResponse
    
    ''' <summary>
    ''' Reading a role and updating it are separate round trips with separate actions. The contract
    ''' keeps nothing between them and offers no lock or version check, so data read before this
    ''' call may have changed on the server by the time it is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRoleResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRoleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_UserRole(ByVal request As Update_UserRoleRequest) As Update_UserRoleResponse
    
    ''' <summary>
    ''' Looking up role permissions by role ID and by item ID are two distinct actions with distinct
    ''' request types. A caller cannot switch the lookup key by changing a field, but must call the
    ''' other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_RolePermissionByRoleID(ByVal request As Get_User_RolePermissionByRoleIDRequest) As Get_User_RolePermissionByRoleIDResponse
    
    ''' <summary>
    ''' This operation shares the ServiceFault detail type with every other operation in the
    ''' contract. A handler that catches FaultException(Of ServiceFault) cannot tell from the type
    ''' alone which call failed, and must rely on where the call was made.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_RolePermissionByItemIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_RolePermissionByItemID(ByVal request As Get_User_RolePermissionByItemIDRequest) As Get_User_RolePermissionByItemIDResponse
    
    ''' <summary>
    ''' Update_User_RolePermissionRequest is the only carrier for what gets written. Any new field
    ''' the service expects must be added to that type as a public member before XmlSerializer will
    ''' send it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_RolePermission", ReplyAction:="http://tempuri.org/ISettingService/Update_User_RolePermissionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_RolePermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_User_RolePermission(ByVal request As Update_User_RolePermissionRequest) As Update_User_RolePermissionResponse
    
    ''' <summary>
    ''' This operation and the one after it differ by the _FundGrp suffix, and each has its own
    ''' action. Because the server routes on the full action string, the suffix cannot be dropped
    ''' without reaching a different operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_UserFundGrpByID(ByVal request As Get_User_UserFundGrpByIDRequest) As Get_User_UserFundGrpByIDResponse
    
    ''' <summary>
    ''' The request and response type names repeat the operation name exactly, including its suffix.
    ''' These type names therefore shift with the operation name if the contract is renamed, while
    ''' the Action string does not.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpByID_FundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_UserFundGrpByID_FundGrp(ByVal request As Get_User_UserFundGrpByID_FundGrpRequest) As Get_User_UserFundGrpByID_FundGrpResponse
    
    ''' <summary>
    ''' This operation takes no key in its name and returns Get_User_UserFundGrpResponse. Whatever
    ''' filtering it applies is decided by the fields of Get_User_UserFundGrpRequest together with
    ''' the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserFundGrpResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_UserFundGrp(ByVal request As Get_User_UserFundGrpRequest) As Get_User_UserFundGrpResponse
    
    ''' <summary>
    ''' A write operation with a request-reply shape. The caller learns of success only when
    ''' Update_User_UserFundGrpResponse arrives, and of failure through a ServiceFault or a
    ''' communication exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrp", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserFundGrpResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserFundGrpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_User_UserFundGrp(ByVal request As Update_User_UserFundGrpRequest) As Update_User_UserFundGrpResponse
    
    ''' <summary>
    ''' The role-by-role-ID lookup has two separate actions: Get_UserRoleByRoleID and this
    ''' Get_User_UserRoleByRoleID. Each has its own request and response types, so switching from
    ''' one to the other means changing both the call and the types it uses.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByRoleIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_UserRoleByRoleID(ByVal request As Get_User_UserRoleByRoleIDRequest) As Get_User_UserRoleByRoleIDResponse
    
    ''' <summary>
    ''' This operation is the by-user counterpart of the role-ID lookup just above. The key it uses
    ''' lives in Get_User_UserRoleByUserIDRequest, and the result comes back in its own response
    ''' type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_UserRoleByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_UserRoleByUserID(ByVal request As Get_User_UserRoleByUserIDRequest) As Get_User_UserRoleByUserIDResponse
    
    ''' <summary>
    ''' If a server error is not declared as a ServiceFault, it arrives as a plain FaultException or
    ''' a CommunicationException instead of FaultException(Of ServiceFault). Callers that need to
    ''' recover from both cases must catch both exception types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_UserRole", ReplyAction:="http://tempuri.org/ISettingService/Update_User_UserRoleResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_UserRoleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_User_UserRole(ByVal request As Update_User_UserRoleRequest) As Update_User_UserRoleResponse
    
    ''' <summary>
    ''' The dashboard lookup has two separate read actions: this one, keyed in its name by ID and
    ''' type, and the next one, keyed by ID and item. They share no request type, so each needs its
    ''' own call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_TypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_DashBoardByID_Type(ByVal request As Get_User_DashBoardByID_TypeRequest) As Get_User_DashBoardByID_TypeResponse
    
    ''' <summary>
    ''' The request type here carries the item key. Serialization follows XmlSerializer rules, so an
    ''' uninitialized reference-type member is left out of the XML, while a value-type member is
    ''' sent with its default value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_Item", ReplyAction:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_DashBoardByID_ItemServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_DashBoardByID_Item(ByVal request As Get_User_DashBoardByID_ItemRequest) As Get_User_DashBoardByID_ItemResponse
    
    ''' <summary>
    ''' A single update action serves dashboard data. The contract offers no batching, so changing
    ''' several entries takes one round trip per request object unless the request type itself
    ''' carries a collection.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_User_DashBoard", ReplyAction:="http://tempuri.org/ISettingService/Update_User_DashBoardResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_User_DashBoardServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_User_DashBoard(ByVal request As Update_User_DashBoardRequest) As Update_User_DashBoardResponse
    
    ''' <summary>
    ''' Get_UserPermission and GetUserItemPermission further down are separate actions despite their
    ''' similar purpose in name. A change to one on the server side does not carry over to the
    ''' other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPermission", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPermissionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserPermission(ByVal request As Get_UserPermissionRequest) As Get_UserPermissionResponse
    
    ''' <summary>
    ''' The password-history reads come as a pair: this one and the All variant that follows, each
    ''' with its own action. A caller picks between them by which method it calls, not by a flag in
    ''' a shared request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserID", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserPasswordHstByUserID(ByVal request As Get_UserPasswordHstByUserIDRequest) As Get_UserPasswordHstByUserIDResponse
    
    ''' <summary>
    ''' The All variant returns Get_UserPasswordHstByUserIDAllResponse. Response size depends only
    ''' on what the service returns, so the binding's maximum received message size limits how much
    ''' can arrive before the call fails.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAll", ReplyAction:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserPasswordHstByUserIDAllServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserPasswordHstByUserIDAll(ByVal request As Get_UserPasswordHstByUserIDAllRequest) As Get_UserPasswordHstByUserIDAllResponse
    
    ''' <summary>
    ''' Writes password-history data through Update_UserPasswordHstRequest. The request-reply shape
    ''' means the caller only continues once the service has answered or faulted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserPasswordHst", ReplyAction:="http://tempuri.org/ISettingService/Update_UserPasswordHstResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserPasswordHstServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_UserPasswordHst(ByVal request As Update_UserPasswordHstRequest) As Update_UserPasswordHstResponse
    
    ''' <summary>
    ''' The restricted-password reads are split into this general lookup and a by-name lookup on the
    ''' next operation. Each is reached only through its own action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_UserRestrictedPassword(ByVal request As Get_UserRestrictedPasswordRequest) As Get_UserRestrictedPasswordResponse
    
    ''' <summary>
    ''' This operation's name carries no underscore, unlike its neighbours. The action string must
    ''' match the service character for character, so the name is kept exactly as it stands in the
    ''' action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetRSTPasswordByName", ReplyAction:="http://tempuri.org/ISettingService/GetRSTPasswordByNameResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetRSTPasswordByNameServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetRSTPasswordByName(ByVal request As GetRSTPasswordByNameRequest) As GetRSTPasswordByNameResponse
    
    ''' <summary>
    ''' Update for the restricted-password data, sent as one Update_UserRestrictedPasswordRequest.
    ''' Any check the service performs on the data comes back to the caller as a ServiceFault or
    ''' inside the response type, not through this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPassword", ReplyAction:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserRestrictedPasswordServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_UserRestrictedPassword(ByVal request As Update_UserRestrictedPasswordRequest) As Update_UserRestrictedPasswordResponse
    
    ''' <summary>
    ''' Writes an authentication log entry as a normal request-reply call. The caller therefore
    ''' waits for the service to answer before continuing, and a failed write surfaces as an
    ''' exception instead of being dropped.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLog", ReplyAction:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Update_UserAuthenticationLogServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Update_UserAuthenticationLog(ByVal request As Update_UserAuthenticationLogRequest) As Update_UserAuthenticationLogResponse
    
    ''' <summary>
    ''' This reads the authentication log by user ID and event type. The two date-range reads that
    ''' follow spell AUthentication with two capitals in both the method name and the action. Action
    ''' matching is case-sensitive, so each spelling must stay as written.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_Type", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AuthenticationLogByU_ID_Event_TypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_AuthenticationLogByU_ID_Event_Type(ByVal request As Get_User_AuthenticationLogByU_ID_Event_TypeRequest) As Get_User_AuthenticationLogByU_ID_Event_TypeResponse
    
    ''' <summary>
    ''' Both a user key and a date range travel inside
    ''' Get_User_AUthenticationLogByU_ID_DateRangeRequest. With XmlSerializer, any Date members are
    ''' written as XML date-time values, so the time zone of the values the caller sets affects what
    ''' the service receives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByU_ID_DateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_AUthenticationLogByU_ID_DateRange(ByVal request As Get_User_AUthenticationLogByU_ID_DateRangeRequest) As Get_User_AUthenticationLogByU_ID_DateRangeResponse
    
    ''' <summary>
    ''' This operation is the same date-range read as the one above without the user ID. Choosing
    ''' between them is a choice of operation and request type, and the action string keeps the two
    ''' apart on the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_User_AUthenticationLogByDateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_User_AUthenticationLogByDateRange(ByVal request As Get_User_AUthenticationLogByDateRangeRequest) As Get_User_AUthenticationLogByDateRangeResponse
    
    ''' <summary>
    ''' The four audit log operations from here on share the GetaaDORDAVIOAuditLog prefix, and each has
    ''' its own action string. That prefix is part of the wire contract, so it has to be kept
    ''' verbatim. The Table variants are separate operations with separate actions and cannot be
    ''' reached by calling the non-Table ones.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRange", ReplyAction:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaDORDAVIOAuditLogByDateRange(ByVal request As GetaaDORDAVIOAuditLogByDateRangeRequest) As GetaaDORDAVIOAuditLogByDateRangeResponse
    
    ''' <summary>
    ''' This is the user-filtered date-range audit read. Its request type adds the user dimension to
    ''' the date range, and it is routed by its own action, separate from the unfiltered date-range
    ''' read declared before it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUser", ReplyAction:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUserResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUserServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaDORDAVIOAuditLogByDateRangeUser(ByVal request As GetaaDORDAVIOAuditLogByDateRangeUserRequest) As GetaaDORDAVIOAuditLogByDateRangeUserResponse
    
    ''' <summary>
    ''' This Table variant filters by user and returns
    ''' GetaaDORDAVIOAuditLogByDateRangeUserTableResponse. The shape of that response type, not this
    ''' declaration, determines how the returned rows are laid out for the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUserTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUserTableResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeUserTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaDORDAVIOAuditLogByDateRangeUserTable(ByVal request As GetaaDORDAVIOAuditLogByDateRangeUserTableRequest) As GetaaDORDAVIOAuditLogByDateRangeUserTableResponse
    
    ''' <summary>
    ''' This is the unfiltered Table variant, the last of the audit-log group. Like the others, it
    ''' declares the ServiceFault contract and uses XmlSerializer formatting, so its response type
    ''' must be XmlSerializer-compatible.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeTable", ReplyAction:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeTableResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetaaDORDAVIOAuditLogByDateRangeTableServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetaaDORDAVIOAuditLogByDateRangeTable(ByVal request As GetaaDORDAVIOAuditLogByDateRangeTableRequest) As GetaaDORDAVIOAuditLogByDateRangeTableResponse
    
    ''' <summary>
    ''' AddSODEODExcp is the only operation here that begins with Add instead of Update. It has no
    ''' matching remove operation in this contract, so entries it adds can only be read back through
    ''' GetSODEODExcpByDateType below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/AddSODEODExcp", ReplyAction:="http://tempuri.org/ISettingService/AddSODEODExcpResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/AddSODEODExcpServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function AddSODEODExcp(ByVal request As AddSODEODExcpRequest) As AddSODEODExcpResponse
    
    ''' <summary>
    ''' This read is keyed by date and type through GetSODEODExcpByDateTypeRequest. The date
    ''' handling noted for the log reads applies here as well, because the same serializer formats
    ''' the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSODEODExcpByDateType", ReplyAction:="http://tempuri.org/ISettingService/GetSODEODExcpByDateTypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSODEODExcpByDateTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSODEODExcpByDateType(ByVal request As GetSODEODExcpByDateTypeRequest) As GetSODEODExcpByDateTypeResponse
    
    ''' <summary>
    ''' GetCycleDetails and GetCycle further down are separate reads with separate actions and
    ''' response types. A caller needing both makes two round trips, because the contract has no
    ''' combined call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycleDetails", ReplyAction:="http://tempuri.org/ISettingService/GetCycleDetailsResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleDetailsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCycleDetails(ByVal request As GetCycleDetailsRequest) As GetCycleDetailsResponse
    
    ''' <summary>
    ''' Updating the cycle sequence is its own action, separate from UpdateCycle below. Changing the
    ''' order and changing the cycle data are two independent round trips, and the contract does not
    ''' tie them together.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycleSequence", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleSequenceResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleSequenceServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateCycleSequence(ByVal request As UpdateCycleSequenceRequest) As UpdateCycleSequenceResponse
    
    ''' <summary>
    ''' This is a plain read returning GetCycleResponse. Like every operation here, it fails with
    ''' FaultException(Of ServiceFault) when the service reports a declared fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetCycle", ReplyAction:="http://tempuri.org/ISettingService/GetCycleResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetCycleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCycle(ByVal request As GetCycleRequest) As GetCycleResponse
    
    ''' <summary>
    ''' UpdateCycle writes through UpdateCycleRequest. Nothing in the contract ties it to an earlier
    ''' GetCycle call, so there is no built-in guard against another caller having changed the same
    ''' data in between.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateCycle", ReplyAction:="http://tempuri.org/ISettingService/UpdateCycleResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateCycleServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateCycle(ByVal request As UpdateCycleRequest) As UpdateCycleResponse
    
    ''' <summary>
    ''' The settings group is made up of the reads from this line through GetSettingOption and the
    ''' two update operations after them. GetSetting takes no key in its name, so any filtering it
    ''' applies comes from GetSettingRequest and the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSetting", ReplyAction:="http://tempuri.org/ISettingService/GetSettingResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSetting(ByVal request As GetSettingRequest) As GetSettingResponse
    
    ''' <summary>
    ''' This is a lookup by setting name. The name is sent inside GetSettingBySettingNameRequest as
    ''' XML text, so how a missing or empty name is treated is decided by the service and reported
    ''' through the response or a ServiceFault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingBySettingName", ReplyAction:="http://tempuri.org/ISettingService/GetSettingBySettingNameResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingBySettingNameServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSettingBySettingName(ByVal request As GetSettingBySettingNameRequest) As GetSettingBySettingNameResponse
    
    ''' <summary>
    ''' Get_SettingCategoryByType keeps the underscore style while GetSettingByType below does not.
    ''' Both strings are part of their action URIs and must match the service exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByType", ReplyAction:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/Get_SettingCategoryByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Get_SettingCategoryByType(ByVal request As Get_SettingCategoryByTypeRequest) As Get_SettingCategoryByTypeResponse
    
    ''' <summary>
    ''' This reads settings filtered by type. UpdateSettingByType further down is the write with the
    ''' same key in its name, and it is a separate action with its own request type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingByType", ReplyAction:="http://tempuri.org/ISettingService/GetSettingByTypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSettingByType(ByVal request As GetSettingByTypeRequest) As GetSettingByTypeResponse
    
    ''' <summary>
    ''' GetSettingForEmail is a dedicated read with its own action. A caller that also needs the
    ''' general settings must call GetSetting or GetSettingByType separately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingForEmail", ReplyAction:="http://tempuri.org/ISettingService/GetSettingForEmailResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingForEmailServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSettingForEmail(ByVal request As GetSettingForEmailRequest) As GetSettingForEmailResponse
    
    ''' <summary>
    ''' This returns GetSettingOptionResponse for the key given in GetSettingOptionRequest. No
    ''' update operation for options appears in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetSettingOption", ReplyAction:="http://tempuri.org/ISettingService/GetSettingOptionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetSettingOptionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSettingOption(ByVal request As GetSettingOptionRequest) As GetSettingOptionResponse
    
    ''' <summary>
    ''' UpdateSettingByType and UpdateSetting below are both writes. Each is routed by its own
    ''' action, so choosing one or the other selects which server operation applies the change.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSettingByType", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingByTypeResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingByTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateSettingByType(ByVal request As UpdateSettingByTypeRequest) As UpdateSettingByTypeResponse
    
    ''' <summary>
    ''' This is the general settings write. A failure arrives as a ServiceFault exception, and the
    ''' caller's thread stays blocked until that fault, the response, or a timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSetting", ReplyAction:="http://tempuri.org/ISettingService/UpdateSettingResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSettingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateSetting(ByVal request As UpdateSettingRequest) As UpdateSettingResponse
    
    ''' <summary>
    ''' UpdateSODEOD is a write with a separate action from AddSODEODExcp. The two operations use
    ''' different request types and are called independently.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/ISettingService/UpdateSODEODResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateSODEODServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateSODEOD(ByVal request As UpdateSODEODRequest) As UpdateSODEODResponse
    
    ''' <summary>
    ''' These types are written with the full namespace path, unlike every other operation here. If
    ''' the project's root namespace is renamed, these two signatures must be updated along with it.
    ''' The text crosses the wire in the SOAP body, so its protection in transit comes from the
    ''' binding's security mode.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/EncryptString", ReplyAction:="http://tempuri.org/ISettingService/EncryptStringResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/EncryptStringServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EncryptString(ByVal request As PelnoVik.RS_Setting.EncryptStringRequest) As PelnoVik.RS_Setting.EncryptStringResponse
    
    ''' <summary>
    ''' DecryptString mirrors EncryptString: it has its own action and fully qualified request and
    ''' response types. The service does the work, so each call is a network round trip rather than
    ''' a local operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/DecryptString", ReplyAction:="http://tempuri.org/ISettingService/DecryptStringResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/DecryptStringServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DecryptString(ByVal request As PelnoVik.RS_Setting.DecryptStringRequest) As PelnoVik.RS_Setting.DecryptStringResponse
    
    ''' <summary>
    ''' GetUserItemPermission returns GetUserItemPermissionResponse for the user and item carried in
    ''' its request. It is routed separately from Get_UserPermission and the role-permission reads
    ''' above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/GetUserItemPermission", ReplyAction:="http://tempuri.org/ISettingService/GetUserItemPermissionResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/GetUserItemPermissionServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetUserItemPermission(ByVal request As GetUserItemPermissionRequest) As GetUserItemPermissionResponse
    
    ''' <summary>
    ''' The Gloabl spelling appears in the method name, the Action, the ReplyAction and the fault
    ''' action. Action strings are compared exactly, so every one of these must stay as the service
    ''' defines it or calls will not be dispatched.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISettingService/UpdateAgencyEOMGloablData", ReplyAction:="http://tempuri.org/ISettingService/UpdateAgencyEOMGloablDataResponse"),  _
     System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISettingService/UpdateAgencyEOMGloablDataServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UpdateAgencyEOMGloablData(ByVal request As UpdateAgencyEOMGloablDataRequest) As UpdateAgencyEOMGloablDataResponse
    
End Interface

End Namespace
