' Declares the client-side WCF contract for a remote capital service, with one synchronous
' operation per remote call. Each operation takes a single request wrapper and returns its own
' matching response wrapper. A proxy or ChannelFactory built over this interface sends each call
' as a SOAP message, and the Action string on each method, not the method name, selects the
' operation on the server. Every operation uses XmlSerializer for messages and faults and can
' return the same typed ServiceFault. The interface holds no state and enforces no call order, so
' each operation stands alone.
Namespace RS_JALVIVIK
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in configuration must match.
    ''' Renaming the interface leaves it unchanged, but editing this string without updating the
    ''' endpoint configuration means the proxy or ChannelFactory can no longer find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_JALVIVIK.ICapitalService")>  _
    Public Interface ICapitalService
        
        ''' <summary>
        ''' Every operation in this contract follows the same string pattern: ReplyAction is Action
        ''' plus "Response", and the fault Action is Action plus "ServiceFaultFault". For example,
        ''' this operation's fault action ends in "CurrencyTransactionDriverServiceFaultFault". WCF
        ''' routes and matches messages by these strings, so they must equal the server's values
        ''' character for character. SupportFaults:=true makes the ServiceFault detail use
        ''' XmlSerializer as the messages do. Callers read that detail by catching FaultException(Of
        ''' ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CurrencyTransactionDriver", ReplyAction:="http://tempuri.org/ICapitalService/CurrencyTransactionDriverResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CurrencyTransactionDriverServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CurrencyTransactionDriver(ByVal request As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverRequest) As PelnoVik.RS_JALVIVIK.CurrencyTransactionDriverResponse
        
        ''' <summary>
        ''' The request and response wrapper types here are distinct from every other operation's. A
        ''' request built for one operation therefore cannot be passed to another, and a change to
        ''' one wrapper type affects only this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CapitalInjectionDriver", ReplyAction:="http://tempuri.org/ICapitalService/CapitalInjectionDriverResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CapitalInjectionDriverServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CapitalInjectionDriver(ByVal request As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverRequest) As PelnoVik.RS_JALVIVIK.CapitalInjectionDriverResponse
        
        ''' <summary>
        ''' This uses the same Action, ReplyAction and fault pattern as the operations above. Server
        ''' faults arrive as FaultException(Of ServiceFault). Timeouts and transport failures
        ''' surface as other exceptions, so callers need to handle both kinds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CapitalInjectionToUOT", ReplyAction:="http://tempuri.org/ICapitalService/CapitalInjectionToUOTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CapitalInjectionToUOTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CapitalInjectionToUOT(ByVal request As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTRequest) As PelnoVik.RS_JALVIVIK.CapitalInjectionToUOTResponse
        
        ''' <summary>
        ''' The contract attaches no ordering to this call relative to the other capital operations.
        ''' Any required sequence has to be kept by the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/RSPToUOT", ReplyAction:="http://tempuri.org/ICapitalService/RSPToUOTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/RSPToUOTServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RSPToUOT(ByVal request As PelnoVik.RS_JALVIVIK.RSPToUOTRequest) As PelnoVik.RS_JALVIVIK.RSPToUOTResponse
        
        ''' <summary>
        ''' This is the first of several withdrawal query operations. In this contract they differ
        ''' only in their wrapper types and Action strings. The filter each one applies is defined
        ''' by the fields of its request type and by the server, not by anything declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatus", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByStatus(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusResponse
        
        ''' <summary>
        ''' The fault Action is split across two source lines with "&amp; _". The result is still
        ''' one constant string that follows the Action plus "ServiceFaultFault" pattern. When
        ''' editing, the pieces must join with no added spaces, or the fault will no longer match
        ''' the server's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDate", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByStatusNNotificationDateServiceFa"& _ 
            "ultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByStatusNNotificationDate(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByStatusNNotificationDateResponse
        
        ''' <summary>
        ''' This has the same single-line form as the CurrencyTransactionDriver operation. Its
        ''' wrapper types carry whatever identifies the batch, and the contract adds no validation
        ''' of that value before sending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchID", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchID(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDResponse
        
        ''' <summary>
        ''' The fault Action is again concatenated across lines. Joined together, the pieces read as
        ''' this operation's Action followed by "ServiceFaultFault", the same as the unsplit
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatus", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDNStatusServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDNStatus(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDNStatusResponse
        
        ''' <summary>
        ''' This one also splits its fault Action across lines. Only the joined value matters to
        ''' WCF, so the break position can move as long as the characters stay the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcess", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcessResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDToProcessServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDToProcess(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDToProcessResponse
        
        ''' <summary>
        ''' Both the ReplyAction and the fault Action are concatenated here. The ReplyAction joins
        ''' to this Action plus "Response", and the fault Action joins to this Action plus
        ''' "ServiceFaultFault". A typo in either part would stop replies or faults from matching
        ''' this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrency", ReplyAction:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrencyRespo"& _ 
            "nse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GetCYDATRAWithdrawalByBatchIDStatusCurrencyServiceF"& _ 
            "aultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCYDATRAWithdrawalByBatchIDStatusCurrency(ByVal request As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyRequest) As PelnoVik.RS_JALVIVIK.GetCYDATRAWithdrawalByBatchIDStatusCurrencyResponse
        
        ''' <summary>
        ''' This operation and UploadCYDATRAWithdrawalFinal each have their own Action and wrapper
        ''' types. Calling one does not invoke the other on the server side of this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawal", ReplyAction:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCYDATRAWithdrawal(ByVal request As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalRequest) As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalResponse
        
        ''' <summary>
        ''' Deletion goes through the same request/response wrapper pattern as the queries. Nothing
        ''' in this contract confirms what was removed, so any result the server reports has to come
        ''' back in the response wrapper's fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawal", ReplyAction:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/DeleteCYDATRAWithdrawalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteCYDATRAWithdrawal(ByVal request As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalRequest) As PelnoVik.RS_JALVIVIK.DeleteCYDATRAWithdrawalResponse
        
        ''' <summary>
        ''' This call's request and response wrappers are its own. Whatever figures it produces
        ''' return only in the response wrapper and are not shared with other operations through
        ''' this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/GenWithdrawalFigure", ReplyAction:="http://tempuri.org/ICapitalService/GenWithdrawalFigureResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/GenWithdrawalFigureServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenWithdrawalFigure(ByVal request As PelnoVik.RS_JALVIVIK.GenWithdrawalFigureRequest) As PelnoVik.RS_JALVIVIK.GenWithdrawalFigureResponse
        
        ''' <summary>
        ''' This operation's wrapper types differ from UploadCYDATRAWithdrawal's. Switching a caller
        ''' from one upload to the other means building the other request type and reading the other
        ''' response type, not just changing the method call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinal", ReplyAction:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UploadCYDATRAWithdrawalFinalServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCYDATRAWithdrawalFinal(ByVal request As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalRequest) As PelnoVik.RS_JALVIVIK.UploadCYDATRAWithdrawalFinalResponse
        
        ''' <summary>
        ''' Batch confirmation is a separate Action with its own fault action ending in
        ''' "CYDATRAWithdrawalBatchConfirmationServiceFaultFault". It is not implied by any upload
        ''' or query call in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmation", ReplyAction:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/CYDATRAWithdrawalBatchConfirmationServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CYDATRAWithdrawalBatchConfirmation(ByVal request As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationRequest) As PelnoVik.RS_JALVIVIK.CYDATRAWithdrawalBatchConfirmationResponse
        
        ''' <summary>
        ''' This call follows the same single-request, single-response form. The report date travels
        ''' in the request wrapper, and its formatting on the wire is decided by XmlSerializer from
        ''' that type's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/UpdateReportDate", ReplyAction:="http://tempuri.org/ICapitalService/UpdateReportDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/UpdateReportDateServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateReportDate(ByVal request As PelnoVik.RS_JALVIVIK.UpdateReportDateRequest) As PelnoVik.RS_JALVIVIK.UpdateReportDateResponse
        
        ''' <summary>
        ''' This operation and WithdrawalRequestApproveReject below have separate Actions and
        ''' wrapper types. Each call reaches only its own server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/WithdrawalApproveReject", ReplyAction:="http://tempuri.org/ICapitalService/WithdrawalApproveRejectResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/WithdrawalApproveRejectServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WithdrawalApproveReject(ByVal request As PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectRequest) As PelnoVik.RS_JALVIVIK.WithdrawalApproveRejectResponse
        
        ''' <summary>
        ''' This is the last operation in the contract and keeps the same Action, ReplyAction and
        ''' fault pattern. Any new operation added here needs the same three attributes, with
        ''' strings that match the server, to interoperate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveReject", ReplyAction:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveRejectResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ICapitalService/WithdrawalRequestApproveRejectServiceFaultFault", Name:="ServiceFault", Namespace:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function WithdrawalRequestApproveReject(ByVal request As PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectRequest) As PelnoVik.RS_JALVIVIK.WithdrawalRequestApproveRejectResponse
    End Interface
End Namespace
