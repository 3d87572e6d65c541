Option Strict On
Option Explicit On

Imports System

Namespace RS_Security
    
    ''' <summary>
    ''' Result of a sign-in attempt, read from the Authentication reply. XmlSerializer matches the
    ''' TypeName and Namespace against the server's schema when it reads that reply. The name must
    ''' stay "ClassSecurity.AuthenticationResult", dot included, or the result element will not bind
    ''' to this enum.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="ClassSecurity.AuthenticationResult", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc")>  _
    Public Enum ClassSecurityAuthenticationResult
        
        ''' <summary>
        ''' Zero is the default value of the enum. A result that is never assigned therefore reads
        ''' as WrongUserPass, a refusal, and not as Authorized. Keep Authorized off zero.
        ''' </summary>
        WrongUserPass = 0
        
        ''' <summary>
        ''' XmlSerializer writes and reads these members by name, not by number. Renaming a member
        ''' changes what goes over the wire. Changing a number only affects code that stores,
        ''' compares or casts the integer value.
        ''' </summary>
        Authorized = 1
        
        ''' <summary>
        ''' Nothing in the type stops an integer outside the declared members. Under Option Strict
        ''' On, CType(13, ClassSecurityAuthenticationResult) still compiles and runs as an explicit
        ''' conversion. It holds 13, ToString returns "13", and Enum.IsDefined returns False for it.
        ''' A value read from the reply cannot be 13, because XmlSerializer maps only declared
        ''' names. Such a value can therefore come only from code that casts a stored or computed
        ''' number.
        ''' </summary>
        UserLocked = 2
        
        ''' <summary>
        ''' XmlSerializer compares enum names case-sensitively. The reply must carry UserInActive
        ''' with the capital A exactly as spelled here. UserInactive matches no member and makes the
        ''' whole read throw. Tidying the casing on the client alone breaks the binding, so any
        ''' change of spelling has to be made on both ends together.
        ''' </summary>
        UserInActive = 3
        
        ''' <summary>
        ''' The enum has no Flags attribute, so a reply carries one name and XmlSerializer does not
        ''' accept a space-separated list of names. Values are not meant to be combined with Or.
        ''' UserNotInValidPeriod Or UserLocked is 4 Or 2, which gives 6, and 6 is ErrorHappened. A
        ''' combined value would read as a different, single result.
        ''' </summary>
        UserNotInValidPeriod = 4
        
        ''' <summary>
        ''' Spelled with one L, and it must stay exactly that way for the name to bind. A reply
        ''' carrying Cancelled does not match and fails the read. ToString also returns "Canceled",
        ''' so text built from this member keeps the same spelling as the wire.
        ''' </summary>
        Canceled = 5
        
        ''' <summary>
        ''' Authentication also declares a ServiceFault fault contract. A fault raised by the server
        ''' reaches the client as a FaultException of ServiceFault, and no result is read at all.
        ''' This member instead arrives inside a normal reply. A caller has to handle both paths:
        ''' this value in a completed call, and an exception from a faulted one.
        ''' </summary>
        ErrorHappened = 6
        
        ''' <summary>
        ''' The values run from 0 to 12 with no gaps, 13 members in all. A test that a number lies
        ''' from 0 to 12 therefore gives the same answer as Enum.IsDefined. Leaving a gap or reusing
        ''' a number when adding a member would make those two checks disagree.
        ''' </summary>
        LockNotActive = 7
        
        ''' <summary>
        ''' The capital V must match the reply's text exactly, as with UserInActive. Enum.Parse is
        ''' case-sensitive unless ignoreCase is True. Parsing "ClientVersionInvalid" with the
        ''' default overload throws ArgumentException instead of returning this member.
        ''' </summary>
        ClientVersionInValid = 8
        
        ''' <summary>
        ''' Enum.GetValues and Enum.GetNames return members in order of their numbers. Because the
        ''' numbers start at 0 and have no gaps, each member's position equals its value.
        ''' Enum.GetValues(GetType(ClassSecurityAuthenticationResult))(9) is PasswordExpired, and a
        ''' list built from GetNames shows it at index 9.
        ''' </summary>
        PasswordExpired = 9
        
        ''' <summary>
        ''' No XmlEnumAttribute renames any member here. The text XmlSerializer writes and reads is
        ''' the member name itself, which is also what ToString returns. A result logged with
        ''' ToString, such as "ExceedInactivePeriod", can therefore be compared directly with the
        ''' element text in the reply.
        ''' </summary>
        ExceedInactivePeriod = 10
        
        ''' <summary>
        ''' Each member is its own value, with no grouping between similar-sounding results. A test
        ''' such as result = Dormant is False when the reply carries Suspended, UserInActive or
        ''' ExceedInactivePeriod. Code that treats several of these alike has to name each one.
        ''' </summary>
        Dormant = 11
        
        ''' <summary>
        ''' XmlSerializer throws when it reads a name it does not find in this enum. If the server
        ''' returns a result the client does not know, the whole reply fails instead of falling back
        ''' to a known value. When the server adds a result, add it here with a value after 12 so
        ''' the existing numbers stay the same.
        ''' </summary>
        Suspended = 12
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Security.ISecurityService")>  _
    Public Interface ISecurityService
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriod", ReplyAction:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetAuthenticationPeriodServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAuthenticationPeriod() As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerTime", ReplyAction:="http://tempuri.org/ISecurityService/GetServerTimeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerTimeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerTime() As Date
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateSession", ReplyAction:="http://tempuri.org/ISecurityService/UpdateSessionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateSessionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSession(ByVal request As UpdateSessionRequest) As UpdateSessionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/Authentication", ReplyAction:="http://tempuri.org/ISecurityService/AuthenticationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/AuthenticationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Authentication(ByVal request As AuthenticationRequest) As AuthenticationResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetUserFormPermission", ReplyAction:="http://tempuri.org/ISecurityService/GetUserFormPermissionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetUserFormPermissionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUserFormPermission(ByVal request As GetUserFormPermissionRequest) As GetUserFormPermissionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetClientAppVersion", ReplyAction:="http://tempuri.org/ISecurityService/GetClientAppVersionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetClientAppVersionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetClientAppVersion(ByVal request As GetClientAppVersionRequest) As GetClientAppVersionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerName", ReplyAction:="http://tempuri.org/ISecurityService/GetServerNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerNameServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerName(ByVal request As GetServerNameRequest) As GetServerNameResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetServerLocal", ReplyAction:="http://tempuri.org/ISecurityService/GetServerLocalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetServerLocalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetServerLocal(ByVal request As GetServerLocalRequest) As GetServerLocalResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDomain", ReplyAction:="http://tempuri.org/ISecurityService/GetDomainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDomainServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDomain(ByVal request As GetDomainRequest) As GetDomainResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetRoleSource", ReplyAction:="http://tempuri.org/ISecurityService/GetRoleSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetRoleSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRoleSource(ByVal request As GetRoleSourceRequest) As GetRoleSourceResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUser", ReplyAction:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/ValidateOnePortfolioUserServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ValidateOnePortfolioUser(ByVal request As ValidateOnePortfolioUserRequest) As ValidateOnePortfolioUserResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/UpdateUserRole", ReplyAction:="http://tempuri.org/ISecurityService/UpdateUserRoleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/UpdateUserRoleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUserRole(ByVal request As UpdateUserRoleRequest) As UpdateUserRoleResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserID", ReplyAction:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/DelUserRoleByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DelUserRoleByUserID(ByVal request As DelUserRoleByUserIDRequest) As DelUserRoleByUserIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_GetData", ReplyAction:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_GetDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_GetDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function User_Role_ReportPermission_GetData(ByVal request As User_Role_ReportPermission_GetDataRequest) As User_Role_ReportPermission_GetDataResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_Update", ReplyAction:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_UpdateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_UpdateServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function User_Role_ReportPermission_Update(ByVal request As User_Role_ReportPermission_UpdateRequest) As User_Role_ReportPermission_UpdateResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_RefreshData", ReplyAction:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_RefreshDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/User_Role_ReportPermission_RefreshDataService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub User_Role_ReportPermission_RefreshData()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/ExecuteIntegrationFunction", ReplyAction:="http://tempuri.org/ISecurityService/ExecuteIntegrationFunctionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/ExecuteIntegrationFunctionServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecuteIntegrationFunction(ByVal request As ExecuteIntegrationFunctionRequest) As ExecuteIntegrationFunctionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISecurityService/GetDataByUserID_RoleID", ReplyAction:="http://tempuri.org/ISecurityService/GetDataByUserID_RoleIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_Security.ServiceFault), Action:="http://tempuri.org/ISecurityService/GetDataByUserID_RoleIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByUserID_RoleID(ByVal request As GetDataByUserID_RoleIDRequest) As GetDataByUserID_RoleIDResponse
        
    End Interface
    
End Namespace
