Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' Regenerating the service reference rewrites this file, so hand edits here do not last.
    ''' ConfigurationName must equal the contract attribute of a client endpoint in the application
    ''' config, or no endpoint can be found for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFEquityService")>  _
    Public Interface ISDFEquityService
        
        ''' <summary>
        ''' The server picks the operation by this Action URI, not by the method name, so Action and
        ''' ReplyAction must stay exactly equal to what the service publishes. XmlSerializerFormat
        ''' moves the message body to XmlSerializer, and SupportFaults:=True makes the fault detail
        ''' use the same serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurity", ReplyAction:="http://tempuri.org/ISDFEquityService/AddEQTSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function AddEQTSecurity(ByVal request As RS_CALSAVORateRef.AddEQTSecurityRequest) As RS_CALSAVORateRef.AddEQTSecurityResponse
        
        ''' <summary>
        ''' Each operation takes one request object and returns one response object, so new inputs
        ''' or outputs belong inside those types rather than in this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritys", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEqtSecuritys(ByVal request As RS_CALSAVORateRef.GetEqtSecuritysRequest) As RS_CALSAVORateRef.GetEqtSecuritysResponse
        
        ''' <summary>
        ''' Each ReplyAction is the Action with "Response" added to its last segment, so
        ''' GetEqtSecurityByStockCode replies under GetEqtSecurityByStockCodeResponse. Each fault
        ''' Action adds "ServiceFaultFault" instead. A new operation should follow the same two
        ''' patterns, so its names line up with the ones the service publishes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEqtSecurityByStockCode(ByVal request As RS_CALSAVORateRef.GetEqtSecurityByStockCodeRequest) As RS_CALSAVORateRef.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The ReplyAction is two string constants joined with &amp; and a line continuation.
        ''' Visual Basic joins them at compile time into one value ending in
        ''' GetEqtSecurityListByExchangeByLookupResponse. An edit to either half, even one stray
        ''' space at the break, changes the whole reply action declared for this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookup", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupResp"& _
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEqtSecurityListByExchangeByLookup(ByVal request As RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupRequest) As RS_CALSAVORateRef.GetEqtSecurityListByExchangeByLookupResponse
        
        ''' <summary>
        ''' This Action differs from the ByLookup operation above only by its ending. The server
        ''' dispatches on the full Action text, so they remain two separate operations with separate
        ''' request and response types. With XmlSerializer, only the public read/write fields and
        ''' properties of those types are written to or read from the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEqtSecurityListByExchange(ByVal request As RS_CALSAVORateRef.GetEqtSecurityListByExchangeRequest) As RS_CALSAVORateRef.GetEqtSecurityListByExchangeResponse
        
        ''' <summary>
        ''' All members here are synchronous Functions with no Begin/End pair or Task-returning
        ''' form. A call therefore blocks the calling thread until the reply arrives, a fault is
        ''' thrown, or the binding's timeout ends the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDS", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCDS(ByVal request As RS_CALSAVORateRef.GetCDSRequest) As RS_CALSAVORateRef.GetCDSResponse
        
        ''' <summary>
        ''' Name and Namespace on the FaultContract together identify the detail element of a fault.
        ''' When they match what the server sends, the caller can catch FaultException(Of
        ''' ServiceFault) and read its Detail. Otherwise only a general fault reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEquityType", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEquityTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEquityTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEquityType(ByVal request As RS_CALSAVORateRef.GetEquityTypeRequest) As RS_CALSAVORateRef.GetEquityTypeResponse
        
        ''' <summary>
        ''' Update calls go over the same request and reply exchange as the reads, so a returned
        ''' response means the server replied, not that a row changed; any outcome detail is in the
        ''' response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateCDSBroker(ByVal request As RS_CALSAVORateRef.UpdateCDSBrokerRequest) As RS_CALSAVORateRef.UpdateCDSBrokerResponse
        
        ''' <summary>
        ''' Each operation carries three attributes, and a new one needs all three. Without
        ''' XmlSerializerFormat, that single operation would fall back to DataContractSerializer.
        ''' Its request and response bodies would then be written and read differently from every
        ''' other call in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFund", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCDSBrokerByCDSCPFund(ByVal request As RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundRequest) As RS_CALSAVORateRef.GetCDSBrokerByCDSCPFundResponse
        
        ''' <summary>
        ''' IsOneWay is not set, so this update is request-reply like the reads. The caller waits
        ''' for either the response object or a fault before continuing. No call in this interface
        ''' returns before the server answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoEqtBrokerPdf(ByVal request As RS_CALSAVORateRef.UpdateFoEqtBrokerPdfRequest) As RS_CALSAVORateRef.UpdateFoEqtBrokerPdfResponse
        
        ''' <summary>
        ''' Keep this Action text exactly as written, spelling included, since it must match the
        ''' server's operation name and not this method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeletAllByFund_Exchange(ByVal request As RS_CALSAVORateRef.DeletAllByFund_ExchangeRequest) As RS_CALSAVORateRef.DeletAllByFund_ExchangeResponse
        
        ''' <summary>
        ''' Same rule as the fund variant: the Action text must stay as the service spells it. A
        ''' delete that fails on the server comes back as a fault, not as an empty response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeletAllByBroker_Exchange(ByVal request As RS_CALSAVORateRef.DeletAllByBroker_ExchangeRequest) As RS_CALSAVORateRef.DeletAllByBroker_ExchangeResponse
        
        ''' <summary>
        ''' Action text is compared exactly, letter case included. "EQT" here and "Eqt" in other
        ''' operations must stay as written even though they look like the same word. Normalising
        ''' the case would make the Action differ from the server's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEQTBrokerByCPFundExchange(ByVal request As RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeRequest) As RS_CALSAVORateRef.GetEQTBrokerByCPFundExchangeResponse
        
        ''' <summary>
        ''' The interface holds no state, and no call depends on another having run first. Any
        ''' ordering, such as reading brokers before updating them, is left to the calling code.
        ''' Whatever identifies a record travels inside the request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetEQTBrokerByFCode(ByVal request As RS_CALSAVORateRef.GetEQTBrokerByFCodeRequest) As RS_CALSAVORateRef.GetEQTBrokerByFCodeResponse
        
        ''' <summary>
        ''' The lowercase "aa" inside this name is part of the Action the server matches on. It also
        ''' appears in the request and response type names, so renaming it in one place but not the
        ''' others breaks either dispatch or compilation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateaaEqtCPExchangeFeeRatePdf(ByVal request As RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfRequest) As RS_CALSAVORateRef.UpdateaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' This operation and the ByCPExchange one below share a prefix but have distinct Actions
        ''' and distinct request and response types. Moving fields between them would change what
        ''' each call sends on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaEqtCPExchangeFeeRatePdf(ByVal request As RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfRequest) As RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' The ReplyAction joins "GetaaEqtCPExchangeFeeRatePdfByCPExchang" and "eResponse" into
        ''' GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse. The split falls inside a word, so the
        ''' ending must be checked as one string when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchang"& _
            "eResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal request As RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest) As RS_CALSAVORateRef.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse
        
        ''' <summary>
        ''' The ReplyAction is split the same way, "DeleteaaEqtCPExchangeFeeRatePdfAllByEx" plus
        ''' "changeResponse", giving DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse. The fault
        ''' Action on the next line is one unbroken literal and has its own exact text to keep.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByEx"& _
            "changeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal request As RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest) As RS_CALSAVORateRef.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse
        
        ''' <summary>
        ''' The fault Namespace on every operation must match the one the service writes into its
        ''' faults; if they differ, the detail is not read as ServiceFault and the caller only sees
        ''' the generic fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserID", ReplyAction:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFavBrokerByUserID(ByVal request As RS_CALSAVORateRef.GetFavBrokerByUserIDRequest) As RS_CALSAVORateRef.GetFavBrokerByUserIDResponse
        
        ''' <summary>
        ''' Like every operation in this contract, this update sends the whole request object and
        ''' waits for the response or a ServiceFault. Any link between it and the user-based read
        ''' above lives in the request and response types, not in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFavBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFavBroker(ByVal request As RS_CALSAVORateRef.UpdateFavBrokerRequest) As RS_CALSAVORateRef.UpdateFavBrokerResponse
        
    End Interface
    
End Namespace
