' Declares the client-side WCF service contract for a remote pricing service, exposing 22
' synchronous request-reply operations. A channel or proxy built from this interface turns each
' call into a SOAP message. The message carries the operation's Action header and a body taken
' from the matching request type. The reply body is read back into the matching response type.
' Each operation also declares a typed ServiceFault. A fault raised by the service therefore
' reaches the caller as FaultException(Of ServiceFault) rather than a generic FaultException. The
' shown code imposes no call order between operations.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_AutoWizard
    
    ''' <summary>
    ''' ConfigurationName is the key WCF uses to find this contract in the endpoint configuration,
    ''' so the endpoint's contract setting must match this exact string. It is independent of the
    ''' interface's CLR full name, which under the project's root namespace is
    ''' PelnoVik.RS_AutoWizard.IAssetClassPricingService. Renaming the interface does not change the
    ''' configuration key, but editing this string without updating the configuration makes endpoint
    ''' lookup fail when the client is created.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AutoWizard.IAssetClassPricingService")>  _
    Public Interface IAssetClassPricingService
        
        ''' <summary>
        ''' The Action URI is sent as the SOAP action header, and the service dispatches on it, so
        ''' it must match the service's contract exactly. ReplyAction is what the client expects on
        ''' the response. The tempuri.org namespace is the WCF default, used when the service
        ''' contract sets no namespace of its own, so it is part of the wire identity and not a
        ''' placeholder to tidy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFundList", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundListServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetUFundList(ByVal request As PelnoVik.RS_AutoWizard.GetUFundListRequest) As PelnoVik.RS_AutoWizard.GetUFundListResponse
        
        ''' <summary>
        ''' Because of this FaultContract, a fault whose detail is a ServiceFault is deserialized
        ''' into FaultException(Of ServiceFault), with the service's data on its Detail property.
        ''' Callers can catch that type separately from transport errors. A fault type not declared
        ''' here arrives only as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetUFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetUFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetUFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetUFund(ByVal request As PelnoVik.RS_AutoWizard.GetUFundRequest) As PelnoVik.RS_AutoWizard.GetUFundResponse
        
        ''' <summary>
        ''' Action matching is case-sensitive and whole-string. "UpdateuFund" with a lowercase u
        ''' must stay as written even though "GetUFund" above uses an uppercase U; correcting the
        ''' casing would send an action the service does not recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateuFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateuFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateuFundServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateuFund(ByVal request As PelnoVik.RS_AutoWizard.UpdateuFundRequest) As PelnoVik.RS_AutoWizard.UpdateuFundResponse
        
        ''' <summary>
        ''' Each fault Action follows the pattern of the operation's Action followed by
        ''' "ServiceFault" and "Fault". The Name and Namespace pair identifies the fault detail
        ''' element, so all three values must agree with what the service emits for the detail to be
        ''' recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetFundStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetFundStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetFundStrategyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetFundStrategy(ByVal request As PelnoVik.RS_AutoWizard.GetFundStrategyRequest) As PelnoVik.RS_AutoWizard.GetFundStrategyResponse
        
        ''' <summary>
        ''' No IsOneWay is set, so the call blocks the calling thread until the reply arrives or the
        ''' binding's send timeout expires. A timeout surfaces as TimeoutException and a transport
        ''' failure as CommunicationException, both distinct from the ServiceFault path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundStrategyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateFundStrategy(ByVal request As PelnoVik.RS_AutoWizard.UpdateFundStrategyRequest) As PelnoVik.RS_AutoWizard.UpdateFundStrategyResponse
        
        ''' <summary>
        ''' Every operation takes exactly one request wrapper and returns one response wrapper.
        ''' Inputs and results travel as members of those types rather than as separate parameters,
        ''' so a change to a wrapper's serialized members changes the message for this operation
        ''' alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolDetails", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolDetailsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetPoolDetails(ByVal request As PelnoVik.RS_AutoWizard.GetPoolDetailsRequest) As PelnoVik.RS_AutoWizard.GetPoolDetailsResponse
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF serialize the request and response bodies with
        ''' XmlSerializer instead of DataContractSerializer. Their public members and Xml attributes
        ''' define the wire format. With SupportFaults left at its default of False, fault details
        ''' are still serialized with DataContractSerializer, which is why the fault namespace below
        ''' is a datacontract.org schema namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNo", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetTotPoolNoServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetTotPoolNo(ByVal request As PelnoVik.RS_AutoWizard.GetTotPoolNoRequest) As PelnoVik.RS_AutoWizard.GetTotPoolNoResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/AddFundToPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/AddFundToPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/AddFundToPoolServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function AddFundToPool(ByVal request As PelnoVik.RS_AutoWizard.AddFundToPoolRequest) As PelnoVik.RS_AutoWizard.AddFundToPoolResponse
        
        ''' <summary>
        ''' The fault Action is split over two source lines with the &amp; operator only to wrap the
        ''' text. The concatenated value is the full URI ending in "ServiceFaultFault", and that
        ''' joined string is what must match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssigned", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssignedResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateFundPoolAssignedServiceFaultFa"& _
                "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateFundPoolAssigned(ByVal request As PelnoVik.RS_AutoWizard.UpdateFundPoolAssignedRequest) As PelnoVik.RS_AutoWizard.UpdateFundPoolAssignedResponse
        
        ''' <summary>
        ''' "GetPoolID" and the next operation's "GetPoolIDPools" share a prefix but are separate
        ''' actions. Dispatch compares the whole URI, so neither operation can receive the other's
        ''' messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolID", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetPoolID(ByVal request As PelnoVik.RS_AutoWizard.GetPoolIDRequest) As PelnoVik.RS_AutoWizard.GetPoolIDResponse
        
        ''' <summary>
        ''' Adding an operation to this interface requires the service to expose the same Action and
        ''' ReplyAction. Otherwise the call fails at the service with an action-not-supported fault
        ''' instead of failing at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPools", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPoolsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetPoolIDPoolsServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetPoolIDPools(ByVal request As PelnoVik.RS_AutoWizard.GetPoolIDPoolsRequest) As PelnoVik.RS_AutoWizard.GetPoolIDPoolsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/AssignFundToPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/AssignFundToPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/AssignFundToPoolServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function AssignFundToPool(ByVal request As PelnoVik.RS_AutoWizard.AssignFundToPoolRequest) As PelnoVik.RS_AutoWizard.AssignFundToPoolResponse
        
        ''' <summary>
        ''' The fault Action for this operation is again built by concatenating pieces across source
        ''' lines. Only the resulting single string is significant, so keep the pieces joined in the
        ''' same order when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMain", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMainResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnMainServiceFaultFault"& _
                "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetACPricingTrnMain(ByVal request As PelnoVik.RS_AutoWizard.GetACPricingTrnMainRequest) As PelnoVik.RS_AutoWizard.GetACPricingTrnMainResponse
        
        ''' <summary>
        ''' This Action differs from the previous operation's only by the "Main" suffix. Because
        ''' matching is on the complete URI, the two stay independent; trimming either name would
        ''' route calls to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrn", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetACPricingTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetACPricingTrn(ByVal request As PelnoVik.RS_AutoWizard.GetACPricingTrnRequest) As PelnoVik.RS_AutoWizard.GetACPricingTrnResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrn", ReplyAction:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/SaveParamToACTrnServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function SaveParamToACTrn(ByVal request As PelnoVik.RS_AutoWizard.SaveParamToACTrnRequest) As PelnoVik.RS_AutoWizard.SaveParamToACTrnResponse
        
        ''' <summary>
        ''' The fault Action here is also wrapped with &amp; across two lines. The resulting URI
        ''' follows the same operation-name-plus-"ServiceFaultFault" pattern as the single-line
        ''' declarations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFund", ReplyAction:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/CloseACPricingByFundServiceFaultFault"& _
                "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CloseACPricingByFund(ByVal request As PelnoVik.RS_AutoWizard.CloseACPricingByFundRequest) As PelnoVik.RS_AutoWizard.CloseACPricingByFundResponse
        
        ''' <summary>
        ''' A FaultException(Of ServiceFault) from this or any other operation does not fault the
        ''' client channel, so the same proxy can make further calls. A CommunicationException
        ''' usually leaves the channel Faulted, and it must then be aborted and recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapital", ReplyAction:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapitalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/UpdateUnitNCapitalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function UpdateUnitNCapital(ByVal request As PelnoVik.RS_AutoWizard.UpdateUnitNCapitalRequest) As PelnoVik.RS_AutoWizard.UpdateUnitNCapitalResponse
        
        ''' <summary>
        ''' The fault Action is concatenated over two lines. The request and response types named
        ''' here, like all the others, must carry XmlSerializer-compatible members for the
        ''' XmlSerializerFormat below to read and write them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/CreateTrnNStrategyServiceFaultFault"& _
                "", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function CreateTrnNStrategy(ByVal request As PelnoVik.RS_AutoWizard.CreateTrnNStrategyRequest) As PelnoVik.RS_AutoWizard.CreateTrnNStrategyResponse
        
        ''' <summary>
        ''' "GetAcTrnNStrategy" uses a lowercase c, unlike the "AC" in the pricing operations above.
        ''' The casing is part of the exact Action string and must be preserved as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategy", ReplyAction:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/GetAcTrnNStrategyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function GetAcTrnNStrategy(ByVal request As PelnoVik.RS_AutoWizard.GetAcTrnNStrategyRequest) As PelnoVik.RS_AutoWizard.GetAcTrnNStrategyResponse
        
        ''' <summary>
        ''' The fault Action is split mid-word over two lines. Only the joined string matters, so an
        ''' edit that adds a space or drops a character at the break changes the fault action the
        ''' client expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDate", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ChangeTrnNStgyValDateServiceFaultFau"& _
                "lt", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ChangeTrnNStgyValDate(ByVal request As PelnoVik.RS_AutoWizard.ChangeTrnNStgyValDateRequest) As PelnoVik.RS_AutoWizard.ChangeTrnNStgyValDateResponse
        
        ''' <summary>
        ''' Only synchronous signatures are declared, with no Begin/End or Task-returning pairs. A
        ''' caller that must not block, such as a UI thread, has to move these calls onto another
        ''' thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ProcessInvPool", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ProcessInvPoolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ProcessInvPoolServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ProcessInvPool(ByVal request As PelnoVik.RS_AutoWizard.ProcessInvPoolRequest) As PelnoVik.RS_AutoWizard.ProcessInvPoolResponse
        
        ''' <summary>
        ''' The fault Namespace here, as on every operation, ends in "RiskkSvc" with that spelling.
        ''' It has to match the namespace the service uses for ServiceFault exactly, or the typed
        ''' fault detail is not recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricing", ReplyAction:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_AutoWizard.ServiceFault), Action:="http://tempuri.org/IAssetClassPricingService/ProcessMACPricingServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function ProcessMACPricing(ByVal request As PelnoVik.RS_AutoWizard.ProcessMACPricingRequest) As PelnoVik.RS_AutoWizard.ProcessMACPricingResponse
        
    End Interface
    
End Namespace
