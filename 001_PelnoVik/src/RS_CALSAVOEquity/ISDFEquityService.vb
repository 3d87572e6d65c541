' Declares the client-side WCF service contract that a proxy or ChannelFactory uses to call a
' remote equity service, with one synchronous operation per remote call. Each operation takes a
' single request wrapper object and returns a matching response wrapper, so arguments and results
' travel inside those message types rather than as separate parameters. Each operation pairs an
' action with a reply action and declares ServiceFault as its typed fault. All of them serialize
' through XmlSerializer with fault support enabled. The interface holds no state and imposes no
' call order. Option Strict forbids implicit narrowing and late binding, and Option Explicit
' requires every variable to be declared.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract setting in the application
    ''' configuration must use to bind to this interface. Renaming the interface alone therefore
    ''' leaves configuration lookup intact, but changing this string does not. The GeneratedCode
    ''' attribute marks the type as produced by System.ServiceModel tooling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFEquityService")>  _
    Public Interface ISDFEquityService
        
        ''' <summary>
        ''' Action and ReplyAction are the SOAP action values WCF puts on the outgoing request and
        ''' pairs with the reply. The request action must match the server's contract exactly, or
        ''' the server answers with an action-not-supported fault. A server fault whose detail is
        ''' ServiceFault, under the declared name and namespace, reaches the caller as
        ''' FaultException(Of ServiceFault) rather than a generic FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurity", ReplyAction:="http://tempuri.org/ISDFEquityService/AddEQTSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/AddEQTSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddEQTSecurity(ByVal request As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityRequest) As PelnoVik.RS_CALSAVOEquity.AddEQTSecurityResponse
        
        ''' <summary>
        ''' Because XmlSerializerFormat is applied, XmlSerializer writes the request and response
        ''' wrappers and everything inside them. Their public read/write members and XML attributes
        ''' decide the wire shape, not DataContract attributes. SupportFaults:=true sends the
        ''' ServiceFault detail through the same serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritys", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecuritys(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecuritysResponse
        
        ''' <summary>
        ''' The stock code lives inside the request wrapper, so this contract does not reject a
        ''' missing or empty value. Any check on it happens on the server, which would report a
        ''' problem through the ServiceFault path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityByStockCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityByStockCodeResponse
        
        ''' <summary>
        ''' The fault action string is split across two lines and joined with &amp;, and the join
        ''' happens at compile time, so the attribute still receives one constant. When editing it,
        ''' keep the joined result identical to the server's fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookup", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeByLookupServiceFaultFault"& _ 
                    "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityListByExchangeByLookup(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeByLookupResponse
        
        ''' <summary>
        ''' This and the ByLookup operation above have distinct actions and distinct wrapper types.
        ''' The server chooses which one to run by the action header, not by the request contents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEqtSecurityListByExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEqtSecurityListByExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetEqtSecurityListByExchangeResponse
        
        ''' <summary>
        ''' Calls are synchronous, so the calling thread blocks until the reply arrives, a fault is
        ''' raised, or the binding's send timeout elapses. An expired timeout surfaces as a
        ''' TimeoutException, and transport failures surface as CommunicationException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDS", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDS(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCDSRequest) As PelnoVik.RS_CALSAVOEquity.GetCDSResponse
        
        ''' <summary>
        ''' The serializer builds response wrappers from the reply body. A member the reply does not
        ''' carry is left at its default, so callers should check reference members for Nothing
        ''' before dereferencing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEquityType", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEquityTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEquityTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEquityType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEquityTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetEquityTypeResponse
        
        ''' <summary>
        ''' Update operations are request/reply like the reads, with no IsOneWay setting. The caller
        ''' learns of completion only through the response or a ServiceFault, and the call does not
        ''' return before the server answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateCDSBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCDSBroker(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCDSBrokerResponse
        
        ''' <summary>
        ''' The method name and the wire action are set independently, because Action and
        ''' ReplyAction are given explicitly. Renaming the VB method does not change what is sent as
        ''' long as these strings stay unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFund", ReplyAction:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetCDSBrokerByCDSCPFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCDSBrokerByCDSCPFund(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundRequest) As PelnoVik.RS_CALSAVOEquity.GetCDSBrokerByCDSCPFundResponse
        
        ''' <summary>
        ''' A server error not declared as ServiceFault reaches the caller as a plain
        ''' FaultException. Catch FaultException(Of ServiceFault) before the broader FaultException,
        ''' otherwise the typed handler is never reached.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFoEqtBrokerPdfServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoEqtBrokerPdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFoEqtBrokerPdfResponse
        
        ''' <summary>
        ''' Deletions use the same request/reply and fault path as reads. The contract carries no
        ''' confirmation beyond what the response wrapper defines.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByFund_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletAllByFund_Exchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeletAllByFund_ExchangeResponse
        
        ''' <summary>
        ''' This has the same shape as the fund variant above, and the server tells the two apart
        ''' only by the action header. Each action string must stay unique within the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_Exchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeletAllByBroker_ExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletAllByBroker_Exchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeletAllByBroker_ExchangeResponse
        
        ''' <summary>
        ''' This is another fault action broken over two lines. The concatenation is a compile-time
        ''' constant, so it is valid inside the attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByCPFundExchangeServiceFaultFault"& _ 
                    "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTBrokerByCPFundExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByCPFundExchangeResponse
        
        ''' <summary>
        ''' Every operation declares its fault with the same ServiceFault type, name and namespace.
        ''' One fault type serves the whole contract, so a change to that type's shape affects all
        ''' of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCode", ReplyAction:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetEQTBrokerByFCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEQTBrokerByFCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetEQTBrokerByFCodeResponse
        
        ''' <summary>
        ''' Here the fault action is split mid-word at the line continuation, and only the joined
        ''' text matters. Reflowing the string must not add spaces or drop characters at the split.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateaaEqtCPExchangeFeeRatePdfServiceFaul"& _ 
                    "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVOEquity.UpdateaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' This operation and the ByCPExchange variant below return distinct response wrapper
        ''' types. Code that handles both must work with each type separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdf", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfServiceFaultFa"& _ 
                    "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaEqtCPExchangeFeeRatePdf(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfRequest) As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfResponse
        
        ''' <summary>
        ''' The fault action is split mid-word again. The joined string follows the same pattern as
        ''' the other operations: the operation's action path followed by the ServiceFault fault
        ''' suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetaaEqtCPExchangeFeeRatePdfByCPExchangeSer"& _ 
                    "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaEqtCPExchangeFeeRatePdfByCPExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeRequest) As PelnoVik.RS_CALSAVOEquity.GetaaEqtCPExchangeFeeRatePdfByCPExchangeResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault action are split across lines here. Both joined
        ''' strings must stay identical to what the server uses for this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchange", ReplyAction:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRes"& _ 
                    "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/DeleteaaEqtCPExchangeFeeRatePdfAllByExcha"& _ 
                    "ngeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteaaEqtCPExchangeFeeRatePdfAllByExchange(ByVal request As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeRequest) As PelnoVik.RS_CALSAVOEquity.DeleteaaEqtCPExchangeFeeRatePdfAllByExchangeResponse
        
        ''' <summary>
        ''' The user ID travels inside the request wrapper, so it is whatever value the caller puts
        ''' there. This contract adds no check on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserID", ReplyAction:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/GetFavBrokerByUserIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFavBrokerByUserID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDRequest) As PelnoVik.RS_CALSAVOEquity.GetFavBrokerByUserIDResponse
        
        ''' <summary>
        ''' Like the rest, this is a synchronous request/reply operation with ServiceFault as its
        ''' only declared fault. Callers handle it with the same timeout, communication and
        ''' typed-fault catches as the other calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFEquityService/UpdateFavBroker", ReplyAction:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFEquityService/UpdateFavBrokerServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFavBroker(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFavBrokerResponse
        
    End Interface
    
End Namespace
