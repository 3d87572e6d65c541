' Declares the client-side WCF service contract through which the program calls a remote SOAP
' service. Each method sends one request message object and blocks until one response message
' object of the matching type, or a fault, comes back. A proxy or ChannelFactory built on this
' interface carries the data and finds its endpoint through the configuration name. The attributes
' fix the SOAP action strings, the XML serialization and the fault shape, and all of these must
' match the server. The interface holds no state and imposes no order of calls.
Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' A client endpoint's contract setting in configuration must name exactly this
    ''' ConfigurationName string for WCF to bind the interface; changing one without the other
    ''' leaves the endpoint unresolved. The GeneratedCode attribute marks the interface as output of
    ''' System.ServiceModel tooling, so hand edits may be lost if the proxy is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IGarleNoService")>  _
    Public Interface IGarleNoService
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetSecAgentCode", ReplyAction:="http://tempuri.org/IGarleNoService/GetSecAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetSecAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSecAgentCode(ByVal request As PelnoVik.RS_GarleNo.GetSecAgentCodeRequest) As PelnoVik.RS_GarleNo.GetSecAgentCodeResponse
        
        ''' <summary>
        ''' A fault the server declares as ServiceFault reaches the caller as FaultException(Of
        ''' ServiceFault). SupportFaults:=true makes XmlSerializer, not DataContractSerializer, read
        ''' the fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/UpdateSecAgentCode", ReplyAction:="http://tempuri.org/IGarleNoService/UpdateSecAgentCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/UpdateSecAgentCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSecAgentCode(ByVal request As PelnoVik.RS_GarleNo.UpdateSecAgentCodeRequest) As PelnoVik.RS_GarleNo.UpdateSecAgentCodeResponse
        
        ''' <summary>
        ''' The call is synchronous: the calling thread waits for the reply, or for a fault, timeout
        ''' or communication exception raised by the channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetBorrowerCode", ReplyAction:="http://tempuri.org/IGarleNoService/GetBorrowerCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetBorrowerCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBorrowerCode(ByVal request As PelnoVik.RS_GarleNo.GetBorrowerCodeRequest) As PelnoVik.RS_GarleNo.GetBorrowerCodeResponse
        
        ''' <summary>
        ''' The request is passed ByVal and no parameter is ByRef, so the response object is the
        ''' only way a result from the server gets back to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/UpdateBorrowerCode", ReplyAction:="http://tempuri.org/IGarleNoService/UpdateBorrowerCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/UpdateBorrowerCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBorrowerCode(ByVal request As PelnoVik.RS_GarleNo.UpdateBorrowerCodeRequest) As PelnoVik.RS_GarleNo.UpdateBorrowerCodeResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means the public read/write members of the request type shape the
        ''' outgoing XML. The members of the response type are filled from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanAppDetails", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanAppDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanAppDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanAppDetails(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppDetailsRequest) As PelnoVik.RS_GarleNo.GetLoanAppDetailsResponse
        
        ''' <summary>
        ''' UpdateLonApp is spelled the same way in the Action, the ReplyAction and the fault
        ''' Action, and the server must use this spelling for dispatch to succeed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/UpdateLonApp", ReplyAction:="http://tempuri.org/IGarleNoService/UpdateLonAppResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/UpdateLonAppServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLonApp(ByVal request As PelnoVik.RS_GarleNo.UpdateLonAppRequest) As PelnoVik.RS_GarleNo.UpdateLonAppResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanAppByLoanAccCodeNAppDate", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanAppByLoanAccCodeNAppDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanAppByLoanAccCodeNAppDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanAppByLoanAccCodeNAppDate(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateRequest) As PelnoVik.RS_GarleNo.GetLoanAppByLoanAccCodeNAppDateResponse
        
        ''' <summary>
        ''' This action differs from UpdateLonApp's only by the "Mst" suffix. An edit that dropped
        ''' the suffix would send these calls to the UpdateLonApp operation instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/UpdateLonAppMst", ReplyAction:="http://tempuri.org/IGarleNoService/UpdateLonAppMstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/UpdateLonAppMstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLonAppMst(ByVal request As PelnoVik.RS_GarleNo.UpdateLonAppMstRequest) As PelnoVik.RS_GarleNo.UpdateLonAppMstResponse
        
        ''' <summary>
        ''' This operation and GetLoanAppMstByAccCodeView below have separate actions and separate
        ''' request and response types, so the server treats them as two operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCode", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanAppMstByAccCode(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeRequest) As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetFreqSelectedIndex", ReplyAction:="http://tempuri.org/IGarleNoService/GetFreqSelectedIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetFreqSelectedIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFreqSelectedIndex(ByVal request As PelnoVik.RS_GarleNo.GetFreqSelectedIndexRequest) As PelnoVik.RS_GarleNo.GetFreqSelectedIndexResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCodeView", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanAppMstByAccCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanAppMstByAccCodeView(ByVal request As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewRequest) As PelnoVik.RS_GarleNo.GetLoanAppMstByAccCodeViewResponse
        
        ''' <summary>
        ''' Every operation declares the same ServiceFault type, so one catch of FaultException(Of
        ''' ServiceFault) covers server-declared faults from any call on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetCurLoanHolding", ReplyAction:="http://tempuri.org/IGarleNoService/GetCurLoanHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetCurLoanHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurLoanHolding(ByVal request As PelnoVik.RS_GarleNo.GetCurLoanHoldingRequest) As PelnoVik.RS_GarleNo.GetCurLoanHoldingResponse
        
        ''' <summary>
        ''' The fault Action literal is split across two lines and joined with &amp;, which forms
        ''' one constant, "...GetCurLoanHoldingForLoanMaturityServiceFaultFault". The break falls
        ''' inside "ServiceFault", so the joined text must stay exact when this is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetCurLoanHoldingForLoanMaturity", ReplyAction:="http://tempuri.org/IGarleNoService/GetCurLoanHoldingForLoanMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetCurLoanHoldingForLoanMaturityServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurLoanHoldingForLoanMaturity(ByVal request As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityRequest) As PelnoVik.RS_GarleNo.GetCurLoanHoldingForLoanMaturityResponse
        
        ''' <summary>
        ''' The contract caches nothing, so each call builds its own request and response instances
        ''' and goes back to the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanTrn", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanTrn(ByVal request As PelnoVik.RS_GarleNo.GetLoanTrnRequest) As PelnoVik.RS_GarleNo.GetLoanTrnResponse
        
        ''' <summary>
        ''' If a timeout or communication exception occurs after the request was sent, the caller
        ''' cannot tell from this contract alone whether the server applied the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/ReverseLoanEvent", ReplyAction:="http://tempuri.org/IGarleNoService/ReverseLoanEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/ReverseLoanEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseLoanEvent(ByVal request As PelnoVik.RS_GarleNo.ReverseLoanEventRequest) As PelnoVik.RS_GarleNo.ReverseLoanEventResponse
        
        ''' <summary>
        ''' When deserializing the reply, XmlSerializer leaves any response member whose element is
        ''' missing at its default value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetCollateralMst", ReplyAction:="http://tempuri.org/IGarleNoService/GetCollateralMstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetCollateralMstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralMst(ByVal request As PelnoVik.RS_GarleNo.GetCollateralMstRequest) As PelnoVik.RS_GarleNo.GetCollateralMstResponse
        
        ''' <summary>
        ''' The format and fault attributes apply per operation, because the interface itself
        ''' carries no XmlSerializerFormat attribute. An operation added without that attribute
        ''' would use DataContractSerializer instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetLoanProjSchedule", ReplyAction:="http://tempuri.org/IGarleNoService/GetLoanProjScheduleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetLoanProjScheduleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLoanProjSchedule(ByVal request As PelnoVik.RS_GarleNo.GetLoanProjScheduleRequest) As PelnoVik.RS_GarleNo.GetLoanProjScheduleResponse
        
        ''' <summary>
        ''' A new operation should repeat all three attributes, with action strings built by the
        ''' same pattern, to stay consistent with the server and with the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetFreqDesc", ReplyAction:="http://tempuri.org/IGarleNoService/GetFreqDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetFreqDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFreqDesc(ByVal request As PelnoVik.RS_GarleNo.GetFreqDescRequest) As PelnoVik.RS_GarleNo.GetFreqDescResponse
        
        ''' <summary>
        ''' The request and response are message wrapper types named after the operation, and each
        ''' is used by only this one method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GetPymtStructure", ReplyAction:="http://tempuri.org/IGarleNoService/GetPymtStructureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GetPymtStructureServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPymtStructure(ByVal request As PelnoVik.RS_GarleNo.GetPymtStructureRequest) As PelnoVik.RS_GarleNo.GetPymtStructureResponse
        
        ''' <summary>
        ''' A slow server operation blocks the caller until the binding's receive timeout elapses,
        ''' after which the channel raises a TimeoutException instead of returning a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IGarleNoService/GenAgingAnalysis", ReplyAction:="http://tempuri.org/IGarleNoService/GenAgingAnalysisResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IGarleNoService/GenAgingAnalysisServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenAgingAnalysis(ByVal request As PelnoVik.RS_GarleNo.GenAgingAnalysisRequest) As PelnoVik.RS_GarleNo.GenAgingAnalysisResponse
        
    End Interface
    
End Namespace
