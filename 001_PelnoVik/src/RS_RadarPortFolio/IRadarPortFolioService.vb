Namespace RS_RadarPortFolio
    
    ''' <summary>
    ''' Contract the client uses to reach the service. WCF matches ConfigurationName against the
    ''' contract attribute of the client endpoint in configuration, so that entry must read
    ''' RS_RadarPortFolio.IRadarPortFolioService exactly, without the PelnoVik prefix. A
    ''' mismatch fails when the channel is built, not at compile time. The attribute marks this
    ''' interface as produced by the System.ServiceModel tooling, so updating the service reference
    ''' rewrites it and hand edits here are lost. Every member is synchronous request-reply and
    ''' there are no asynchronous variants. Each call therefore holds the calling thread until the
    ''' reply arrives or the binding's SendTimeout expires, which WCF defaults to one minute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarPortFolio.IRadarPortFolioService")>  _
    Public Interface IRadarPortFolioService
        
        ''' <summary>
        ''' Calls to this operation are tagged with the Action .../GetGSTTrnByFundNPayDate, and the
        ''' server uses that string to choose its handler. The reply comes back tagged with the same
        ''' string plus Response. The fault Action is split between Fau and lt and joins to
        ''' .../GetGSTTrnByFundNPayDateServiceFaultFault. A fault whose detail element is
        ''' ServiceFault in the RiskkSvc data-contract namespace reaches the caller as
        ''' FaultException(Of ServiceFault), with the server's data in Detail. A fault with any
        ''' other detail arrives as a plain FaultException. GetGSTTrnByInvNo, further down, is a
        ''' separate Action with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByFundNPayDateServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTTrnByFundNPayDate(ByVal request As RS_RadarPortFolio.GetGSTTrnByFundNPayDateRequest) As RS_RadarPortFolio.GetGSTTrnByFundNPayDateResponse
        
        ''' <summary>
        ''' All three strings break mid-word. Joined, the Action is
        ''' .../GetDailyTrialBalancebyTBDateqFundCodeGLCode, the reply is
        ''' .../GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse and the fault is
        ''' .../GetDailyTrialBalancebyTBDateqFundCodeGLCodeServiceFaultFault. A text search for any
        ''' full string misses these lines.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGLCo"& _ 
            "de", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGLCodeRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDailyTrialBalancebyTBDateqFundCodeGLCo"& _ 
            "deServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal request As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest) As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetGSTAmtNServAmtbyTBDateNShortGLResponse and the fault is
        ''' .../GetGSTAmtNServAmtbyTBDateNShortGLServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGL", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGLRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTAmtNServAmtbyTBDateNShortGLService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal request As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLRequest) As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLResponse
        
        ''' <summary>
        ''' These strings are unbroken, so a search for GetGSTTrnByInvNoServiceFaultFault finds the
        ''' fault Action directly. The lookup value travels inside GetGSTTrnByInvNoRequest, and
        ''' XmlSerializer's mapping of that type fixes the element names the server expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTTrnByInvNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTTrnByInvNo(ByVal request As RS_RadarPortFolio.GetGSTTrnByInvNoRequest) As RS_RadarPortFolio.GetGSTTrnByInvNoResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetGSTByUploadFlagServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTByUploadFlagServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTByUploadFlag(ByVal request As RS_RadarPortFolio.GetGSTByUploadFlagRequest) As RS_RadarPortFolio.GetGSTByUploadFlagResponse
        
        ''' <summary>
        ''' GetGSTRateCalsavo, GetGSTClientCalsavo and their ByCountryNDate and ByClientCode variants below
        ''' are four separate Actions. WCF requires operation names in one contract to be unique, so
        ''' these can never become overloads of one method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTRateCalsavo(ByVal request As RS_RadarPortFolio.GetGSTRateCalsavoRequest) As RS_RadarPortFolio.GetGSTRateCalsavoResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so a search for GetGSTClientCalsavoServiceFaultFault
        ''' finds the fault Action. The Action is written out explicitly, so renaming this Visual
        ''' Basic method alone leaves the dispatch key unchanged. Only editing the Action string
        ''' sends the call to a different server handler. The request and response travel through
        ''' XmlSerializer, which writes only public fields and public read-write properties. A
        ''' member added to those types without public access never reaches the wire.
        ''' UpdateGSTClient and GetGSTClientCalsavoByClientCode are separate Actions, and nothing in
        ''' the contract ties their calls to this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTClientCalsavo(ByVal request As RS_RadarPortFolio.GetGSTClientCalsavoRequest) As RS_RadarPortFolio.GetGSTClientCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetGSTRateCalsavoByCountryNDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTRateCalsavoByCountryNDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTRateCalsavoByCountryNDate(ByVal request As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateRequest) As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetGSTClientCalsavoByClientCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGSTClientCalsavoByClientCodeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGSTClientCalsavoByClientCode(ByVal request As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeRequest) As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeResponse
        
        ''' <summary>
        ''' For this and the other Update operations, a returned response means the service finished
        ''' without a fault. A timeout leaves the outcome unknown to the caller, because the change
        ''' may already have been applied before the reply was lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGSTRate(ByVal request As RS_RadarPortFolio.UpdateGSTRateRequest) As RS_RadarPortFolio.UpdateGSTRateResponse
        
        ''' <summary>
        ''' The strings are unbroken, so UpdateGSTClientServiceFaultFault can be found as written. A
        ''' ServiceFault arrives as an ordinary reply message, so the channel stays usable after a
        ''' FaultException(Of ServiceFault) and the next call can go out on it. A timeout or
        ''' transport failure can leave the channel Faulted instead. It must then be aborted and
        ''' replaced before any further call. This Action is separate from UpdateGSTRate, so
        ''' changing both takes two calls, and the second can fault after the first has already been
        ''' applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClient", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClientResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateGSTClientServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGSTClient(ByVal request As RS_RadarPortFolio.UpdateGSTClientRequest) As RS_RadarPortFolio.UpdateGSTClientResponse
        
        ''' <summary>
        ''' All three strings are unbroken. The input travels inside GetGAFByDateRequest, not as the
        ''' bare Date that GenCSVRamEcl and UpdateMstFromSPPIHst send. SupportFaults set to True
        ''' makes WCF read the ServiceFault detail with XmlSerializer as well. ServiceFault must
        ''' therefore stay serializable by XmlSerializer, which needs a public parameterless
        ''' constructor and writes only public fields and read-write properties. With the flag off,
        ''' faults would switch to DataContractSerializer, the detail might not deserialize, and the
        ''' error would surface as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetGAFByDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetGAFByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetGAFByDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGAFByDate(ByVal request As RS_RadarPortFolio.GetGAFByDateRequest) As RS_RadarPortFolio.GetGAFByDateResponse
        
        ''' <summary>
        ''' Each Action in this contract joins the contract namespace, the interface name
        ''' IRadarPortFolioService and the operation name, the same pattern WCF uses by default. The
        ''' server must expose its contract under that same namespace and name for the Actions to
        ''' line up. The strings here are unbroken. EInvoiceEnquiry and CreditNoteEnquiry, below,
        ''' are separate Actions with separate request and response types. Neither call depends on
        ''' the other through anything declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/EInvoiceEnquiry", ReplyAction:="http://tempuri.org/IRadarPortFolioService/EInvoiceEnquiryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/EInvoiceEnquiryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EInvoiceEnquiry(ByVal request As RS_RadarPortFolio.EInvoiceEnquiryRequest) As RS_RadarPortFolio.EInvoiceEnquiryResponse
        
        ''' <summary>
        ''' The strings are unbroken, so a search for CreditNoteEnquiryServiceFaultFault finds the
        ''' fault Action. The fault's Namespace is the RiskkSvc data-contract namespace, which
        ''' differs from the namespace at the start of the Actions. The client picks
        ''' FaultException(Of ServiceFault) by matching the detail element's name and namespace
        ''' against the Name and Namespace given here. If only one side of that pair changes, every
        ''' server fault from this call arrives as a plain FaultException and its Detail is lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CreditNoteEnquiry", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CreditNoteEnquiryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CreditNoteEnquiryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreditNoteEnquiry(ByVal request As RS_RadarPortFolio.CreditNoteEnquiryRequest) As RS_RadarPortFolio.CreditNoteEnquiryResponse
        
        ''' <summary>
        ''' EInvoiceTmpInsert and GenerateEInvoice are separate calls. No TransactionFlow attribute
        ''' appears anywhere in this contract, so no transaction spans two calls. If a later call
        ''' faults, undoing an earlier one is the caller's job, and the same holds for AddAcc
        ''' followed by CommitTran.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/EInvoiceTmpInsert", ReplyAction:="http://tempuri.org/IRadarPortFolioService/EInvoiceTmpInsertResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/EInvoiceTmpInsertServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EInvoiceTmpInsert(ByVal request As RS_RadarPortFolio.EInvoiceTmpInsertRequest) As RS_RadarPortFolio.EInvoiceTmpInsertResponse
        
        ''' <summary>
        ''' The contract does not make EInvoiceTmpInsert run first. Each operation is dispatched on
        ''' its own Action, and the ServiceContract attribute sets no SessionMode that would tie
        ''' calls to one server instance. Any order the service needs between these two calls has to
        ''' be kept by the caller. The strings are unbroken, so GenerateEInvoiceServiceFaultFault
        ''' can be found by search. A FaultException(Of ServiceFault) here leaves the channel open
        ''' for a follow-up call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateEInvoice", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateEInvoiceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateEInvoiceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateEInvoice(ByVal request As RS_RadarPortFolio.GenerateEInvoiceRequest) As RS_RadarPortFolio.GenerateEInvoiceResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetEInvoiceCPByCPCodeServiceFaultFault.
        ''' DeleteEInvoiceCPByCPCode, further down, uses its own Action even though it takes the
        ''' same kind of key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCPByCPCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCPByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCPByCPCodeServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEInvoiceCPByCPCode(ByVal request As RS_RadarPortFolio.GetEInvoiceCPByCPCodeRequest) As RS_RadarPortFolio.GetEInvoiceCPByCPCodeResponse
        
        ''' <summary>
        ''' All three strings are unbroken, and IRBMNo must match the server's operation name letter
        ''' for letter, including case. Which record changes and what value is written come only
        ''' from UpdateIRBMNoRequest. The contract adds nothing to the message beyond the Action
        ''' header and the serialized body. The fault Name ServiceFault is the detail element name.
        ''' Together with the RiskkSvc namespace, it is what lets the client turn a server fault
        ''' from this call into a typed FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateIRBMNo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateIRBMNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateIRBMNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIRBMNo(ByVal request As RS_RadarPortFolio.UpdateIRBMNoRequest) As RS_RadarPortFolio.UpdateIRBMNoResponse
        
        ''' <summary>
        ''' UpdateEInvoiceCP, GetEInvoiceCP, GetEInvoiceCPByCPCode and DeleteEInvoiceCPByCPCode are
        ''' four separate Actions. A caller that reads through one of the Get operations and then
        ''' writes here makes two independent calls. The contract offers nothing that notices if the
        ''' data changes between them, such as a version field on the messages it declares. The
        ''' strings here are unbroken, so UpdateEInvoiceCPServiceFaultFault can be found by search.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateEInvoiceCP", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateEInvoiceCPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateEInvoiceCPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateEInvoiceCP(ByVal request As RS_RadarPortFolio.UpdateEInvoiceCPRequest) As RS_RadarPortFolio.UpdateEInvoiceCPResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetEqtImpairmentHoldingServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetEqtImpairmentHoldingServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtImpairmentHolding(ByVal request As RS_RadarPortFolio.GetEqtImpairmentHoldingRequest) As RS_RadarPortFolio.GetEqtImpairmentHoldingResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetMultiPurposeCorpEvtHoldingServiceFaultFault.
        ''' GetMultiPurposeHolding, further down, is a different Action despite the shared prefix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeCorpEvtHoldingServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiPurposeCorpEvtHolding(ByVal request As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingRequest) As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetCollateralByMasterIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByMasterIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralByMasterID(ByVal request As RS_RadarPortFolio.GetCollateralByMasterIDRequest) As RS_RadarPortFolio.GetCollateralByMasterIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetCollateralByFacilityIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralByFacilityIDServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralByFacilityID(ByVal request As RS_RadarPortFolio.GetCollateralByFacilityIDRequest) As RS_RadarPortFolio.GetCollateralByFacilityIDResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetCollateralHoldingByqFundCodeResponse and the fault is
        ''' .../GetCollateralHoldingByqFundCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCodeRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCollateralHoldingByqFundCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCollateralHoldingByqFundCode(ByVal request As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeRequest) As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateFreezeControlServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControlResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateFreezeControlServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFreezeControl(ByVal request As RS_RadarPortFolio.UpdateFreezeControlRequest) As RS_RadarPortFolio.UpdateFreezeControlResponse
        
        ''' <summary>
        ''' Nothing in this contract makes the Add operations idempotent. Resending after a timeout
        ''' can create a second record unless the service itself rejects duplicates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewCollateral", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewCollateralResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewCollateralServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewCollateral(ByVal request As RS_RadarPortFolio.AddNewCollateralRequest) As RS_RadarPortFolio.AddNewCollateralResponse
        
        ''' <summary>
        ''' The strings are unbroken, so AddNewFacilityServiceFaultFault is searchable.
        ''' AddNewFacility, ReverseFacility and GetFacilityByFacilityID are three separate Actions
        ''' with their own request and response types, and nothing in the contract links a call to
        ''' one with a call to another. With XmlSerializerFormat and no Style given, WCF uses
        ''' document/literal messages. The body is the XML that XmlSerializer writes for
        ''' AddNewFacilityRequest, with no extra encoding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewFacility", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewFacilityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewFacilityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewFacility(ByVal request As RS_RadarPortFolio.AddNewFacilityRequest) As RS_RadarPortFolio.AddNewFacilityResponse
        
        ''' <summary>
        ''' The strings are unbroken, so ReverseFacilityServiceFaultFault can be found by search. If
        ''' this call times out, the caller cannot tell whether the reversal ran. Whether a repeated
        ''' ReverseFacility is rejected, ignored or applied again is decided by the service, not by
        ''' this contract. A FaultException(Of ServiceFault) is different: it means the service
        ''' answered, and the ServiceFault detail is the only error information the contract carries
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseFacility", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseFacilityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseFacilityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFacility(ByVal request As RS_RadarPortFolio.ReverseFacilityRequest) As RS_RadarPortFolio.ReverseFacilityResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetFacilityByFacilityIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFacilityByFacilityIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFacilityByFacilityID(ByVal request As RS_RadarPortFolio.GetFacilityByFacilityIDRequest) As RS_RadarPortFolio.GetFacilityByFacilityIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetCorpEvtSplitListServiceFaultFault. This operation and
        ''' the two after it are three independent calls with no shared transaction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitList", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEvtSplitListServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpEvtSplitList(ByVal request As RS_RadarPortFolio.GetCorpEvtSplitListRequest) As RS_RadarPortFolio.GetCorpEvtSplitListResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetCorpEventAfterSplitServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplit", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCorpEventAfterSplitServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCorpEventAfterSplit(ByVal request As RS_RadarPortFolio.GetCorpEventAfterSplitRequest) As RS_RadarPortFolio.GetCorpEventAfterSplitResponse
        
        ''' <summary>
        ''' The fault Action joins to .../SaveSplitCorpEvtTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SaveSplitCorpEvtTrnServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSplitCorpEvtTrn(ByVal request As RS_RadarPortFolio.SaveSplitCorpEvtTrnRequest) As RS_RadarPortFolio.SaveSplitCorpEvtTrnResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetTranbyAssetClassTrnCodeFundStockResponse and the fault is
        ''' .../GetTranbyAssetClassTrnCodeFundStockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStockRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranbyAssetClassTrnCodeFundStockSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranbyAssetClassTrnCodeFundStock(ByVal request As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockRequest) As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AddCouponCapitalisationServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisation", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddCouponCapitalisationServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCouponCapitalisation(ByVal request As RS_RadarPortFolio.AddCouponCapitalisationRequest) As RS_RadarPortFolio.AddCouponCapitalisationResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AddBNDMultipurposeTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddBNDMultipurposeTrnServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDMultipurposeTrn(ByVal request As RS_RadarPortFolio.AddBNDMultipurposeTrnRequest) As RS_RadarPortFolio.AddBNDMultipurposeTrnResponse
        
        ''' <summary>
        ''' All three strings are unbroken, and the digit in P2P is part of the Action. AddBNDP2PTrn
        ''' and AddBNDMultipurposeTrn share the AddBND prefix but are separate Actions with separate
        ''' request types. The caller chooses between them by calling one method or the other, since
        ''' no flag in a shared message makes that choice. On Actions sent over SOAP 1.1 HTTP, the
        ''' string goes in the SOAPAction header. Under SOAP 1.2 or WS-Addressing it goes in the
        ''' action parameter or the Action header instead. Either way, the text must match exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddBNDP2PTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddBNDP2PTrn(ByVal request As RS_RadarPortFolio.AddBNDP2PTrnRequest) As RS_RadarPortFolio.AddBNDP2PTrnResponse
        
        ''' <summary>
        ''' The strings are unbroken, so AddMultiFRXTrnServiceFaultFault can be found by search.
        ''' AddMultiFRXTrn and AddMultipurposeTrn, just below, differ only after the AddMulti
        ''' prefix. They are still separate Actions with separate request types, and a request
        ''' object built for one cannot be passed to the other because the method signatures differ.
        ''' XmlSerializer builds its serialization code the first time it meets a type, so the first
        ''' call through this operation in a process can take noticeably longer than later ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddMultiFRXTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddMultiFRXTrn(ByVal request As RS_RadarPortFolio.AddMultiFRXTrnRequest) As RS_RadarPortFolio.AddMultiFRXTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AddMultipurposeTrnServiceFaultFault. It is separate from
        ''' the AddBNDMultipurposeTrn Action above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddMultipurposeTrnServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddMultipurposeTrn(ByVal request As RS_RadarPortFolio.AddMultipurposeTrnRequest) As RS_RadarPortFolio.AddMultipurposeTrnResponse
        
        ''' <summary>
        ''' This operation takes a bare parameter instead of a request object. With XmlSerializer
        ''' formatting the parameter name becomes the element name on the wire, so renaming GenDate
        ''' silently stops the service from receiving the value. Date is a value type: passing
        ''' Nothing sends 1 January 0001 00:00:00, not an absent date. The value's Kind decides
        ''' whether a time-zone offset is written, so a Local value can be read as a different
        ''' instant by a server in another zone. The call is declared as a Sub but is not one-way.
        ''' It waits for the GenCSVRamEclResponse message, and a server error still comes back as a
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEcl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEclResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenCSVRamEclServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GenCSVRamEcl(ByVal GenDate As Date)
        
        ''' <summary>
        ''' All three strings are unbroken. UpdateMstWithSPPI, UpdateMstWithPSECL and
        ''' UpdateMstFromSPPIHst are separate Actions. The first two take request objects, but
        ''' UpdateMstFromSPPIHst sends a bare Date under a fixed element name. A change to the input
        ''' of this operation therefore means editing UpdateMstWithSPPIRequest, not adding a
        ''' parameter. Adding a parameter would change the message shape, and the service would have
        ''' to change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPI", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPIResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithSPPIServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstWithSPPI(ByVal request As RS_RadarPortFolio.UpdateMstWithSPPIRequest) As RS_RadarPortFolio.UpdateMstWithSPPIResponse
        
        ''' <summary>
        ''' The strings are unbroken, so UpdateMstWithPSECLServiceFaultFault is searchable as
        ''' written. The words With and PSECL are both part of the dispatch key. Mixing this name up
        ''' with UpdateMstWithSPPI in either direction sends the request to a different server
        ''' handler, and the compiler cannot catch it because each operation has its own request
        ''' type. As with every operation here, the call returns only after
        ''' UpdateMstWithPSECLResponse has been received and deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECL", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstWithPSECLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstWithPSECL(ByVal request As RS_RadarPortFolio.UpdateMstWithPSECLRequest) As RS_RadarPortFolio.UpdateMstWithPSECLResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GenerateSPPIPassFailReportServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateSPPIPassFailReportService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateSPPIPassFailReport(ByVal request As RS_RadarPortFolio.GenerateSPPIPassFailReportRequest) As RS_RadarPortFolio.GenerateSPPIPassFailReportResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetBoAAASSPIHstByDateStockServiceFaultFault. Action
        ''' strings are compared letter for letter, so this name must stay exactly as written on
        ''' both ends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBoAAASSPIHstByDateStockService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBoAAASSPIHstByDateStock(ByVal request As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockRequest) As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockResponse
        
        ''' <summary>
        ''' The strings are unbroken, and the run of capitals in BoAAASSPIHst is part of the Action.
        ''' UpdateBoAAASSPIHst and GetBoAAASSPIHstByDateStock are separate calls. Reading through
        ''' the Get operation and then writing here leaves a gap in which another client's update
        ''' can land. Nothing in the contract detects that gap. A FaultException(Of ServiceFault)
        ''' from this call means the service rejected or failed the request and reported it through
        ''' the declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateBoAAASSPIHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBoAAASSPIHst(ByVal request As RS_RadarPortFolio.UpdateBoAAASSPIHstRequest) As RS_RadarPortFolio.UpdateBoAAASSPIHstResponse
        
        ''' <summary>
        ''' The date travels bare under the wire element name v_dtDate, so the parameter name is
        ''' part of the contract and must not change. The Nothing and Kind rules noted on
        ''' GenCSVRamEcl apply here too. No result comes back, but the call is still request-reply
        ''' and blocks until the service answers or faults. The fault Action joins to
        ''' .../UpdateMstFromSPPIHstServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstFromSPPIHstServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date)
        
        ''' <summary>
        ''' The fault Action breaks inside the word Fault and joins to this operation's Action
        ''' followed by ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_Staging", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_StagingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ImportTmpBPAMERS_StagingServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportTmpBPAMERS_Staging(ByVal request As RS_RadarPortFolio.ImportTmpBPAMERS_StagingRequest) As RS_RadarPortFolio.ImportTmpBPAMERS_StagingResponse
        
        ''' <summary>
        ''' The Action is unbroken, but the fault Action is split between Fa and ult and joins to
        ''' .../GetMissingBPAMRatingsServiceFaultFault. BPAM here and BPAMERS in
        ''' ImportTmpBPAMERS_Staging are different strings. The two operations are separate Actions,
        ''' and nothing in the contract requires the import to run before this call. The response
        ''' arrives as GetMissingBPAMRatingsResponse. What an empty result looks like depends on
        ''' that type's XmlSerializer mapping, not on anything declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMissingBPAMRatings", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMissingBPAMRatingsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMissingBPAMRatingsServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMissingBPAMRatings(ByVal request As RS_RadarPortFolio.GetMissingBPAMRatingsRequest) As RS_RadarPortFolio.GetMissingBPAMRatingsResponse
        
        ''' <summary>
        ''' The fault Action joins to .../ImportECL_StagingPolicyServiceFaultFault. The underscore
        ''' is part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicy", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ImportECL_StagingPolicyServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportECL_StagingPolicy(ByVal request As RS_RadarPortFolio.ImportECL_StagingPolicyRequest) As RS_RadarPortFolio.ImportECL_StagingPolicyResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GenerateECLDiminutionReportServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateECLDiminutionReportServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateECLDiminutionReport(ByVal request As RS_RadarPortFolio.GenerateECLDiminutionReportRequest) As RS_RadarPortFolio.GenerateECLDiminutionReportResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetMultiPurposeHoldingServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHolding", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMultiPurposeHoldingServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMultiPurposeHolding(ByVal request As RS_RadarPortFolio.GetMultiPurposeHoldingRequest) As RS_RadarPortFolio.GetMultiPurposeHoldingResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetModelPortfolioOverviewServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioOverview", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioOverviewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioOverviewService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetModelPortfolioOverview(ByVal request As RS_RadarPortFolio.GetModelPortfolioOverviewRequest) As RS_RadarPortFolio.GetModelPortfolioOverviewResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetModelPortfolioFundListServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundList", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundListService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetModelPortfolioFundList(ByVal request As RS_RadarPortFolio.GetModelPortfolioFundListRequest) As RS_RadarPortFolio.GetModelPortfolioFundListResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetModelPortfolioFundDetailServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundDetail", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetModelPortfolioFundDetailServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetModelPortfolioFundDetail(ByVal request As RS_RadarPortFolio.GetModelPortfolioFundDetailRequest) As RS_RadarPortFolio.GetModelPortfolioFundDetailResponse
        
        ''' <summary>
        ''' The fault Action joins to .../Update_Workflow_APIServiceFaultFault. Both underscores are
        ''' part of the dispatch key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/Update_Workflow_API", ReplyAction:="http://tempuri.org/IRadarPortFolioService/Update_Workflow_APIResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/Update_Workflow_APIServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_Workflow_API(ByVal request As RS_RadarPortFolio.Update_Workflow_APIRequest) As RS_RadarPortFolio.Update_Workflow_APIResponse
        
        ''' <summary>
        ''' This takes nothing and returns nothing, yet it is request-reply. The caller blocks until
        ''' the empty response arrives, and a ServiceFault still surfaces as FaultException(Of
        ''' ServiceFault). Any data the service produces is not handed back through this call. The
        ''' fault Action joins to ...EMandateRecordServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFPXEMandateRecord", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFPXEMandateRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFPXEMandateRecordServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetFPXEMandateRecord()
        
        ''' <summary>
        ''' Like the other parameterless Subs, this sends an empty body. Repeated calls are
        ''' therefore byte-for-byte the same, and nothing in this contract lets the service tell a
        ''' retry from a new request. The strings are unbroken, so a search for
        ''' GenerateRSPRecordServiceFaultFault finds the fault Action directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenerateRSPRecord", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenerateRSPRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenerateRSPRecordServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GenerateRSPRecord()
        
        ''' <summary>
        ''' This is another parameterless request-reply Sub that hands no data back. The fault
        ''' Action joins to .../GetActiveRSPRecordServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetActiveRSPRecord", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetActiveRSPRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetActiveRSPRecordServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetActiveRSPRecord()
        
        ''' <summary>
        ''' This is another parameterless request-reply Sub that hands no data back. The fault
        ''' Action joins to .../GetPaymentGatewayRecordServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetPaymentGatewayRecord", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetPaymentGatewayRecordResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetPaymentGatewayRecordServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GetPaymentGatewayRecord()
        
        ''' <summary>
        ''' This operation and the four after it share only a name prefix, and each is dispatched by
        ''' its own Action. This fault Action joins to ...ProcessFundPriceServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_ProcessFundPrice", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_ProcessFundPriceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_ProcessFundPriceServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SELDALIX_ProcessFundPrice(ByVal request As RS_RadarPortFolio.SELDALIX_ProcessFundPriceRequest) As RS_RadarPortFolio.SELDALIX_ProcessFundPriceResponse
        
        ''' <summary>
        ''' The fault Action joins to ...UpdateUTFStockDetailServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_UpdateUTFStockDetail", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_UpdateUTFStockDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_UpdateUTFStockDetailService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SELDALIX_UpdateUTFStockDetail(ByVal request As RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailRequest) As RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailResponse
        
        ''' <summary>
        ''' The fault Action joins to ...RejectRSPOrderServiceFaultFault. The Success operation
        ''' below is a separate Action, not a flag on this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_RejectRSPOrder", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_RejectRSPOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_RejectRSPOrderServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SELDALIX_RejectRSPOrder(ByVal request As RS_RadarPortFolio.SELDALIX_RejectRSPOrderRequest) As RS_RadarPortFolio.SELDALIX_RejectRSPOrderResponse
        
        ''' <summary>
        ''' The fault Action joins to ...SuccessRSPOrderServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_SuccessRSPOrder", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_SuccessRSPOrderResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_SuccessRSPOrderServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SELDALIX_SuccessRSPOrder(ByVal request As RS_RadarPortFolio.SELDALIX_SuccessRSPOrderRequest) As RS_RadarPortFolio.SELDALIX_SuccessRSPOrderResponse
        
        ''' <summary>
        ''' The fault Action joins to ...MstClient_UpdateSIServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_MstClient_UpdateSI", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_MstClient_UpdateSIResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_MstClient_UpdateSIServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SELDALIX_MstClient_UpdateSI(ByVal request As RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIRequest) As RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIResponse
        
        ''' <summary>
        ''' All three strings are unbroken, and the fault Action is this operation's Action with
        ''' ServiceFaultFault appended. Unlike the parameterless Subs around it, this operation
        ''' sends a request object and gets a response object back. It is one of the calls in this
        ''' group that can return data to the caller. The Action includes the operation name exactly
        ''' as written, so its capital letters must match the server's operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUOBKHSIFlag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUOBKHSIFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUOBKHSIFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUOBKHSIFlag(ByVal request As RS_RadarPortFolio.GetUOBKHSIFlagRequest) As RS_RadarPortFolio.GetUOBKHSIFlagResponse
        
        ''' <summary>
        ''' This is a parameterless request-reply Sub that hands no data back. The fault Action
        ''' joins to ...LoadCSV_AgentMiscCommTranServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_LoadCSV_AgentMiscCommTran", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SELDALIX_LoadCSV_AgentMiscCommTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SELDALIX_LoadCSV_AgentMiscCommTranServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub SELDALIX_LoadCSV_AgentMiscCommTran()
        
        ''' <summary>
        ''' This is a parameterless request-reply Sub with an empty body. The fault Action joins to
        ''' .../TemporaryqAgentCodeImportServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/TemporaryqAgentCodeImport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/TemporaryqAgentCodeImportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/TemporaryqAgentCodeImportService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub TemporaryqAgentCodeImport()
        
        ''' <summary>
        ''' The fault Action breaks inside Service and joins to ...TradeFilesServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_ProcessBloombergAIMTradeFiles", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_ProcessBloombergAIMTradeFilesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_ProcessBloombergAIMTradeFilesSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_ProcessBloombergAIMTradeFiles(ByVal request As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesRequest) As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesResponse
        
        ''' <summary>
        ''' This operation and the four after it end in _Inc, and each is a distinct Action. This
        ''' fault Action joins to ...GenerateCorpAction_IncServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCorpAction_Inc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCorpAction_IncResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCorpAction_IncServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_AIMS_GenerateCorpAction_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GenerateNAV_IncServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNAV_Inc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNAV_IncResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNAV_IncServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_AIMS_GenerateNAV_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GenerateTSCF_IncServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateTSCF_Inc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateTSCF_IncResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateTSCF_IncServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_AIMS_GenerateTSCF_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GenerateCAVC_IncServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCAVC_Inc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCAVC_IncResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateCAVC_IncServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_AIMS_GenerateCAVC_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncResponse
        
        ''' <summary>
        ''' Joined, the reply is ...GenerateNewSecFiltering_IncResponse and the fault is
        ''' ...GenerateNewSecFiltering_IncServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNewSecFiltering_Inc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNewSecFiltering_IncRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_AIMS_GenerateNewSecFiltering_Inc"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_AIMS_GenerateNewSecFiltering_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncResponse
        
        ''' <summary>
        ''' The fault Action joins to ...GetImportedTransactionProcessFlagXServiceFaultFault. The
        ''' _Count operation below does not share this dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFlagX", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFlagXResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFl"& _ 
            "agXServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_GetImportedTransactionProcessFlagX(ByVal request As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXRequest) As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXResponse
        
        ''' <summary>
        ''' This returns a plain Integer instead of a response object, read from a result element
        ''' named after the operation with Result appended. Changing the return type or adding a
        ''' parameter changes the message shape, and both ends must change together. It has its own
        ''' Action and shares nothing with the operation above except the name prefix. The fault
        ''' Action joins across the break to
        ''' ...GetImportedTransactionProcessFlagX_CountServiceFaultFault, and the reply to
        ''' ...ProcessFlagX_CountResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFlagX_Count", ReplyAction:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFlagX_C"& _ 
            "ountResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/FENNODEX_GetImportedTransactionProcessFl"& _ 
            "agX_CountServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FENNODEX_GetImportedTransactionProcessFlagX_Count() As Integer
        
        ''' <summary>
        ''' The fault Action joins to ...TradeImportServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateTmpFENNODEX_AIMS_TradeImport", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateTmpFENNODEX_AIMS_TradeImportResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateTmpFENNODEX_AIMS_TradeImportServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTmpFENNODEX_AIMS_TradeImport(ByVal request As RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportRequest) As RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportResponse
        
        ''' <summary>
        ''' The fault Action joins to .../Update_aaEqtFreezeTrnLogServiceFaultFault. The lower-case
        ''' aa prefix is part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/Update_aaEqtFreezeTrnLog", ReplyAction:="http://tempuri.org/IRadarPortFolioService/Update_aaEqtFreezeTrnLogResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/Update_aaEqtFreezeTrnLogServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Update_aaEqtFreezeTrnLog(ByVal request As RS_RadarPortFolio.Update_aaEqtFreezeTrnLogRequest) As RS_RadarPortFolio.Update_aaEqtFreezeTrnLogResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetExpPaymentByFundNExpNDateNUploadedResponse and the fault is
        ''' .../GetExpPaymentByFundNExpNDateNUploadedServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetExpPaymentByFundNExpNDateNUploaded", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetExpPaymentByFundNExpNDateNUploadedRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetExpPaymentByFundNExpNDateNUploadedSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetExpPaymentByFundNExpNDateNUploaded(ByVal request As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedRequest) As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedResponse
        
        ''' <summary>
        ''' The fault Action joins to .../SaveFundExpensesPaymentServiceFaultFault.
        ''' SaveFundExpensesPaymentByPaymentIDAction below is its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPayment", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPaymentServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFundExpensesPayment(ByVal request As RS_RadarPortFolio.SaveFundExpensesPaymentRequest) As RS_RadarPortFolio.SaveFundExpensesPaymentResponse
        
        ''' <summary>
        ''' Joined, the reply is .../SaveFundExpensesPaymentByPaymentIDActionResponse and the fault
        ''' is .../SaveFundExpensesPaymentByPaymentIDActionServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPaymentByPaymentIDAction", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPaymentByPaymentIDAct"& _ 
            "ionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SaveFundExpensesPaymentByPaymentIDAct"& _ 
            "ionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveFundExpensesPaymentByPaymentIDAction(ByVal request As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionRequest) As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionResponse
        
        ''' <summary>
        ''' The fault Action joins to .../CancelFundExpensesPaymentServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CancelFundExpensesPayment", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CancelFundExpensesPaymentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CancelFundExpensesPaymentService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CancelFundExpensesPayment(ByVal request As RS_RadarPortFolio.CancelFundExpensesPaymentRequest) As RS_RadarPortFolio.CancelFundExpensesPaymentResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetFundExpenses4TranApprovalServiceFaultFault. The digit 4
        ''' is part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFundExpenses4TranApproval", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFundExpenses4TranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFundExpenses4TranApprovalService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundExpenses4TranApproval(ByVal request As RS_RadarPortFolio.GetFundExpenses4TranApprovalRequest) As RS_RadarPortFolio.GetFundExpenses4TranApprovalResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetFoDORDAVIOInstructionTrnByIDServiceFaultFault. This and the
        ''' next five FoDORDAVIOInstructionTrn operations are separate Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByIDService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByID(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetFoDORDAVIOInstructionTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrn(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetFoDORDAVIOInstructionTrnByProductTypeResponse and the fault is
        ''' .../GetFoDORDAVIOInstructionTrnByProductTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductTypeRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByProductType"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByProductType(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateFoDORDAVIOInstructionTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateFoDORDAVIOInstructionTrnService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoDORDAVIOInstructionTrn(ByVal request As RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnRequest) As RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetFoDORDAVIOInstructionTrnByStatusServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatus", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByStatusServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByStatus(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetFoDORDAVIOInstructionTrnByMultipleIDResponse and the fault is
        ''' .../GetFoDORDAVIOInstructionTrnByMultipleIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleIDRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFoDORDAVIOInstructionTrnByMultipleID"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateMstHstBNDMaturityDateServiceFaultFault. The
        ''' MstFlagOne operation below is a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHstBNDMaturityDate(ByVal request As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateRequest) As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateResponse
        
        ''' <summary>
        ''' Joined, the reply is .../UpdateMstHstBNDMaturityDateMstFlagOneResponse and the fault is
        ''' .../UpdateMstHstBNDMaturityDateMstFlagOneServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOne", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOneRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHstBNDMaturityDateMstFlagOneSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHstBNDMaturityDateMstFlagOne(ByVal request As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneRequest) As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetLorvovexPositionMstHstByMasterFlagMasterIDResponse and the
        ''' fault is .../GetLorvovexPositionMstHstByMasterFlagMasterIDServiceFaultFault. Lorvovex is
        ''' lower-case here, unlike the LorvoVex operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMaste"& _ 
            "rIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvovexPositionMstHstByMasterFlagMaste"& _ 
            "rIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal request As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest) As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetMstByCommonCriteriaServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteria", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetMstByCommonCriteriaServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetMstByCommonCriteria(ByVal request As RS_RadarPortFolio.GetMstByCommonCriteriaRequest) As RS_RadarPortFolio.GetMstByCommonCriteriaResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetValuation2SpecDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetValuation2SpecDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetValuation2SpecDate(ByVal request As RS_RadarPortFolio.GetValuation2SpecDateRequest) As RS_RadarPortFolio.GetValuation2SpecDateResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so GetStockServiceFaultFault can be found by search.
        ''' GetStock, GetDataByStock and GetDataByStockCodeWithdrawalFlag are three separate Actions
        ''' with their own request and response types. Data returned by one cannot be handed to
        ''' another without copying it into that operation's request type. Any timeout raises a
        ''' TimeoutException rather than a FaultException. Code that catches only FaultException(Of
        ''' ServiceFault) lets timeouts and communication errors pass through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetStock(ByVal request As RS_RadarPortFolio.GetStockRequest) As RS_RadarPortFolio.GetStockResponse
        
        ''' <summary>
        ''' The strings are unbroken. This operation shares the GetDataBy prefix with
        ''' GetDataByHistoryDateNMasterID and GetDataByStockCodeWithdrawalFlag, but each is a
        ''' distinct Action. Extending one never changes the others. The Action is the only thing
        ''' the server reads to choose a handler, so two operations with the same request shape but
        ''' different Actions still reach different server code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStock(ByVal request As RS_RadarPortFolio.GetDataByStockRequest) As RS_RadarPortFolio.GetDataByStockResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AddPositionMstHstServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHst", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddPositionMstHstServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPositionMstHst(ByVal request As RS_RadarPortFolio.AddPositionMstHstRequest) As RS_RadarPortFolio.AddPositionMstHstResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateMstHst_UnderlyingUploadServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUpload", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstHst_UnderlyingUploadServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstHst_UnderlyingUpload(ByVal request As RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadRequest) As RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetDataByHistoryDateNMasterIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByHistoryDateNMasterIDSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByHistoryDateNMasterID(ByVal request As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDRequest) As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetBonusFreezeTrnBYStockCodeServiceFaultFault. The
        ''' upper-case BY must stay, since Actions are case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnBYStockCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnBYStockCode(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeRequest) As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetTranSettMasterDetailsServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranSettMasterDetailsServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranSettMasterDetails(ByVal request As RS_RadarPortFolio.GetTranSettMasterDetailsRequest) As RS_RadarPortFolio.GetTranSettMasterDetailsResponse
        
        ''' <summary>
        ''' GenAccountMov, AccountMovement and AccountMovDtl are three unbroken, separate Actions
        ''' despite their similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GenAccountMov", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GenAccountMovResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GenAccountMovServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenAccountMov(ByVal request As RS_RadarPortFolio.GenAccountMovRequest) As RS_RadarPortFolio.GenAccountMovResponse
        
        ''' <summary>
        ''' The strings are unbroken, so AccountMovementServiceFaultFault can be found by search.
        ''' Each call builds a new AccountMovementRequest message on the wire. No field of the
        ''' interface or the channel carries results from GenAccountMov into this call. If this call
        ''' needs data produced by an earlier one, the caller has to read it from that earlier
        ''' response and place it in this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AccountMovement", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AccountMovementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AccountMovementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountMovement(ByVal request As RS_RadarPortFolio.AccountMovementRequest) As RS_RadarPortFolio.AccountMovementResponse
        
        ''' <summary>
        ''' All three strings are unbroken. AccountMovDtl has its own request and response types, so
        ''' a change to its message shape does not touch AccountMovement or GenAccountMov. The
        ''' server has to change in step with any such change, because XmlSerializer on each side
        ''' expects matching element names and namespaces. A mismatch does not always raise an
        ''' error: XmlSerializer skips elements it does not recognise, so a renamed field can simply
        ''' arrive empty.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AccountMovDtl", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AccountMovDtlResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AccountMovDtlServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AccountMovDtl(ByVal request As RS_RadarPortFolio.AccountMovDtlRequest) As RS_RadarPortFolio.AccountMovDtlResponse
        
        ''' <summary>
        ''' GetSettMasterDetails and GetSettlementMasterDetails, below, carry different Actions and
        ''' reach different server operations, so calling one never reaches the other. The fault
        ''' Action here joins to .../GetSettMasterDetailsServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettMasterDetailsServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettMasterDetails(ByVal request As RS_RadarPortFolio.GetSettMasterDetailsRequest) As RS_RadarPortFolio.GetSettMasterDetailsResponse
        
        ''' <summary>
        ''' This fault Action joins to .../GetSettlementMasterDetailsServiceFaultFault, which is
        ''' distinct from the GetSettMasterDetails fault above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetails", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementMasterDetailsService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementMasterDetails(ByVal request As RS_RadarPortFolio.GetSettlementMasterDetailsRequest) As RS_RadarPortFolio.GetSettlementMasterDetailsResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetUnsettleTrnByPayDateandProductTypeResponse and the fault is
        ''' .../GetUnsettleTrnByPayDateandProductTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductTypeRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateandProductTypeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleTrnByPayDateandProductType(ByVal request As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeRequest) As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeResponse
        
        ''' <summary>
        ''' The Action, reply and fault strings are each broken at a different point. Joined, they
        ''' are .../GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag, the same with Response
        ''' appended, and the same with ServiceFaultFault appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTF"& _ 
            "lag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFl"& _ 
            "agResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUnsettleTrnByPayDateProdtypeFundS"& _ 
            "tockCPCodeUTFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag(ByVal request As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagRequest) As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetUnReversedTrnByTradeDateandProductTypeResponse and the fault
        ''' is .../GetUnReversedTrnByTradeDateandProductTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProductType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProductT"& _ 
            "ypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetUnReversedTrnByTradeDateandProduc"& _ 
            "tTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetUnReversedTrnByTradeDateandProductType(ByVal request As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeRequest) As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeResponse
        
        ''' <summary>
        ''' The strings are unbroken, so GetTranByEventIDServiceFaultFault can be found by search.
        ''' GetTranByEventID, GetTranByEInvoiceCode and GetTranByTradeDate share the GetTranBy
        ''' prefix but are three separate Actions. Choosing the lookup key means choosing the
        ''' method, since no single operation here accepts several kinds of key. A server error
        ''' arrives as FaultException(Of ServiceFault). The caller gets a response object only when
        ''' the service answers normally.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEventID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEventIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByEventID(ByVal request As RS_RadarPortFolio.GetTranByEventIDRequest) As RS_RadarPortFolio.GetTranByEventIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetTranByEInvoiceCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEInvoiceCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranByEInvoiceCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranByEInvoiceCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByEInvoiceCode(ByVal request As RS_RadarPortFolio.GetTranByEInvoiceCodeRequest) As RS_RadarPortFolio.GetTranByEInvoiceCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../DeleteEInvoiceCPByCPCodeServiceFaultFault. After a timeout
        ''' the caller cannot tell from this call whether the delete took effect.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/DeleteEInvoiceCPByCPCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/DeleteEInvoiceCPByCPCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/DeleteEInvoiceCPByCPCodeServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteEInvoiceCPByCPCode(ByVal request As RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeRequest) As RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeResponse
        
        ''' <summary>
        ''' All three strings are unbroken. GetEInvoiceCP and GetEInvoiceCPByCPCode are separate
        ''' Actions, and the ByCPCode variant's fault Action breaks mid-word while this one does
        ''' not. A search for GetEInvoiceCPServiceFaultFault finds only this operation's fault
        ''' Action. It also finds nothing in the ByCPCode lines, because the CPByCPCode text sits
        ''' between GetEInvoiceCP and the fault suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCP", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetEInvoiceCPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEInvoiceCP(ByVal request As RS_RadarPortFolio.GetEInvoiceCPRequest) As RS_RadarPortFolio.GetEInvoiceCPResponse
        
        ''' <summary>
        ''' The strings are unbroken, so GetSettBySettIDServiceFaultFault is searchable.
        ''' GetSettBySettID and GetSettByAccDate differ only in the lookup key named at the end.
        ''' Each is still dispatched on its own Action with its own request type, so the key kind
        ''' cannot be switched at run time through one method. Passing a request built for one to
        ''' the other does not compile, because the parameter types differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettBySettID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettBySettIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettBySettIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettBySettID(ByVal request As RS_RadarPortFolio.GetSettBySettIDRequest) As RS_RadarPortFolio.GetSettBySettIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetTranByTradeDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetTranByTradeDateServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTranByTradeDate(ByVal request As RS_RadarPortFolio.GetTranByTradeDateRequest) As RS_RadarPortFolio.GetTranByTradeDateResponse
        
        ''' <summary>
        ''' The strings are unbroken. GetSettByAccDate and GetsettleTrnByAccDate, further down, both
        ''' end in ByAccDate but differ in the middle and in the case of the s. They are separate
        ''' Actions, so a call to one never runs the other's server handler. Which of the two a
        ''' caller needs depends on the response type each declares, not on the shared suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettByAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettByAccDate(ByVal request As RS_RadarPortFolio.GetSettByAccDateRequest) As RS_RadarPortFolio.GetSettByAccDateResponse
        
        ''' <summary>
        ''' UpdateTranReverse, UpdateSettReverse, TranReverse, SettReverse, CouponCapitaliseReverse,
        ''' ReverseFacility, ReverseIRSEvent and ReverseFWDEvent are all separate Actions. Picking
        ''' one never runs another. This fault Action joins to
        ''' .../UpdateTranReverseServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranReverseServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTranReverse(ByVal request As RS_RadarPortFolio.UpdateTranReverseRequest) As RS_RadarPortFolio.UpdateTranReverseResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateSettReverseServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettReverseServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettReverse(ByVal request As RS_RadarPortFolio.UpdateSettReverseRequest) As RS_RadarPortFolio.UpdateSettReverseResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateTranPayDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateTranPayDateServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateTranPayDate(ByVal request As RS_RadarPortFolio.UpdateTranPayDateRequest) As RS_RadarPortFolio.UpdateTranPayDateResponse
        
        ''' <summary>
        ''' Joined, the reply is .../UpdateSettlementTrnBySettleIDForCshMaturityResponse and the
        ''' fault is .../UpdateSettlementTrnBySettleIDForCshMaturityServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshMaturity", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshMatur"& _ 
            "ityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnBySettleIDForCshM"& _ 
            "aturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnBySettleIDForCshMaturity(ByVal request As RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityRequest) As RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetSettlementViewServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementView", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementView(ByVal request As RS_RadarPortFolio.GetSettlementViewRequest) As RS_RadarPortFolio.GetSettlementViewResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetSettlementViewbyTrnCodeServiceFaultFault. The
        ''' lower-case by is part of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetSettlementViewbyTrnCodeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementViewbyTrnCode(ByVal request As RS_RadarPortFolio.GetSettlementViewbyTrnCodeRequest) As RS_RadarPortFolio.GetSettlementViewbyTrnCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateSettlementTrnbyTrnIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettlementTrnbyTrnIDService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnbyTrnID(ByVal request As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDRequest) As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so TranReverseServiceFaultFault can be found by search.
        ''' TranReverse and UpdateTranReverse take different request types and reach different
        ''' server handlers. Swapping one call for the other means rebuilding the request as well as
        ''' renaming the call. A timeout here leaves the caller unable to tell from this call
        ''' whether the reversal was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/TranReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/TranReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/TranReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TranReverse(ByVal request As RS_RadarPortFolio.TranReverseRequest) As RS_RadarPortFolio.TranReverseResponse
        
        ''' <summary>
        ''' The fault Action joins to .../CouponCapitaliseReverseServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CouponCapitaliseReverseServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CouponCapitaliseReverse(ByVal request As RS_RadarPortFolio.CouponCapitaliseReverseRequest) As RS_RadarPortFolio.CouponCapitaliseReverseResponse
        
        ''' <summary>
        ''' The strings are unbroken. The ServiceContract attribute sets no SessionMode, so any link
        ''' between this call and a later CommitTran has to travel in the request and response
        ''' bodies. The channel itself holds no state declared for that purpose. If the caller keeps
        ''' such a link, it must keep it for as long as the later call may be made, including across
        ''' a channel rebuilt after a timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddAcc", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddAcc(ByVal request As RS_RadarPortFolio.AddAccRequest) As RS_RadarPortFolio.AddAccResponse
        
        ''' <summary>
        ''' The strings are unbroken, so CommitTranServiceFaultFault can be found by search. To WCF,
        ''' CommitTran is dispatched on its Action like any other operation. The channel gives it no
        ''' special handling, it does not commit or roll back any transaction on the client side,
        ''' and it is bound to no earlier call by the channel. A FaultException(Of ServiceFault)
        ''' here means the service reported an error for this call only. Work done by earlier
        ''' separate calls is not undone by that fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CommitTran", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CommitTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CommitTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CommitTran(ByVal request As RS_RadarPortFolio.CommitTranRequest) As RS_RadarPortFolio.CommitTranResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetBonusFreezeTrnByMasterIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByMasterIDServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnByMasterID(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDRequest) As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetBonusFreezeTrnByqFreezeIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetBonusFreezeTrnByqFreezeIDServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBonusFreezeTrnByqFreezeID(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDRequest) As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AddNewBonusFreezeTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddNewBonusFreezeTrnServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewBonusFreezeTrn(ByVal request As RS_RadarPortFolio.AddNewBonusFreezeTrnRequest) As RS_RadarPortFolio.AddNewBonusFreezeTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetAllTrnByCommonCriteriaServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteria", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteriaResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetAllTrnByCommonCriteriaService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllTrnByCommonCriteria(ByVal request As RS_RadarPortFolio.GetAllTrnByCommonCriteriaRequest) As RS_RadarPortFolio.GetAllTrnByCommonCriteriaResponse
        
        ''' <summary>
        ''' The leading lower-case p belongs to the Action. The fault Action joins to
        ''' .../pPriceChangeCheckServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheck", ReplyAction:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/pPriceChangeCheckServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pPriceChangeCheck(ByVal request As RS_RadarPortFolio.pPriceChangeCheckRequest) As RS_RadarPortFolio.pPriceChangeCheckResponse
        
        ''' <summary>
        ''' The fault Action joins to .../pGetLimitPercentageServiceFaultFault, with the lower-case
        ''' p kept.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentage", ReplyAction:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/pGetLimitPercentageServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function pGetLimitPercentage(ByVal request As RS_RadarPortFolio.pGetLimitPercentageRequest) As RS_RadarPortFolio.pGetLimitPercentageResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetPriceChangeLimitByCorpEvtTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtType", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetPriceChangeLimitByCorpEvtTypeSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceChangeLimitByCorpEvtType(ByVal request As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeRequest) As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeResponse
        
        ''' <summary>
        ''' The strings are unbroken. AddPositionTrn and AddPositionMstHst share the AddPosition
        ''' prefix but are separate Actions with separate request types. Adding to one does not add
        ''' to the other through anything declared in this contract. A timeout leaves the result
        ''' unknown, and resending builds a new, identical-looking message, so any duplicate check
        ''' has to happen on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AddPositionTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AddPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AddPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPositionTrn(ByVal request As RS_RadarPortFolio.AddPositionTrnRequest) As RS_RadarPortFolio.AddPositionTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetCshTranLookUpServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUp", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetCshTranLookUpServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCshTranLookUp(ByVal request As RS_RadarPortFolio.GetCshTranLookUpRequest) As RS_RadarPortFolio.GetCshTranLookUpResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so CheckExtUploadServiceFaultFault can be found by
        ''' search. This operation is declared exactly like the operations that write:
        ''' request-reply, the same ServiceFault contract, and no marker that would make it
        ''' read-only. Nothing in the contract prevents the server from changing state when it runs.
        ''' A caller cannot tell from the declaration alone whether repeating the call is harmless.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/CheckExtUpload", ReplyAction:="http://tempuri.org/IRadarPortFolioService/CheckExtUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/CheckExtUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CheckExtUpload(ByVal request As RS_RadarPortFolio.CheckExtUploadRequest) As RS_RadarPortFolio.CheckExtUploadResponse
        
        ''' <summary>
        ''' The strings are unbroken. The capital B in DashBoard is part of the Action, so a server
        ''' operation named with a lower-case b would not match. Everything the caller receives
        ''' comes back in GetDashBoardInfoResponse as XmlSerializer reads it. Members of that type
        ''' that the server does not send keep their default values, such as Nothing for strings and
        ''' zero for numbers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDashBoardInfoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDashBoardInfo(ByVal request As RS_RadarPortFolio.GetDashBoardInfoRequest) As RS_RadarPortFolio.GetDashBoardInfoResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateMstLCDNCDByStockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateMstLCDNCDByStockServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateMstLCDNCDByStock(ByVal request As RS_RadarPortFolio.UpdateMstLCDNCDByStockRequest) As RS_RadarPortFolio.UpdateMstLCDNCDByStockResponse
        
        ''' <summary>
        ''' The Action keeps the lower-case s in Getsettle. Action matching is an exact,
        ''' case-sensitive string comparison, so normalising the spelling on either side breaks
        ''' dispatch. The fault Action joins to .../GetsettleTrnByAccDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetsettleTrnByAccDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetsettleTrnByAccDate(ByVal request As RS_RadarPortFolio.GetsettleTrnByAccDateRequest) As RS_RadarPortFolio.GetsettleTrnByAccDateResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateSettleTranByDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateSettleTranByDateServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettleTranByDate(ByVal request As RS_RadarPortFolio.UpdateSettleTranByDateRequest) As RS_RadarPortFolio.UpdateSettleTranByDateResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so PerfAttrProcessServiceFaultFault can be found by
        ''' search. The call is request-reply, so the method returns only after the service has
        ''' answered or faulted, however long the server-side processing takes. If that processing
        ''' outlasts the binding's send timeout, the caller gets a TimeoutException while the
        ''' service may still finish. The caller then has no reply to show the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcess", ReplyAction:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/PerfAttrProcessServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PerfAttrProcess(ByVal request As RS_RadarPortFolio.PerfAttrProcessRequest) As RS_RadarPortFolio.PerfAttrProcessResponse
        
        ''' <summary>
        ''' The strings are unbroken. GetIRSCashFlow and IRSCshFlow, further down, use different
        ''' spellings of cash flow and are separate Actions with separate request and response
        ''' types. Calling one never reaches the other's handler, and a search for either spelling
        ''' misses the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlow", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetIRSCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIRSCashFlow(ByVal request As RS_RadarPortFolio.GetIRSCashFlowRequest) As RS_RadarPortFolio.GetIRSCashFlowResponse
        
        ''' <summary>
        ''' The strings are unbroken, so SettReverseServiceFaultFault can be found by search.
        ''' SettReverse and UpdateSettReverse take different request types and reach different
        ''' server handlers, in the same way that TranReverse and UpdateTranReverse do. The error
        ''' path is the same ServiceFault detail that every operation here declares. A caller can
        ''' handle faults from all of these calls with one catch of FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/SettReverse", ReplyAction:="http://tempuri.org/IRadarPortFolioService/SettReverseResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/SettReverseServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SettReverse(ByVal request As RS_RadarPortFolio.SettReverseRequest) As RS_RadarPortFolio.SettReverseResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateHstStockCodeServiceFaultFault. UpdateStockCode below
        ''' is a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateHstStockCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHstStockCode(ByVal request As RS_RadarPortFolio.UpdateHstStockCodeRequest) As RS_RadarPortFolio.UpdateHstStockCodeResponse
        
        ''' <summary>
        ''' Joined, the reply is .../UpdateBndTrnNCDduringSecurityChangeResponse and the fault is
        ''' .../UpdateBndTrnNCDduringSecurityChangeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChange", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChangeRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateBndTrnNCDduringSecurityChange"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBndTrnNCDduringSecurityChange(ByVal request As RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeRequest) As RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetLorvoVexPositionTrnByStockCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnByStockCodeServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnByStockCode(ByVal request As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeRequest) As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetDataByStockCodeWithdrawalFlagServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlag", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetDataByStockCodeWithdrawalFlagSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByStockCodeWithdrawalFlag(ByVal request As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagRequest) As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagResponse
        
        ''' <summary>
        ''' Joined, the reply is .../GetLorvoVexPositionTrnCPListByTradeDateResponse and the fault is
        ''' .../GetLorvoVexPositionTrnCPListByTradeDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDate", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDateRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetLorvoVexPositionTrnCPListByTradeDate"& _ 
            "ServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexPositionTrnCPListByTradeDate(ByVal request As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateRequest) As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateResponse
        
        ''' <summary>
        ''' All three strings are unbroken. UpdateStockCode, UpdateHstStockCode and
        ''' UpdateBndTrnNCDduringSecurityChange are separate Actions. A change that has to reach
        ''' more than one of them takes separate calls. If a later call faults, the earlier ones
        ''' stay applied, and the order and any undo are left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateStockCode", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateStockCode(ByVal request As RS_RadarPortFolio.UpdateStockCodeRequest) As RS_RadarPortFolio.UpdateStockCodeResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateaaDORDAVIOSqlEnqCalsavoServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavo", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateaaDORDAVIOSqlEnqCalsavoServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOSqlEnqCalsavo(ByVal request As RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoRequest) As RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetaaDORDAVIOSqlEnqCalsavoByIDServiceFaultFault.
        ''' GetaaDORDAVIOEnquiryCalsavoByID below differs in the middle word and is a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOSqlEnqCalsavoByIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOSqlEnqCalsavoByID(ByVal request As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDRequest) As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetaaDORDAVIOEnquiryCalsavoByIDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByID", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetaaDORDAVIOEnquiryCalsavoByIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOEnquiryCalsavoByID(ByVal request As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDRequest) As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDResponse
        
        ''' <summary>
        ''' The fault Action joins to .../AssignIRSVetoandLimitTableServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTable", ReplyAction:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/AssignIRSVetoandLimitTableService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AssignIRSVetoandLimitTable(ByVal request As RS_RadarPortFolio.AssignIRSVetoandLimitTableRequest) As RS_RadarPortFolio.AssignIRSVetoandLimitTableResponse
        
        ''' <summary>
        ''' The fault Action joins to .../LoadIRSHoldingbyStockServiceFaultFault.
        ''' LoadIRSHoldingbyFundNStock below is its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyStockServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadIRSHoldingbyStock(ByVal request As RS_RadarPortFolio.LoadIRSHoldingbyStockRequest) As RS_RadarPortFolio.LoadIRSHoldingbyStockResponse
        
        ''' <summary>
        ''' The strings are unbroken, so IRSDTwithLimitServiceFaultFault can be found by search. The
        ''' lower-case with is part of the Action, and Action matching compares the text exactly.
        ''' The server must expose an operation whose Action reads exactly IRSDTwithLimit after the
        ''' contract prefix. AssignIRSVetoandLimitTable, earlier, is a separate Action even though
        ''' both names mention a limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimit", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSDTwithLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSDTwithLimit(ByVal request As RS_RadarPortFolio.IRSDTwithLimitRequest) As RS_RadarPortFolio.IRSDTwithLimitResponse
        
        ''' <summary>
        ''' All three strings are unbroken. GetIRSTrnListing and GetFWDTrnListing follow the same
        ''' naming pattern but are separate Actions with their own request and response types. Code
        ''' that handles both has to call each method separately and cannot share one request object
        ''' between them. An empty listing is whatever the response type holds when the service
        ''' returns no entries, which XmlSerializer may give as Nothing rather than an empty array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetIRSTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetIRSTrnListing(ByVal request As RS_RadarPortFolio.GetIRSTrnListingRequest) As RS_RadarPortFolio.GetIRSTrnListingResponse
        
        ''' <summary>
        ''' The strings are unbroken, so ReverseIRSEventServiceFaultFault can be found by search.
        ''' ReverseIRSEvent and ReverseFWDEvent are separate Actions, so the server handler is
        ''' chosen by which method is called, never by a field inside the request. After a timeout,
        ''' a resent request is a new message to the service. Whether it reverses twice is up to the
        ''' server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEvent", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseIRSEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseIRSEvent(ByVal request As RS_RadarPortFolio.ReverseIRSEventRequest) As RS_RadarPortFolio.ReverseIRSEventResponse
        
        ''' <summary>
        ''' All three strings are unbroken. IRSInterest, IRSFixing and IRSCshFlow share the IRS
        ''' prefix, but each is its own Action with its own request and response types. Nothing in
        ''' the contract fixes an order among them or shares state between their calls. A caller
        ''' that needs them in sequence must run them in that order itself and pass data forward
        ''' through the requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSInterest", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSInterestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSInterestServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSInterest(ByVal request As RS_RadarPortFolio.IRSInterestRequest) As RS_RadarPortFolio.IRSInterestResponse
        
        ''' <summary>
        ''' The fault Action joins to .../LoadIRSHoldingbyFundNStockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadIRSHoldingbyFundNStockService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadIRSHoldingbyFundNStock(ByVal request As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockRequest) As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' The strings are unbroken, so IRSFixingServiceFaultFault can be found by search. The
        ''' Action is built from the contract namespace, the interface name and IRSFixing. Changing
        ''' ConfigurationName, which only links the contract to client configuration, does not
        ''' change this Action. Changing the namespace or contract name in the Action strings
        ''' without the server doing the same makes the service reject the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSFixing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSFixingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSFixingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSFixing(ByVal request As RS_RadarPortFolio.IRSFixingRequest) As RS_RadarPortFolio.IRSFixingResponse
        
        ''' <summary>
        ''' The fault Action joins to .../LoadFWDHoldingbyFundNStockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStock", ReplyAction:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/LoadFWDHoldingbyFundNStockServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadFWDHoldingbyFundNStock(ByVal request As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockRequest) As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockResponse
        
        ''' <summary>
        ''' All three strings are unbroken. GetFWDTrnListing pairs with LoadFWDHoldingbyFundNStock
        ''' and ReverseFWDEvent only by name. They are three separate Actions, and none of them
        ''' passes state to the next through the channel. A FaultException(Of ServiceFault) from a
        ''' listing call leaves the channel usable, so the caller can retry with a changed request
        ''' on the same channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListing", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetFWDTrnListingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFWDTrnListing(ByVal request As RS_RadarPortFolio.GetFWDTrnListingRequest) As RS_RadarPortFolio.GetFWDTrnListingResponse
        
        ''' <summary>
        ''' The strings are unbroken, so ReverseFWDEventServiceFaultFault can be found by search.
        ''' Like ReverseIRSEvent, this operation returns only after the service replies. A returned
        ''' ReverseFWDEventResponse means the service answered without a declared fault. A
        ''' TimeoutException leaves the outcome unknown, and the channel may need to be aborted and
        ''' rebuilt before another call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEvent", ReplyAction:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/ReverseFWDEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseFWDEvent(ByVal request As RS_RadarPortFolio.ReverseFWDEventRequest) As RS_RadarPortFolio.ReverseFWDEventResponse
        
        ''' <summary>
        ''' All three strings are unbroken. IRSCshFlow uses the shortened Csh spelling, which is
        ''' part of the Action, while GetIRSCashFlow spells the word out and reaches a different
        ''' handler. Renaming either to match the other would break dispatch unless the server
        ''' changed in the same way. The two share no request or response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/IRSCshFlow", ReplyAction:="http://tempuri.org/IRadarPortFolioService/IRSCshFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/IRSCshFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSCshFlow(ByVal request As RS_RadarPortFolio.IRSCshFlowRequest) As RS_RadarPortFolio.IRSCshFlowResponse
        
        ''' <summary>
        ''' The fault Action joins to .../UpdateInvEventTrnServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrn", ReplyAction:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/UpdateInvEventTrnServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInvEventTrn(ByVal request As RS_RadarPortFolio.UpdateInvEventTrnRequest) As RS_RadarPortFolio.UpdateInvEventTrnResponse
        
        ''' <summary>
        ''' The fault Action joins to .../GetInvEvtGrpIDLookupServiceFaultFault. GetInvEvtGrpRec
        ''' below is a separate Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookup", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpIDLookupServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvEvtGrpIDLookup(ByVal request As RS_RadarPortFolio.GetInvEvtGrpIDLookupRequest) As RS_RadarPortFolio.GetInvEvtGrpIDLookupResponse
        
        ''' <summary>
        ''' All three strings are unbroken, so GetInvEvtGrpRecServiceFaultFault can be found by
        ''' search. GetInvEvtGrpRec and GetInvEvtGrpIDLookup are separate Actions with separate
        ''' response types. A new operation added to this interface needs its own Action and a
        ''' matching server operation. Until the server has one, calling the new method sends a
        ''' message whose Action the service does not recognise, and the caller gets a fault or
        ''' communication error, not FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRec", ReplyAction:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRecResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IRadarPortFolioService/GetInvEvtGrpRecServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInvEvtGrpRec(ByVal request As RS_RadarPortFolio.GetInvEvtGrpRecRequest) As RS_RadarPortFolio.GetInvEvtGrpRecResponse
        
    End Interface
    
End Namespace
