' Declares the client contract for an asset-class pricing service. It covers uFund records, fund
' strategies, fund pools and pool assignment, asset-class pricing transactions, and pricing and
' pool processing. Every operation follows one shape: a request wrapper serialized by
' XmlSerializer goes out, a response wrapper comes back, and a service failure can arrive as a
' typed ServiceFault. The interface holds no state and imposes no order on calls; a proxy
' implementing it sends each request independently. No asynchronous variants are declared, so
' every call blocks the caller.
Option Strict On
Option Explicit On


Namespace RS_AssetClassPricingService
    
    ''' <summary>
    ''' Client endpoint configuration must use this exact ConfigurationName as its contract string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AssetClassPricingService.IAssetClassPricingService")>  _
    Public Interface IAssetClassPricingService
        
        ''' <summary>
        ''' The list comes back inside GetUFundListResponse, so callers unwrap the response object
        ''' rather than receiving a collection directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFundList", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUFundList(ByVal request As GetUFundListRequest) As GetUFundListResponse
        
        ''' <summary>
        ''' Because of the fault contract, the caller sees FaultException(Of ServiceFault). A catch
        ''' for that generic type must come before a catch for the base FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUFund(ByVal request As GetUFundRequest) As GetUFundResponse
        
        ''' <summary>
        ''' GetUFundbyFundPoolID and GetUFundbyPoolID are separate operations with different Actions
        ''' and request types. Only the request type stops a caller from sending the wrong message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFundbyFundPoolID", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundbyFundPoolIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundbyFundPoolIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUFundbyFundPoolID(ByVal request As GetUFundbyFundPoolIDRequest) As GetUFundbyFundPoolIDResponse
        
        ''' <summary>
        ''' This differs from the lookup above only in its Action and wrapper types; the fault and
        ''' serializer settings are identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFundbyPoolID", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundbyPoolIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundbyPoolIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUFundbyPoolID(ByVal request As GetUFundbyPoolIDRequest) As GetUFundbyPoolIDResponse
        
        ''' <summary>
        ''' The lowercase u in UpdateuFund and DeleteuFund is part of both the method name and the
        ''' Action string. Action matching is an exact string comparison, so the spelling must stay
        ''' as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateuFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateuFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateuFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateuFund(ByVal request As UpdateuFundRequest) As UpdateuFundResponse
        
        ''' <summary>
        ''' The caller blocks until either DeleteuFundResponse or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/DeleteuFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/DeleteuFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/DeleteuFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteuFund(ByVal request As DeleteuFundRequest) As DeleteuFundResponse
        
        ''' <summary>
        ''' Under XmlSerializerFormat, these wrapper types are serialized by XmlSerializer, which
        ''' only handles public read/write fields and properties.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetFundStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetFundStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetFundStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundStrategy(ByVal request As GetFundStrategyRequest) As GetFundStrategyResponse
        
        ''' <summary>
        ''' SupportFaults:=true routes the ServiceFault detail through XmlSerializer too, so that
        ''' type has to meet the same XmlSerializer requirements as the wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundStrategy(ByVal request As UpdateFundStrategyRequest) As UpdateFundStrategyResponse
        
        ''' <summary>
        ''' Each fault Action here is the operation name followed by ServiceFaultFault. Any
        ''' operation added to this interface must use the value the service actually emits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolDetails", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolDetails(ByVal request As GetPoolDetailsRequest) As GetPoolDetailsResponse
        
        ''' <summary>
        ''' The result travels inside GetTotPoolNoResponse, under the same fault and serializer
        ''' settings as the write operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNo", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTotPoolNo(ByVal request As GetTotPoolNoRequest) As GetTotPoolNoResponse
        
        ''' <summary>
        ''' AddFundToPool and AssignFundToPool are distinct operations with distinct Actions and
        ''' wrappers. This contract does not relate one to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/AddFundToPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/AddFundToPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/AddFundToPoolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddFundToPool(ByVal request As AddFundToPoolRequest) As AddFundToPoolResponse
        
        ''' <summary>
        ''' The fault Action is split across a continuation line; the ending letter sits on the
        ''' second line.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssigned", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssignedResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssignedServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFundPoolAssigned(ByVal request As UpdateFundPoolAssignedRequest) As UpdateFundPoolAssignedResponse
        
        ''' <summary>
        ''' GetPoolID and GetPoolIDPools below are separate operations. They differ in Action and in
        ''' both wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolID", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolID(ByVal request As GetPoolIDRequest) As GetPoolIDResponse
        
        ''' <summary>
        ''' The returned data is held in GetPoolIDPoolsResponse. A service error arrives as a
        ''' ServiceFault rather than inside that object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPools", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPoolsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPoolsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPoolIDPools(ByVal request As GetPoolIDPoolsRequest) As GetPoolIDPoolsResponse
        
        ''' <summary>
        ''' Assignment has its own wrapper and Action, separate from AddFundToPool above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/AssignFundToPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/AssignFundToPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/AssignFundToPoolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignFundToPool(ByVal request As AssignFundToPoolRequest) As AssignFundToPoolResponse
        
        ''' <summary>
        ''' This removes an assignment through DeletePoolIDAssignRequest. Its declared fault lets
        ''' callers catch a service error as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/DeletePoolIDAssign", ReplyAction:="http://tempuri.org/IAssetClassPricingService/DeletePoolIDAssignResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/DeletePoolIDAssignServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePoolIDAssign(ByVal request As DeletePoolIDAssignRequest) As DeletePoolIDAssignResponse
        
        ''' <summary>
        ''' The fault Action literal here is split across a continuation line, so both pieces form
        ''' one Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMain", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMainServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetACPricingTrnMain(ByVal request As GetACPricingTrnMainRequest) As GetACPricingTrnMainResponse
        
        ''' <summary>
        ''' This is separate from GetACPricingTrnMain above, with its own request and response
        ''' wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrn", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetACPricingTrn(ByVal request As GetACPricingTrnRequest) As GetACPricingTrnResponse
        
        ''' <summary>
        ''' A write call whose inputs travel in SaveParamToACTrnRequest and whose outcome returns in
        ''' SaveParamToACTrnResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrn", ReplyAction:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveParamToACTrn(ByVal request As SaveParamToACTrnRequest) As SaveParamToACTrnResponse
        
        ''' <summary>
        ''' The fault Action is written as a concatenation across two lines; only the joined value
        ''' is matched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFundServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CloseACPricingByFund(ByVal request As CloseACPricingByFundRequest) As CloseACPricingByFundResponse
        
        ''' <summary>
        ''' The fault Action is split the same way. Keep the concatenation when renaming.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapital", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapitalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapitalServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateUnitNCapital(ByVal request As UpdateUnitNCapitalRequest) As UpdateUnitNCapitalResponse
        
        ''' <summary>
        ''' Another split fault Action. The operation name inside it must stay in step with the
        ''' Action and ReplyAction above it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategyServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateTrnNStrategy(ByVal request As CreateTrnNStrategyRequest) As CreateTrnNStrategyResponse
        
        ''' <summary>
        ''' Note that this name uses Ac, where other operations use AC. That casing is part of the
        ''' Action, so it must not be normalized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAcTrnNStrategy(ByVal request As GetAcTrnNStrategyRequest) As GetAcTrnNStrategyResponse
        
        ''' <summary>
        ''' Both halves of this split fault Action literal belong to one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDate", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDateServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ChangeTrnNStgyValDate(ByVal request As ChangeTrnNStgyValDateRequest) As ChangeTrnNStgyValDateResponse
        
        ''' <summary>
        ''' This is a processing call with no async form, so the caller blocks for the whole run.
        ''' The binding's SendTimeout limits how long the client waits before failing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ProcessInvPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ProcessInvPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ProcessInvPoolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessInvPool(ByVal request As ProcessInvPoolRequest) As ProcessInvPoolResponse
        
        ''' <summary>
        ''' Like ProcessInvPool, this call is synchronous and bounded by the binding's SendTimeout.
        ''' A timeout on the client does not by itself show whether the service finished.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricing", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessMACPricing(ByVal request As ProcessMACPricingRequest) As ProcessMACPricingResponse
        
    End Interface
    
End Namespace
