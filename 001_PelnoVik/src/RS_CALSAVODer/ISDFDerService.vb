' Declares the client-side contract that System.ServiceModel uses to call a remote service whose
' operations add, read, create, update and delete records. Each operation takes one request object
' and returns one response object, and the channel matches each call to the server by its Action
' and ReplyAction strings. Every operation uses the XmlSerializer format with fault support and
' declares ServiceFault as its typed fault, so a server error sent as that fault reaches the
' caller as a FaultException of ServiceFault. The interface holds no state and sets no call order;
' a proxy or channel factory built over it carries out the calls, and each call blocks until its
' reply or fault arrives.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_CALSAVODer
    
    ''' <summary>
    ''' ConfigurationName is the key a client endpoint's contract setting in configuration must
    ''' match, so renaming the namespace or interface without changing this string leaves the
    ''' endpoint lookup unchanged, and changing the string alone breaks that lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVODer.ISDFDerService")>  _
    Public Interface ISDFDerService
        
        ''' <summary>
        ''' Every fault Action here follows the pattern of the operation Action plus
        ''' "ServiceFaultFault", and the fault Namespace must equal the namespace the server uses
        ''' for ServiceFault; if either differs, the typed fault is not recognised and arrives as a
        ''' plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/AddDerSecurity", ReplyAction:="http://tempuri.org/ISDFDerService/AddDerSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/AddDerSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddDerSecurity(ByVal request As AddDerSecurityRequest) As AddDerSecurityResponse
        
        ''' <summary>
        ''' The plural spelling in the method name also appears in the Action and ReplyAction
        ''' strings, so those strings must stay exactly as the server publishes them even if the
        ''' method is renamed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecuritys", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecuritysResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecuritysServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecuritys(ByVal request As GetDerSecuritysRequest) As GetDerSecuritysResponse
        
        ''' <summary>
        ''' This lookup and the View variant below both key on a stock code but have distinct
        ''' Actions and distinct request and response types, so on the wire they are separate
        ''' operations and their results cannot be swapped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCode(ByVal request As GetDerSecurityByStockCodeRequest) As GetDerSecurityByStockCodeResponse
        
        ''' <summary>
        ''' Its fault Action ends in "ViewServiceFaultFault", following the same pattern as the
        ''' other operations, so it does not collide with the fault Action of the plain lookup
        ''' above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeView", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerSecurityByStockCodeViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerSecurityByStockCodeView(ByVal request As GetDerSecurityByStockCodeViewRequest) As GetDerSecurityByStockCodeViewResponse
        
        ''' <summary>
        ''' This operation and AddDerSecurity have different Actions and message types; a caller
        ''' must pick one explicitly, since the channel never routes one to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurity", ReplyAction:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/CreateDerivativeSecurityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateDerivativeSecurity(ByVal request As CreateDerivativeSecurityRequest) As CreateDerivativeSecurityResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes the XmlSerializer, not the data contract serializer, read the
        ''' ServiceFault detail, so the fault type must be serializable by the XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerType", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerType(ByVal request As GetDerTypeRequest) As GetDerTypeResponse
        
        ''' <summary>
        ''' The result is carried inside GetHedgeCurrByFundCodeResponse rather than returned
        ''' directly, so callers must unwrap the response object to reach the data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetHedgeCurrByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHedgeCurrByFundCode(ByVal request As GetHedgeCurrByFundCodeRequest) As GetHedgeCurrByFundCodeResponse
        
        ''' <summary>
        ''' The doubled "aa" and the "Calsavo" suffix appear identically in the method name, the
        ''' Action and the fault Action; all three strings must keep that spelling for the server to
        ''' dispatch the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateaaDerCurHedgeRatioCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDerCurHedgeRatioCalsavo(ByVal request As UpdateaaDerCurHedgeRatioCalsavoRequest) As UpdateaaDerCurHedgeRatioCalsavoResponse
        
        ''' <summary>
        ''' A failed delete on the server comes back as a ServiceFault under this operation's own
        ''' fault Action, so callers can catch FaultException of ServiceFault here apart from
        ''' communication errors.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrency", ReplyAction:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/DeleteDataByFundByCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteDataByFundByCurrency(ByVal request As DeleteDataByFundByCurrencyRequest) As DeleteDataByFundByCurrencyResponse
        
        ''' <summary>
        ''' All three selection values travel inside the single request object, so adding a
        ''' criterion means changing that request type on both client and server rather than adding
        ''' a parameter here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSource", ReplyAction:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSourceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDataByValDateAndCurrencyPairAndSourceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByValDateAndCurrencyPairAndSource(ByVal request As GetDataByValDateAndCurrencyPairAndSourceRequest) As GetDataByValDateAndCurrencyPairAndSourceResponse
        
        ''' <summary>
        ''' The mixed-case segment "aaDORDAVIO" is taken as it stands; it must match the server's
        ''' Action character for character, since Action matching is an exact string comparison.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHst", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateaaDORDAVIOFwdCurveHstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateaaDORDAVIOFwdCurveHst(ByVal request As UpdateaaDORDAVIOFwdCurveHstRequest) As UpdateaaDORDAVIOFwdCurveHstResponse
        
        ''' <summary>
        ''' The fault Action is built from two literals joined with "&amp;"; for example
        ''' "...ServiceFa" &amp; "ultFault" yields "...ServiceFaultFault", and any edit that drops
        ''' or adds a character at the join breaks fault recognition.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlying", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlyingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerEvtMngtByStockCodeNUnderlyingServiceFa"& _
                "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerEvtMngtByStockCodeNUnderlying(ByVal request As GetDerEvtMngtByStockCodeNUnderlyingRequest) As GetDerEvtMngtByStockCodeNUnderlyingResponse
        
        ''' <summary>
        ''' An update and its matching read above use separate Actions and message types, so a
        ''' caller that reads, edits and writes back must copy data from the read response into this
        ''' request itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerEventMngtCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerEventMngtCalsavo(ByVal request As UpdateDerEventMngtCalsavoRequest) As UpdateDerEventMngtCalsavoResponse
        
        ''' <summary>
        ''' The joined fault Action here is "...ServiceFaultF" &amp; "ault", which again must
        ''' concatenate to the full "ServiceFaultFault" suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerCpnEvtMngtByStockCodeServiceFaultF"& _
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerCpnEvtMngtByStockCode(ByVal request As GetDerCpnEvtMngtByStockCodeRequest) As GetDerCpnEvtMngtByStockCodeResponse
        
        ''' <summary>
        ''' This fault Action splits at "...ServiceFaultFaul" &amp; "t"; the pieces differ from the
        ''' lines above, but the joined result follows the same pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerCpnEventMngtCalsavoServiceFaultFaul"& _
                "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerCpnEventMngtCalsavo(ByVal request As UpdateDerCpnEventMngtCalsavoRequest) As UpdateDerCpnEventMngtCalsavoResponse
        
        ''' <summary>
        ''' The fault Action joins "...ServiceFaultFa" &amp; "ult"; keep the two literals adjacent
        ''' to the "&amp;" so the compiled string stays intact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCode", ReplyAction:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/GetDerUnderlyingByStockCodeServiceFaultFa"& _
                "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDerUnderlyingByStockCode(ByVal request As GetDerUnderlyingByStockCodeRequest) As GetDerUnderlyingByStockCodeResponse
        
        ''' <summary>
        ''' As the last operation in the contract it follows the same rules as the others, and any
        ''' operation added after it needs its own Action, ReplyAction and ServiceFault fault
        ''' contract to behave like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavo", ReplyAction:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFDerService/UpdateDerUnderlyingCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateDerUnderlyingCalsavo(ByVal request As UpdateDerUnderlyingCalsavoRequest) As UpdateDerUnderlyingCalsavoResponse
        
    End Interface
    
End Namespace
