' Declares the WCF contract that a client channel or generated proxy uses to call a remote SOAP
' service. Each member is a synchronous request-reply operation: it takes one request wrapper
' object and returns one response wrapper object, with no parameters outside the wrapper. The
' Action header of each message selects the operation on the server. The server answers with the
' matching reply or with a ServiceFault detail. The interface holds no state and sets no call
' order. Its lookup operations form families that differ by the key named after "By", and most
' families have an Update operation beside them.
Option Strict On
Option Explicit On

Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint's contract setting in configuration must
    ''' use. Because it is written out here, moving or renaming the interface leaves that key
    ''' unchanged, while editing the string breaks the endpoint lookup. No Namespace or Name is set
    ''' on the contract, so WCF uses its defaults: tempuri.org and the interface name. These match
    ''' the base of every Action string below. XmlSerializerFormat is applied to each operation, not
    ''' to the interface. An operation added without it would fall back to DataContractSerializer
    ''' and serialize differently from its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFComplianceService")>  _
    Public Interface ISDFComplianceService
        
        ''' <summary>
        ''' Every operation follows the same pattern. Action is the tempuri base, the contract name,
        ''' a slash and the operation name. ReplyAction adds "Response", and the fault action adds
        ''' "ServiceFault" then "Fault". For this member that gives Get_Limit_FundGrpCalsavo,
        ''' Get_Limit_FundGrpCalsavoResponse and Get_Limit_FundGrpCalsavoServiceFaultFault. The server
        ''' dispatches on the Action header, so these strings must match its contract character for
        ''' character. A declared fault arrives as FaultException(Of ServiceFault). Catch it before
        ''' plain FaultException and before CommunicationException, because both are its base types.
        ''' A declared fault leaves the channel usable. Timeouts and transport errors put it in the
        ''' Faulted state, where Close throws, so Abort it instead. XmlSerializerFormat with
        ''' SupportFaults makes XmlSerializer handle both the message bodies and the ServiceFault
        ''' detail, so ServiceFault must stay XmlSerializer-compatible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoResponse
        
        ''' <summary>
        ''' The Action begins with the full Get_Limit_FundGrpCalsavo action and adds ByFundGrpCode. The
        ''' two must remain distinct strings, or WCF rejects the contract when it loads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpCalsavoByFundGrpCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpCalsavoByFundGrpCodeResponse
        
        ''' <summary>
        ''' Update counterpart of the two FundGrpCalsavo reads above, with its own wrapper types. A
        ''' timeout leaves the client unable to tell whether the change was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpCalsavoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpCalsavoResponse
        
        ''' <summary>
        ''' Base member of the FundGrpAssignCalsavo family, whose ByFundGrpCode and ByFundCode
        ''' lookups below extend this Action. The fault Action is split into two literals,
        ''' "...ServiceFaultFa" and "ult". VB joins them at compile time into one constant,
        ''' Get_Limit_FundGrpAssignCalsavoServiceFaultFault, because attribute arguments must be
        ''' constant expressions. When editing, check the joined text, not either half, since a
        ''' dropped letter at the seam still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoServiceFaultFa"& _
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoResponse
        
        ''' <summary>
        ''' This Action and the ByFundCode one below both extend the Get_Limit_FundGrpAssignCalsavo
        ''' stem. Keep the endings different, because duplicate actions stop the contract from
        ''' loading.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundGrpCodeS"& _
            "erviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavoByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundGrpCodeResponse
        
        ''' <summary>
        ''' The split fault Action joins to Get_Limit_FundGrpAssignCalsavoByFundCodeServiceFaultFault.
        ''' If the fault Action does not match, a server fault is not mapped to ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_FundGrpAssignCalsavoByFundCodeSe"& _
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_FundGrpAssignCalsavoByFundCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_FundGrpAssignCalsavoByFundCodeResponse
        
        ''' <summary>
        ''' This is the only write operation named for the FundGrpAssignCalsavo family. Its request
        ''' type differs from the three lookups' response types, so a lookup result cannot be passed
        ''' back here directly. Its values have to be placed in an
        ''' Update_Limit_FundGrpAssignCalsavoRequest. The split fault Action rejoins at "ServiceF"
        ''' plus "aultFault" to give Update_Limit_FundGrpAssignCalsavoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpAssignCalsavoServiceF"& _
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpAssignCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpAssignCalsavoResponse
        
        ''' <summary>
        ''' Unlike the Get_Limit_ members above, this name and its Action have no underscore after
        ''' Get. A FundGrpLimitType Action therefore cannot be made by editing a Get_Limit_ string.
        ''' Its key is LimitType, while the ByFundGrpCode and ByFundGrpCode_LimitType members below
        ''' vary the key within the same family. The fault literal splits after "ServiceF" and
        ''' rejoins as GetFundGrpLimitTypeByLimitTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByLimitTypeServiceF"& _
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByLimitTypeResponse
        
        ''' <summary>
        ''' This write for the FundGrpLimitType family keeps the Update_Limit_ prefix, while its
        ''' lookups use GetFundGrpLimitType. The read and write Actions of this family therefore
        ''' begin differently, and a search on one prefix misses the other. The fault Action joins
        ''' "...Update_Limit_FundGrpLimitTypeService" with "FaultFault". Like every member here, the
        ''' call holds the calling thread until the reply arrives or the send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundGrpLimitTypeService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundGrpLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundGrpLimitTypeResponse
        
        ''' <summary>
        ''' This Action is a prefix of the GetFundGrpLimitTypeByFundGrpCode_LimitType Action below.
        ''' WCF dispatches on the whole Action string, so the two stay separate only while the
        ''' "_LimitType" suffix is kept on the other one. The fault Action splits after "Servic" and
        ''' rejoins with "eFaultFault" to give GetFundGrpLimitTypeByFundGrpCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCodeServic"& _
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByFundGrpCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCodeResponse
        
        ''' <summary>
        ''' The name combines the two keys of the FundGrpCode and LimitType lookups with an
        ''' underscore, and that underscore is part of all three action strings. The Action and
        ''' ReplyAction are single literals. The fault Action is split after "_LimitT" and rejoins
        ''' as GetFundGrpLimitTypeByFundGrpCode_LimitTypeServiceFaultFault, so the seam falls inside
        ''' the word "LimitType".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundGrpLimitTypeByFundGrpCode_LimitT"& _
            "ypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundGrpLimitTypeByFundGrpCode_LimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundGrpLimitTypeByFundGrpCode_LimitTypeResponse
        
        ''' <summary>
        ''' Starts a family that parallels GetFundGrpLimitType, and the names and Actions differ
        ''' only by Fund versus FundGrp. A stray or missing "Grp" in a string sends the call to the
        ''' other family's operation, which has its own request type. The fault Action joins
        ''' "...ByLimitTypeServiceFaul" with "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByLimitTypeServiceFaul"& _
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByLimitTypeResponse
        
        ''' <summary>
        ''' Write counterpart of the FundLimitType lookups. It has its own request and response
        ''' wrapper types, so its result cannot stand in for a lookup result, and a lookup result
        ''' cannot be sent as its request. The fault literal is split after "ServiceFaultF" and
        ''' rejoins as Update_Limit_FundLimitTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_FundLimitTypeServiceFaultF"& _
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_FundLimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_FundLimitTypeResponse
        
        ''' <summary>
        ''' This Action is a prefix of GetFundLimitTypeByFundCode_LimitType below, so the two remain
        ''' distinct only while that member keeps its "_LimitType" suffix. The key here is FundCode,
        ''' while the FundGrp family above uses FundGrpCode. The fault Action joins
        ''' "...ByFundCodeServiceFault" with "Fault", and the seam falls between the two repeated
        ''' Fault words.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCodeServiceFault"& _
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByFundCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCodeResponse
        
        ''' <summary>
        ''' The underscore before LimitType appears in the name, Action, ReplyAction and fault
        ''' Action, and each of them must keep it for the server to match. The fault literal splits
        ''' after "_LimitTypeSe" and rejoins with "rviceFaultFault" to give
        ''' GetFundLimitTypeByFundCode_LimitTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitType", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFundLimitTypeByFundCode_LimitTypeSe"& _
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundLimitTypeByFundCode_LimitType(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeRequest) As PelnoVik.RS_CALSAVORateRef.GetFundLimitTypeByFundCode_LimitTypeResponse
        
        ''' <summary>
        ''' This Action is a prefix of GetStockAttributeByLTAttributeStockName below. Dispatch
        ''' compares the whole string, so the two stay separate while the StockName suffix is kept.
        ''' The letters "LT" are used as they stand in all three action strings. The fault Action
        ''' splits after "ServiceFa" and rejoins with "ultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeServiceFa"& _
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByLTAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeResponse
        
        ''' <summary>
        ''' Its fault Action is one literal. It is also a prefix of the
        ''' GetStockAttributeByStockCode_LimitType_Attribute Action below, which adds two
        ''' underscore-joined segments. The request wrapper is GetStockAttributeByStockCodeRequest,
        ''' a type separate from the LTAttribute lookup's request even though both operations return
        ''' stock-attribute data by name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCodeResponse
        
        ''' <summary>
        ''' This is the only write named for the StockAttribute lookups. The lookup requests and
        ''' this request are different types, so one cannot be sent in place of the other. The fault
        ''' Action joins "...Update_Limit_StockAttributeServiceFault" with "Fault". A caller that
        ''' catches ServiceFault here can use the same handler as for the lookups, because every
        ''' operation in the contract declares the same detail type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_StockAttributeServiceFault"& _
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_StockAttribute(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_StockAttributeResponse
        
        ''' <summary>
        ''' The name and Actions carry two underscores, "_LimitType_Attribute", and both must appear
        ''' in every string. The fault literal is split inside the final word, "..._LimitType_A"
        ''' plus "ttributeServiceFaultFault", so the seam falls inside "Attribute" and is easy to
        ''' misjudge when editing either half.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_Attribute", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_AttributeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByStockCode_LimitType_A"& _
            "ttributeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByStockCode_LimitType_Attribute(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByStockCode_LimitType_AttributeResponse
        
        ''' <summary>
        ''' Extends the GetStockAttributeByLTAttribute Action with StockName. Because dispatch uses
        ''' the whole Action string, the shorter Action does not capture these messages. The fault
        ''' Action is cut exactly after StockName and rejoins with "ServiceFaultFault". The request
        ''' type is GetStockAttributeByLTAttributeStockNameRequest, which is distinct from the plain
        ''' LTAttribute request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockName", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockNameResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetStockAttributeByLTAttributeStockName"& _
            "ServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStockAttributeByLTAttributeStockName(ByVal request As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameRequest) As PelnoVik.RS_CALSAVORateRef.GetStockAttributeByLTAttributeStockNameResponse
        
        ''' <summary>
        ''' The name and all three action strings use a lowercase "by", while GetVetoByCriteria and
        ''' GetVetoStockByStockCode use an uppercase B. Actions are matched character for character,
        ''' so the lowercase form must be kept here. Normalizing the case would send a message the
        ''' server does not recognize for this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoFundbyCriteriaServiceFaultFault"& _
            "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoFundbyCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoFundbyCriteriaResponse
        
        ''' <summary>
        ''' Shares the lowercase "by" of GetVetoFundbyCriteria, and the name differs from it only by
        ''' Stock in place of Fund. The fault literal splits after "ServiceFaultFaul" and rejoins
        ''' with the single letter "t" to give GetVetoStockbyCriteriaServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockbyCriteriaServiceFaultFaul"& _
            "t", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoStockbyCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoStockbyCriteriaResponse
        
        ''' <summary>
        ''' Has neither Fund nor Stock in its name. It has its own request and response types,
        ''' separate from the two criteria lookups above. None of the three criteria Actions is a
        ''' prefix of another, because they differ in their middle segment, so no ordering or suffix
        ''' rule ties them together. Its fault Action is one literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteria", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoByCriteriaServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoByCriteria(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoByCriteriaResponse
        
        ''' <summary>
        ''' Uses the UpdateX form with no underscore, unlike the Update_Limit_ writes. The veto
        ''' lookups have separate Update operations for funds and for stocks, and none is named for
        ''' GetVetoByCriteria. Its Action, ReplyAction and fault Action are each one literal, all
        ''' built on the UpdateFundVeto stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFundVetoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundVeto(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFundVetoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFundVetoResponse
        
        ''' <summary>
        ''' Stock-side partner of UpdateFundVeto, with its own request and response wrappers. Its
        ''' three action strings are single literals sharing the UpdateStockVeto stem, so a search
        ''' for that stem finds every string the server must match. The call holds the calling
        ''' thread until the reply or the timeout, as every operation here does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVeto", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateStockVetoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStockVeto(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateStockVetoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateStockVetoResponse
        
        ''' <summary>
        ''' Uses an uppercase "By", unlike GetVetoStockbyCriteria, and its Action is not a prefix of
        ''' any other. The key is StockCode, as in GetStockAttributeByStockCode and
        ''' Get_Limit_PriceLimitByStockCode, but each of those operations has its own request type.
        ''' A request built for one of them cannot be sent to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetVetoStockByStockCodeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoStockByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.GetVetoStockByStockCodeResponse
        
        ''' <summary>
        ''' This Action is a prefix of the four Get_Limit_TransactionLimit_User... Actions below,
        ''' and all five remain separate strings under whole-string dispatch. The fault Action joins
        ''' "...ServiceFaultFau" with "lt" to give Get_Limit_TransactionLimitServiceFaultFault, so
        ''' the seam falls inside the last word.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimitServiceFaultFau"& _
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimitResponse
        
        ''' <summary>
        ''' This Action is itself a prefix of the three _UserComplianceAssetClass Actions that
        ''' follow, so each added suffix must be kept exactly. The fault literal splits after
        ''' "_UserService" and rejoins with "FaultFault". The request wrapper here is distinct from
        ''' the one for the plain TransactionLimit lookup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_User", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_User(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserResponse
        
        ''' <summary>
        ''' This Action is a prefix of both the CheckLevel and Type variants below. The fault Action
        ''' is split in the middle of "Compliance": "..._UserComplia" plus
        ''' "nceAssetClassServiceFaultFault". Joined, it reads
        ''' Get_Limit_TransactionLimit_UserComplianceAssetClassServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplia"& _
            "nceAssetClassServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClass(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassResponse
        
        ''' <summary>
        ''' This is the only write named for the five TransactionLimit lookups, which are declared
        ''' around it. Declaration order does not affect dispatch, because each operation is found
        ''' by its Action. The fault literal rejoins from "...ServiceFau" and "ltFault" into
        ''' Update_Limit_TransactionLimitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TransactionLimitServiceFau"& _
            "ltFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_TransactionLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_TransactionLimitResponse
        
        ''' <summary>
        ''' Here the Action and ReplyAction are split instead of the fault Action: "...AssetClassCh"
        ''' plus "eckLevel", and the same with "Response" added. The fault Action is one full
        ''' literal. A seam that lost or doubled a letter would still compile, but the message would
        ''' no longer match the server's operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCh"& _
            "eckLevel", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCh"& _
            "eckLevelResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevel(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassCheckLevelResponse
        
        ''' <summary>
        ''' Like CheckLevel above, the Action and ReplyAction are split, at "...AssetClassTy" plus
        ''' "pe". Joined, they read Get_Limit_TransactionLimit_UserComplianceAssetClassType and that
        ''' string plus "Response". The fault Action is written in full. The request and response
        ''' wrappers are specific to this Type variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassTy"& _
            "pe", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassTy"& _
            "peResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TransactionLimit_UserComplianceAssetClassTypeServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TransactionLimit_UserComplianceAssetClassType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TransactionLimit_UserComplianceAssetClassTypeResponse
        
        ''' <summary>
        ''' This is the only operation whose name begins with Check. Its Action shares no stem with
        ''' the TransactionLimit operations even though it is declared after them. The fault Action
        ''' joins "...CheckDealerLimitByUserServiceFaultFa" with "ult". It returns a response
        ''' wrapper like every other member, and a declared failure arrives as the common
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/CheckDealerLimitByUserServiceFaultFa"& _
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckDealerLimitByUser(ByVal request As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserRequest) As PelnoVik.RS_CALSAVORateRef.CheckDealerLimitByUserResponse
        
        ''' <summary>
        ''' Base of the PriceLimit family. Its Action is a prefix of
        ''' Get_Limit_PriceLimitByStockCode, and the fault Action is a single literal. The
        ''' Update_Limit_PriceLimit write below uses a different prefix, so its Action does not
        ''' extend this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitResponse
        
        ''' <summary>
        ''' Extends the Get_Limit_PriceLimit Action with ByStockCode, so the two are told apart only
        ''' by that suffix. The fault literal splits after "ByStockCodeService" and rejoins with
        ''' "FaultFault". The request type carries the StockCode key, separate from the plain
        ''' PriceLimit request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCode", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_PriceLimitByStockCodeService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_PriceLimitByStockCode(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_PriceLimitByStockCodeResponse
        
        ''' <summary>
        ''' Write operation for the two PriceLimit lookups, with its own request and response types.
        ''' The fault Action is split after "ServiceFaultF" and rejoins as
        ''' Update_Limit_PriceLimitServiceFaultFault. As with the other writes, a failed or
        ''' timed-out call leaves the caller to check the server's state before repeating it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_PriceLimitServiceFaultF"& _
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_PriceLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_PriceLimitResponse
        
        ''' <summary>
        ''' Longest of the three approval-limit lookups. Get_Limit_ApprovalLimitByUser is a prefix
        ''' of the _CAClass Action, and that Action is a prefix of this one, so each added segment
        ''' keeps the operations apart. The fault literal splits inside "Company": "..._CAClass_C"
        ''' plus "ompanyServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_Company", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass_C"& _
            "ompanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass_Company(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClass_CompanyResponse
        
        ''' <summary>
        ''' Sits between ByUser and ByUser_CAClass_Company in the prefix chain. "CAClass" is used as
        ''' it stands in all three strings. The fault Action splits after "_CAClassS" and rejoins
        ''' with "erviceFaultFault" to give Get_Limit_ApprovalLimitByUser_CAClassServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClass", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser_CAClassS"& _
            "erviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser_CAClass(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUser_CAClassResponse
        
        ''' <summary>
        ''' Shortest of the approval-limit lookups. Its Action begins both of the others, so
        ''' dispatch keeps them apart only by their full suffixes. The fault Action joins
        ''' "...ByUserService" with "FaultFault". The request wrapper is separate from those of the
        ''' CAClass and Company variants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_ApprovalLimitByUserService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_ApprovalLimitByUser(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_ApprovalLimitByUserResponse
        
        ''' <summary>
        ''' This write is named Update_Limit_ApprovalLimit, without ByUser, so its Action is not a
        ''' prefix of, and does not extend, any of the three lookups. The fault literal rejoins from
        ''' "...ServiceFault" and "Fault". Its request type is distinct from every lookup response
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_ApprovalLimitServiceFault"& _
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_ApprovalLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_ApprovalLimitResponse
        
        ''' <summary>
        ''' Base of the TenorLimit family. Its Action is a prefix of both Get_Limit_TenorLimitByFund
        ''' and Get_Limit_TenorLimitByFund_ProductType. The fault Action here is a single unbroken
        ''' literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitResponse
        
        ''' <summary>
        ''' Write for the TenorLimit family. It is declared between the base lookup and the ByFund
        ''' lookups, which has no effect because each call is routed by its Action. The fault Action
        ''' joins "...ServiceFaultFau" with "lt" to give Update_Limit_TenorLimitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimit", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_TenorLimitServiceFaultFau"& _
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_TenorLimit(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_TenorLimitResponse
        
        ''' <summary>
        ''' Declared before the shorter ByFund member, whose Action is a prefix of this one. The
        ''' "_ProductType" suffix is all that separates them. The fault literal splits after
        ''' "ProductTypeSer" and rejoins with "viceFaultFault", so the seam falls in the middle of
        ''' "Service".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund_ProductTypeSer"& _
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimitByFund_ProductType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFund_ProductTypeResponse
        
        ''' <summary>
        ''' This Action is a prefix of the ByFund_ProductType Action above, and they stay apart only
        ''' because that member keeps its underscore suffix. The fault Action joins
        ''' "...ByFundServiceFault" with "Fault". The request type is
        ''' Get_Limit_TenorLimitByFundRequest, separate from the ProductType variant's request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFund", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_TenorLimitByFundServiceFault"& _
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_TenorLimitByFund(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_TenorLimitByFundResponse
        
        ''' <summary>
        ''' Base of the EmailAlertListCalsavo family. Its Action is a prefix of the ByAlertType and
        ''' ByEmail Actions that follow. The fault literal is cut after "ServiceFaul" and rejoins
        ''' with "tFault" to give Get_Limit_EmailAlertListCalsavoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoServiceFaul"& _
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoResponse
        
        ''' <summary>
        ''' The split fault Action joins to Get_Limit_EmailAlertListCalsavoByAlertTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertType", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByAlertTyp"& _
            "eServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavoByAlertType(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByAlertTypeResponse
        
        ''' <summary>
        ''' Extends the EmailAlertListCalsavo Action with ByEmail. The fault Action splits after
        ''' "ByEmailSe" and rejoins with "rviceFaultFault". It shares the base prefix with
        ''' ByAlertType but is told apart from it by the suffix, and each has its own request
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmail", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_EmailAlertListCalsavoByEmailSe"& _
            "rviceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_EmailAlertListCalsavoByEmail(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_EmailAlertListCalsavoByEmailResponse
        
        ''' <summary>
        ''' Write for the EmailAlertListCalsavo family, with its own request and response types. The
        ''' fault literal splits after "...CalsavoService" and rejoins with "FaultFault". No
        ''' lookup's response type can be passed here, so a changed record must be carried into this
        ''' operation's request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_EmailAlertListCalsavoService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_EmailAlertListCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_EmailAlertListCalsavoResponse
        
        ''' <summary>
        ''' The lowercase "aa" after Get is used as it stands in the name and all three action
        ''' strings, and exact matching means it must stay lowercase. This Action is a prefix of the
        ''' ByTierID and ByActiveNoTrigger Actions below. The fault literal splits after
        ''' "ServiceFaultF" and rejoins with "ault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoServiceFaultF"& _
            "ault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoResponse
        
        ''' <summary>
        ''' Extends the GetaaDORDAVIOThresholdTierCalsavo action with ByTierID and keeps the lowercase "aa".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByTierIDServic"& _
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByTierID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByTierIDResponse
        
        ''' <summary>
        ''' Extends the base threshold-tier Action with ByActiveNoTrigger. The fault Action is split
        ''' inside "Trigger": "...ByActiveNoTrig" plus "gerServiceFaultFault". Joined, it reads
        ''' GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrig"& _
            "gerServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOThresholdTierCalsavoByActiveNoTrigger(ByVal request As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerRequest) As PelnoVik.RS_CALSAVORateRef.GetaaDORDAVIOThresholdTierCalsavoByActiveNoTriggerResponse
        
        ''' <summary>
        ''' The name puts lowercase "aa" directly after Update, with no underscore, unlike the
        ''' Update_Limit_ writes. This is the only write for the threshold-tier lookups. The fault
        ''' literal rejoins from "...ServiceFa" and "ultFault" into
        ''' UpdateaaDORDAVIOThresholdTierCalsavoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavo", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateaaDORDAVIOThresholdTierCalsavoServiceFa"& _
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOThresholdTierCalsavo(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoRequest) As PelnoVik.RS_CALSAVORateRef.UpdateaaDORDAVIOThresholdTierCalsavoResponse
        
        ''' <summary>
        ''' Shortest of the DelegationHst lookups, keyed by ID. Its Action is not a prefix of the
        ''' others, because each of them continues with a letter other than "ID" after "By". The
        ''' fault literal splits after "ServiceFaul" and rejoins with "tFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByIDServiceFaul"& _
            "tFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByID(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByIDResponse
        
        ''' <summary>
        ''' Keyed by ExistRecordCheck, a name used as it stands. The fault Action splits inside
        ''' "Check": "...ByExistRecordC" plus "heckServiceFaultFault". Joined, it reads
        ''' Get_Limit_DelegationHstByExistRecordCheckServiceFaultFault. The request and response
        ''' wrappers belong to this operation only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheck", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByExistRecordC"& _
            "heckServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByExistRecordCheck(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByExistRecordCheckResponse
        
        ''' <summary>
        ''' "DEL" is uppercase in the name and all three action strings, and exact matching means
        ''' the case must be kept. The fault literal splits after "ByDELUserServic" and rejoins with
        ''' "eFaultFault". The request type is separate from the RecUser and FromUser lookups that
        ''' follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUser", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByDELUserServic"& _
            "eFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByDELUser(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByDELUserResponse
        
        ''' <summary>
        ''' The Action and ReplyAction are split inside "StartDate", "...CompanySt" plus "artDate",
        ''' while the fault Action is one literal. The shorter ByRecUserCAClassDate Action below is
        ''' not a prefix of this one, because the two strings diverge right after CAClass.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanySt"& _
            "artDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanySt"& _
            "artDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassCompanyStartDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassCompanyStartDateResponse
        
        ''' <summary>
        ''' Differs from the operation above by lacking "CompanyStart", so the two Actions part ways
        ''' after "ByRecUserCAClass". The fault literal is cut exactly there and rejoins with
        ''' "DateServiceFaultFault" to give
        ''' Get_Limit_DelegationHstByRecUserCAClassDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDate", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClassDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByRecUserCAClass"& _
            "DateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByRecUserCAClassDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByRecUserCAClassDateResponse
        
        ''' <summary>
        ''' Uses FromUser where the two operations above use RecUser. The Action and ReplyAction are
        ''' split after "CAClassCompany" and rejoin with "Date" and "DateResponse". The fault Action
        ''' is one full literal. Unlike the StartDate lookup, the date segment here is just "Date".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompany"& _
            "Date", ReplyAction:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompany"& _
            "DateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Get_Limit_DelegationHstByFromUserCAClassCompanyDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get_Limit_DelegationHstByFromUserCAClassCompanyDate(ByVal request As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateRequest) As PelnoVik.RS_CALSAVORateRef.Get_Limit_DelegationHstByFromUserCAClassCompanyDateResponse
        
        ''' <summary>
        ''' This is the only write for the seven DelegationHst lookups above. The fault literal
        ''' joins "...Update_Limit_DelegationHstServiceFault" with "Fault". Its request wrapper
        ''' differs from every lookup response, so results have to be carried over into an
        ''' Update_Limit_DelegationHstRequest rather than passed through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHst", ReplyAction:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/Update_Limit_DelegationHstServiceFault"& _
            "Fault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Limit_DelegationHst(ByVal request As PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstRequest) As PelnoVik.RS_CALSAVORateRef.Update_Limit_DelegationHstResponse
        
        ''' <summary>
        ''' Its Action is a prefix of neither the ByEventTrxIDApprovedBy count nor the record
        ''' lookups, but all of them share the FoDORDAVIO stem.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByIDService"& _
            "FaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnCountByID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByIDResponse
        
        ''' <summary>
        ''' The Count variant has a different response type from
        ''' GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy below, even though the names differ only by
        ''' "Count".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnCountByEventTrxIDA"& _
            "pprovedByServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnCountByEventTrxIDApprovedByResponse
        
        ''' <summary>
        ''' Parallel to the _BNDTotal operation below, and the name differs only in the EQT segment,
        ''' which is used as it stands. Both fault literals split at the same point,
        ''' "...ByUserDateCo" plus "mpanyServiceFaultFault". A change to one stem's spelling is
        ''' therefore easy to carry over wrongly to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCo"& _
            "mpanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_EQTTotalByUserDateCompanyResponse
        
        ''' <summary>
        ''' Same stem as the Count variant above, minus the word "Count" after "Trn", and with its
        ''' own response type. The fault literal splits inside "ApprovedBy":
        ''' "...ByEventTrxIDApprove" plus "dByServiceFaultFault". Joined, it reads
        ''' GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByEventTrxIDApprove"& _
            "dByServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByEventTrxIDApprovedByResponse
        
        ''' <summary>
        ''' The name, Action, ReplyAction, fault Action and both wrapper types all spell the stem as
        ''' GetFoDORDAVIOApproalTrn. A search for the ApprovalTrn spelling used by its neighbours
        ''' will not find this member. The fault literal splits after "ServiceF" and rejoins with
        ''' "aultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalID", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApproalTrnByApprovalIDServiceF"& _
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApproalTrnByApprovalID(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApproalTrnByApprovalIDResponse
        
        ''' <summary>
        ''' The split fault Action joins to
        ''' GetFoDORDAVIOApprovalTrnByTradeDateApprovedByServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrnByTradeDateApproved"& _
            "ByServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrnByTradeDateApprovedBy(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrnByTradeDateApprovedByResponse
        
        ''' <summary>
        ''' Twin of the _EQTTotal lookup, with BND in place of EQT in every string and type name.
        ''' Its fault Action splits at the same place, "...ByUserDateCo" plus
        ''' "mpanyServiceFaultFault". The request and response types are separate from the EQT pair,
        ''' so one cannot be sent in place of the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany", ReplyAction:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCo"& _
            "mpanyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompany(ByVal request As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyRequest) As PelnoVik.RS_CALSAVORateRef.GetFoDORDAVIOApprovalTrn_BNDTotalByUserDateCompanyResponse
        
        ''' <summary>
        ''' The only Update operation whose name contains FoDORDAVIO. It follows the UpdateX form
        ''' without an underscore. The fault Action joins "...ApprovalTrnServiceFaultFau" with "lt"
        ''' to give UpdateFoDORDAVIOApprovalTrnServiceFaultFault. Its request type differs from
        ''' every FoDORDAVIO lookup response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrn", ReplyAction:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/UpdateFoDORDAVIOApprovalTrnServiceFaultFau"& _
            "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOApprovalTrn(ByVal request As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnRequest) As PelnoVik.RS_CALSAVORateRef.UpdateFoDORDAVIOApprovalTrnResponse
        
        ''' <summary>
        ''' The name begins FoAAAA, which differs from the FoDORDAVIO operations above, and its three
        ''' action strings must keep that form exactly. Like every member here it waits for a
        ''' response message. After a timeout the client cannot tell whether the server acted on the
        ''' request, so check the state before sending it again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxID", ReplyAction:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVORateRef.ServiceFault), Action:="http://tempuri.org/ISDFComplianceService/FoAAAAApprovalTrnReverseByEventTrxIDSer"& _
            "viceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FoAAAAApprovalTrnReverseByEventTrxID(ByVal request As PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDRequest) As PelnoVik.RS_CALSAVORateRef.FoAAAAApprovalTrnReverseByEventTrxIDResponse
        
    End Interface
    
End Namespace
