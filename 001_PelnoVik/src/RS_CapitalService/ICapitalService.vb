' Declares a WCF client contract for a remote capital service, and Option Strict and Option
' Explicit make this file reject implicit narrowing conversions, late binding and undeclared
' variables. Each function sends one request wrapper and gets back one response wrapper, routed by
' the SOAP Action URI in its attributes. A channel or proxy built over the interface serializes
' the request with XmlSerializer, sends it under that Action, and expects the matching ReplyAction
' in the answer. A declared service failure arrives as a FaultException(Of ServiceFault) instead
' of a return value. The interface keeps no state and imposes no call order, so each call is an
' independent request-reply exchange.
Option Strict On
Option Explicit On


Namespace RS_CapitalService
    
    ''' <summary>
    ''' ConfigurationName is the key that the client endpoint's contract setting in configuration
    ''' must match. Renaming the interface alone leaves configuration working, but changing this
    ''' string breaks it. The GeneratedCode attribute marks the contract as tool-produced, so the
    ''' Action strings and types are meant to mirror the service's metadata exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CapitalService.ICapitalService")>  _
    Public Interface ICapitalService
        
        ''' <summary>
        ''' The service dispatches on the Action header, so this URI must match the service's string
        ''' character for character, and the reply is checked against ReplyAction. The fault Action
        ''' follows a fixed pattern: the contract path, then the operation name, then ServiceFault,
        ''' then Fault. For this operation that gives the contract path plus
        ''' CurrencyTransactionDriverServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CurrencyTransactionDriver", ReplyAction:="http://tempuri.org/ICapitalService/CurrencyTransactionDriverResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CurrencyTransactionDriverServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CurrencyTransactionDriver(ByVal request As PelnoVik.RS_CapitalService.CurrencyTransactionDriverRequest) As PelnoVik.RS_CapitalService.CurrencyTransactionDriverResponse
        
        ''' <summary>
        ''' SupportFaults:=true makes the ServiceFault detail go through XmlSerializer as well.
        ''' Without it, the fault detail would be read by DataContractSerializer and might not match
        ''' the XML the service writes, so the typed detail could be lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CapitalInjectionDriver", ReplyAction:="http://tempuri.org/ICapitalService/CapitalInjectionDriverResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CapitalInjectionDriverServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CapitalInjectionDriver(ByVal request As PelnoVik.RS_CapitalService.CapitalInjectionDriverRequest) As PelnoVik.RS_CapitalService.CapitalInjectionDriverResponse
        
        ''' <summary>
        ''' Each operation has its own request and response type. A request built for
        ''' CapitalInjectionDriver cannot be passed here even if its fields look alike, because the
        ''' type check rejects it at build time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CapitalInjectionToUOT", ReplyAction:="http://tempuri.org/ICapitalService/CapitalInjectionToUOTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CapitalInjectionToUOTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CapitalInjectionToUOT(ByVal request As PelnoVik.RS_CapitalService.CapitalInjectionToUOTRequest) As PelnoVik.RS_CapitalService.CapitalInjectionToUOTResponse
        
        ''' <summary>
        ''' The fault Name and Namespace must equal the detail element the service writes. The
        ''' namespace here follows the data-contract default form for the FendarenSvc CLR namespace.
        ''' A fault whose detail uses another name or namespace arrives as a general FaultException,
        ''' without a typed ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/RSPToUOT", ReplyAction:="http://tempuri.org/ICapitalService/RSPToUOTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/RSPToUOTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RSPToUOT(ByVal request As PelnoVik.RS_CapitalService.RSPToUOTRequest) As PelnoVik.RS_CapitalService.RSPToUOTResponse
        
        ''' <summary>
        ''' The six GetCYDATRAWithdrawal operations differ only by Action suffix and request type.
        ''' Dispatch matches the whole Action, not a prefix, so ByStatus never receives calls meant
        ''' for ByStatusNNotificationDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatus", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByStatus(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusResponse
        
        ''' <summary>
        ''' When XmlSerializer reads a response, it skips XML elements it does not recognise and
        ''' leaves missing members at their defaults. A mismatch between this contract and the
        ''' service therefore tends to show up as empty or zero values, not as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDate", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByStatusNNotificationDateResponse
        
        ''' <summary>
        ''' The call is synchronous. It blocks the calling thread until the reply, a fault, or the
        ''' binding's send timeout arrives, so slow queries need that timeout sized for them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchID", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchID(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDResponse
        
        ''' <summary>
        ''' A declared fault does not put the channel into the faulted state, so the same proxy can
        ''' be reused after catching FaultException(Of ServiceFault). A communication error or
        ''' timeout does fault it, and the proxy must then be aborted and recreated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatus", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatusServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDNStatusResponse
        
        ''' <summary>
        ''' Every operation declares the same single ServiceFault contract and no other fault type.
        ''' One handler for FaultException(Of ServiceFault) can therefore cover any call here,
        ''' reading the details from its Detail property.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcess", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcessServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDToProcess(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDToProcessResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrency", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrencyServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal request As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest) As PelnoVik.RS_CapitalService.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse
        
        ''' <summary>
        ''' This upload and the Final upload below are linked by name only. Nothing in this contract
        ''' ties the two calls together or requires one to come before the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawal", ReplyAction:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCYDATRAWithdrawal(ByVal request As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalRequest) As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalResponse
        
        ''' <summary>
        ''' This call returns a response wrapper rather than nothing, so even a successful delete
        ''' needs a reply message. If the reply is lost, the caller sees a timeout even though the
        ''' service may already have acted.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawal", ReplyAction:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCYDATRAWithdrawal(ByVal request As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalRequest) As PelnoVik.RS_CapitalService.DeleteCYDATRAWithdrawalResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is set on each operation, not on the interface. An operation added
        ''' without it would fall back to DataContractSerializer while the others keep using
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GenWithdrawalFigure", ReplyAction:="http://tempuri.org/ICapitalService/GenWithdrawalFigureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GenWithdrawalFigureServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenWithdrawalFigure(ByVal request As PelnoVik.RS_CapitalService.GenWithdrawalFigureRequest) As PelnoVik.RS_CapitalService.GenWithdrawalFigureResponse
        
        ''' <summary>
        ''' UploadCYDATRAWithdrawalFinal is a separate operation with its own Action and request type.
        ''' Requests are not interchangeable between the two uploads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinal", ReplyAction:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCYDATRAWithdrawalFinal(ByVal request As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalRequest) As PelnoVik.RS_CapitalService.UploadCYDATRAWithdrawalFinalResponse
        
        ''' <summary>
        ''' Each request type is used by exactly one operation, so the type of the argument alone
        ''' shows which operation a caller meant. Moving these wrapper types out of the
        ''' PelnoVik.RS_CapitalService namespace means updating every signature in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmation", ReplyAction:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CYDATRAWithdrawalBatchConfirmation(ByVal request As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationRequest) As PelnoVik.RS_CapitalService.CYDATRAWithdrawalBatchConfirmationResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UpdateReportDate", ReplyAction:="http://tempuri.org/ICapitalService/UpdateReportDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UpdateReportDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportDate(ByVal request As PelnoVik.RS_CapitalService.UpdateReportDateRequest) As PelnoVik.RS_CapitalService.UpdateReportDateResponse
        
        ''' <summary>
        ''' WithdrawalApproveReject and WithdrawalRequestApproveReject are separate operations, each
        ''' with its own Action and request type. A call built for one is never dispatched to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/WithdrawalApproveReject", ReplyAction:="http://tempuri.org/ICapitalService/WithdrawalApproveRejectResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/WithdrawalApproveRejectServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WithdrawalApproveReject(ByVal request As PelnoVik.RS_CapitalService.WithdrawalApproveRejectRequest) As PelnoVik.RS_CapitalService.WithdrawalApproveRejectResponse
        
        ''' <summary>
        ''' An operation added after this one needs the same three attributes. Its Action,
        ''' ReplyAction and fault Action must follow the pattern of name, name plus Response, and
        ''' name plus ServiceFaultFault. A mismatch only shows at run time, as an
        ''' action-not-supported fault or a rejected reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveReject", ReplyAction:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveRejectResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveRejectServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WithdrawalRequestApproveReject(ByVal request As PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectRequest) As PelnoVik.RS_CapitalService.WithdrawalRequestApproveRejectResponse
        
    End Interface
    
End Namespace
