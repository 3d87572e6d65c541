' Declares the client-side SOAP contract for a remote derivative-security service, which is used
' through the Windows Communication Foundation (WCF). Every operation takes one request message
' and returns one response message. Each message is serialized with XmlSerializer rather than
' DataContractSerializer. Failures arrive as a typed ServiceFault. The interface holds no state
' and needs no call order; a channel or client proxy built on it forwards each call to the
' endpoint whose configured contract name matches. Option Strict Off lets this file use implicit
' narrowing conversions and late binding without compile errors.
Option Strict Off
Option Explicit On


Namespace RenvaNor
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract setting in the application config
    ''' must use to bind to this interface, so renaming the namespace or interface breaks that link
    ''' unless the config changes too. The GeneratedCodeAttribute marks the type as produced by a
    ''' System.ServiceModel tool.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RenvaNor.ISDFDerService")>  _
    Public Interface ISDFDerService
        
        ''' <summary>
        ''' The Action and ReplyAction strings are the SOAP headers that the service dispatches on
        ''' and the client expects back; if either differs from the server's contract, the call
        ''' fails instead of reaching the operation. The FaultContract lets a server-side
        ''' ServiceFault reach the caller as FaultException(Of ServiceFault) rather than a generic
        ''' fault, and its namespace must equal the one the service serializes the fault under.
        ''' SupportFaults:=true makes XmlSerializer handle that fault detail too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/AddDerSecurity", ReplyAction:="http://tempuri.org/ISDFDerService/AddDerSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/AddDerSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddDerSecurity(ByVal request As AddDerSecurityRequest) As AddDerSecurityResponse
        
        ''' <summary>
        ''' The single request-wrapper parameter and response-wrapper return follow the
        ''' message-contract style shared by every operation here. Callers build a
        ''' GetDerSecuritysRequest and read the results out of the returned response object, not
        ''' from a plain return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecuritys", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecuritys(ByVal request As GetDerSecuritysRequest) As GetDerSecuritysResponse
        
        ''' <summary>
        ''' This is a synchronous contract, so the calling thread waits until the reply arrives, a
        ''' fault is thrown, or the binding's send timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCode(ByVal request As GetDerSecurityByStockCodeRequest) As GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' It sits alongside GetDerSecurityByStockCode but is a separate contract operation with
        ''' its own request and response types and its own Action. A caller cannot substitute one
        ''' request type for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeView", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCodeView(ByVal request As GetDerSecurityByStockCodeViewRequest) As GetDerSecurityByStockCodeViewResponse
        
        ''' <summary>
        ''' Whatever the service does with the request, the client only learns the outcome from the
        ''' response message or a ServiceFault. Nothing in this interface retries or rolls back a
        ''' failed call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurity", ReplyAction:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateDerivativeSecurity(ByVal request As CreateDerivativeSecurityRequest) As CreateDerivativeSecurityResponse
        
        ''' <summary>
        ''' Like the others, its fault is declared under the same ServiceFault name and namespace.
        ''' One catch block for FaultException(Of ServiceFault) therefore covers faults from any
        ''' operation on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerType", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerType(ByVal request As GetDerTypeRequest) As GetDerTypeResponse
        
        ''' <summary>
        ''' The request type carries the lookup input and the response type carries the result.
        ''' Their XML shape is fixed by those classes under XmlSerializer rules, not by this
        ''' declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHedgeCurrByFundCode(ByVal request As GetHedgeCurrByFundCodeRequest) As GetHedgeCurrByFundCodeResponse
        
        ''' <summary>
        ''' The operation name is used exactly as it stands in the Action strings. Renaming the
        ''' method here without matching the service would break dispatch, because the default
        ''' Action is not used when one is given explicitly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDerCurHedgeRatioCalsavo(ByVal request As UpdateaaDerCurHedgeRatioCalsavoRequest) As UpdateaaDerCurHedgeRatioCalsavoResponse
        
        ''' <summary>
        ''' It is a deletion request sent over SOAP. Because the contract is request-reply, the
        ''' caller still receives a response message, or a ServiceFault, confirming the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrency", ReplyAction:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteDataByFundByCurrency(ByVal request As DeleteDataByFundByCurrencyRequest) As DeleteDataByFundByCurrencyResponse
        
        ''' <summary>
        ''' All lookup inputs travel inside the one request object. Adding a criterion means
        ''' changing that message type, and the service must agree on it, not on the method
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSource", ReplyAction:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByValDateAndCurrencyPairAndSource(ByVal request As GetDataByValDateAndCurrencyPairAndSourceRequest) As GetDataByValDateAndCurrencyPairAndSourceResponse
        
        ''' <summary>
        ''' Its Action, ReplyAction and fault Action all derive from the same operation name. Those
        ''' three strings have to be kept consistent with each other and with the server whenever
        ''' the operation changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHst", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOFwdCurveHst(ByVal request As UpdateaaDORDAVIOFwdCurveHstRequest) As UpdateaaDORDAVIOFwdCurveHstResponse
        
        ''' <summary>
        ''' The fault Action literal is split over two lines with &amp;, which is concatenated into
        ''' a single constant string at compile time. The value sent and matched is one unbroken
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlying", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlyingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlyingServiceFaultFa"& _
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerEvtMngtByStockCodeNUnderlying(ByVal request As GetDerEvtMngtByStockCodeNUnderlyingRequest) As GetDerEvtMngtByStockCodeNUnderlyingResponse
        
        ''' <summary>
        ''' Its paired read operation is GetDerEvtMngtByStockCodeNUnderlying. The contract itself
        ''' does not enforce calling the read first; any such ordering is up to the caller and the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerEventMngtCalsavo(ByVal request As UpdateDerEventMngtCalsavoRequest) As UpdateDerEventMngtCalsavoResponse
        
        ''' <summary>
        ''' Reads by stock code, with results delivered inside GetDerCpnEvtMngtByStockCodeResponse.
        ''' An empty or missing result is represented however that response class and the service
        ''' define it, not by a fault here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerCpnEvtMngtByStockCode(ByVal request As GetDerCpnEvtMngtByStockCodeRequest) As GetDerCpnEvtMngtByStockCodeResponse
        
        ''' <summary>
        ''' It is the write counterpart of GetDerCpnEvtMngtByStockCode. It follows the same
        ''' synchronous request-reply pattern and ServiceFault handling as every other operation in
        ''' the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerCpnEventMngtCalsavo(ByVal request As UpdateDerCpnEventMngtCalsavoRequest) As UpdateDerCpnEventMngtCalsavoResponse
        
        ''' <summary>
        ''' The stock-code lookup input is sent in the request wrapper, and the reply is
        ''' deserialized by XmlSerializer into GetDerUnderlyingByStockCodeResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerUnderlyingByStockCode(ByVal request As GetDerUnderlyingByStockCodeRequest) As GetDerUnderlyingByStockCodeResponse
        
        ''' <summary>
        ''' This is the last operation in the contract and the write counterpart of
        ''' GetDerUnderlyingByStockCode. Adding further operations needs the same three attributes,
        ''' or the new method loses typed faults or XmlSerializer formatting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerUnderlyingCalsavo(ByVal request As UpdateDerUnderlyingCalsavoRequest) As UpdateDerUnderlyingCalsavoResponse
        
    End Interface
    
End Namespace
