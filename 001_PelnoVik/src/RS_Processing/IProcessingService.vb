Option Strict On
Option Explicit On


Namespace RS_Processing
    
    ''' <summary>
    ''' This is the contract the client proxy uses for every processing run. ConfigurationName must
    ''' equal the contract attribute of the client endpoint in the application configuration. If the
    ''' two differ, the proxy cannot find its endpoint and fails when it is created, not at compile
    ''' time. No Namespace is set on the contract, so it uses the tempuri.org namespace that also
    ''' prefixes every Action below, and the server contract must use the same one. Every member is
    ''' synchronous and request-reply. Each call holds the calling thread until the server answers
    ''' or the binding's send timeout expires. A run that outlasts the timeout raises
    ''' TimeoutException on the client even though the server may carry on with the work.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Processing.IProcessingService")>  _
    Public Interface IProcessingService
        
        ''' <summary>
        ''' The server dispatches each call on its Action string, so every Action and ReplyAction
        ''' must match the server's text exactly. If one is changed here alone, the server has no
        ''' handler for it and the call fails. The FaultContract Name and Namespace must match the
        ''' detail element the server writes into its fault. Only then is the error raised as
        ''' FaultException(Of ServiceFault) with its fields filled in; otherwise it arrives as a
        ''' plain FaultException with no typed detail. SupportFaults:=True makes XmlSerializer, not
        ''' DataContractSerializer, read that detail, so ServiceFault must be a type XmlSerializer
        ''' can handle. Every operation repeats these three attributes. An operation declared
        ''' without XmlSerializerFormat falls back to DataContractSerializer, and its XML no longer
        ''' matches the rest of the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateAssetCode", ReplyAction:="http://tempuri.org/IProcessingService/UpdateAssetCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateAssetCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateAssetCode(ByVal request As UpdateAssetCodeRequest) As UpdateAssetCodeResponse
        
        ''' <summary>
        ''' The server must stamp its reply GenerateCurrencyShadowResponse under the same
        ''' tempuri.org prefix. A declared fault on this call carries the operation name followed by
        ''' ServiceFault and then Fault, which gives GenerateCurrencyShadowServiceFaultFault, the
        ''' pattern every fault Action in this interface follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateCurrencyShadow", ReplyAction:="http://tempuri.org/IProcessingService/GenerateCurrencyShadowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateCurrencyShadowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateCurrencyShadow(ByVal request As GenerateCurrencyShadowRequest) As GenerateCurrencyShadowResponse
        
        ''' <summary>
        ''' RollCashFXAvgCost keeps its mixed casing, with FX in capitals and Avg in title case, in
        ''' all three Action strings. A server operation spelled RollCashFxAvgCost would not match.
        ''' Catch FaultException(Of ServiceFault) before FaultException: the typed fault derives
        ''' from it, and VB runs the first Catch that fits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollCashFXAvgCost", ReplyAction:="http://tempuri.org/IProcessingService/RollCashFXAvgCostResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollCashFXAvgCostServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollCashFXAvgCost(ByVal request As RollCashFXAvgCostRequest) As RollCashFXAvgCostResponse
        
        ''' <summary>
        ''' The spelling GenFundAcrrualFee is part of the Action and ReplyAction strings. Changing
        ''' it here without the same change on the server sends an action the server does not
        ''' recognise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenFundAcrrualFee", ReplyAction:="http://tempuri.org/IProcessingService/GenFundAcrrualFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenFundAcrrualFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenFundAcrrualFee(ByVal request As GenFundAcrrualFeeRequest) As GenFundAcrrualFeeResponse
        
        ''' <summary>
        ''' TranProcessing and UTFTranProcessing further down share a word but are separate Actions
        ''' with separate request types, so a request built for one does not compile against the
        ''' other. A call made on a UI thread freezes that thread until TranProcessingResponse
        ''' arrives or the send timeout fires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/TranProcessing", ReplyAction:="http://tempuri.org/IProcessingService/TranProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/TranProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TranProcessing(ByVal request As TranProcessingRequest) As TranProcessingResponse
        
        ''' <summary>
        ''' XmlSerializer reads CloseUnitPricingResponse by element name. Elements the server adds
        ''' that this type lacks are skipped without error. Members the server stops sending are
        ''' left at their default values, so drift on the server side shows up as zeros or Nothing
        ''' rather than as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/CloseUnitPricing", ReplyAction:="http://tempuri.org/IProcessingService/CloseUnitPricingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/CloseUnitPricingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CloseUnitPricing(ByVal request As CloseUnitPricingRequest) As CloseUnitPricingResponse
        
        ''' <summary>
        ''' Action is stated explicitly, so renaming the VB method RollGLCode leaves the wire Action
        ''' unchanged. Every piece of code that calls or implements this member by name must still
        ''' change with it. A failure arrives under RollGLCodeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollGLCode", ReplyAction:="http://tempuri.org/IProcessingService/RollGLCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollGLCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollGLCode(ByVal request As RollGLCodeRequest) As RollGLCodeResponse
        
        ''' <summary>
        ''' GenPMEOMFeeAccrual and GenWrapFeeAccrual below have the same attribute shape but differ
        ''' in every Action string. A block copied from one to make the other must have all three
        ''' Action values and both types edited. Any old string left in place sends the request, or
        ''' names the reply or fault, under the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenPMEOMFeeAccrual", ReplyAction:="http://tempuri.org/IProcessingService/GenPMEOMFeeAccrualResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenPMEOMFeeAccrualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenPMEOMFeeAccrual(ByVal request As GenPMEOMFeeAccrualRequest) As GenPMEOMFeeAccrualResponse
        
        ''' <summary>
        ''' A TimeoutException here leaves the proxy's channel faulted, so it must be aborted and a
        ''' new proxy built before the next call. A ServiceFault reply, by contrast, is an ordinary
        ''' answer and leaves the channel usable for further calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenWrapFeeAccrual", ReplyAction:="http://tempuri.org/IProcessingService/GenWrapFeeAccrualResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenWrapFeeAccrualServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenWrapFeeAccrual(ByVal request As GenWrapFeeAccrualRequest) As GenWrapFeeAccrualResponse
        
        ''' <summary>
        ''' AdHoc is written with a capital H here, while AdhocPriceUpload and AdhocUploadIndex
        ''' further down use a lower-case h. Each string must match its own server operation letter
        ''' for letter. Making the casing uniform on one side only would break whichever operations
        ''' were not changed on the other side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenAdHocMJ", ReplyAction:="http://tempuri.org/IProcessingService/GenAdHocMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenAdHocMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenAdHocMJ(ByVal request As GenAdHocMJRequest) As GenAdHocMJResponse
        
        ''' <summary>
        ''' Nothing in the contract links this member to AgencyMonthEndRecalc or sets an order
        ''' between them. Each call blocks until its reply comes back. A caller that runs them one
        ''' after the other on the same thread therefore gets them on the server in the order it
        ''' issued them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgencyMonthEndExecution", ReplyAction:="http://tempuri.org/IProcessingService/AgencyMonthEndExecutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgencyMonthEndExecutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgencyMonthEndExecution(ByVal request As AgencyMonthEndExecutionRequest) As AgencyMonthEndExecutionResponse
        
        ''' <summary>
        ''' FaultException derives from CommunicationException. A handler for CommunicationException
        ''' placed before the typed one would therefore also catch this operation's ServiceFault and
        ''' lose its detail. A declared failure arrives under AgencyMonthEndRecalcServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgencyMonthEndRecalc", ReplyAction:="http://tempuri.org/IProcessingService/AgencyMonthEndRecalcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgencyMonthEndRecalcServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgencyMonthEndRecalc(ByVal request As AgencyMonthEndRecalcRequest) As AgencyMonthEndRecalcResponse
        
        ''' <summary>
        ''' Recalc comes second in this name, unlike AgencyMonthEndRecalc, where it comes last. The
        ''' Action AgencyRecalcAgentBaseComm is its own key on the server. Looking up the server
        ''' handler by the client method name works only because the method name and the Action tail
        ''' are the same text, and the attribute does not enforce that.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AgencyRecalcAgentBaseComm", ReplyAction:="http://tempuri.org/IProcessingService/AgencyRecalcAgentBaseCommResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AgencyRecalcAgentBaseCommServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AgencyRecalcAgentBaseComm(ByVal request As AgencyRecalcAgentBaseCommRequest) As AgencyRecalcAgentBaseCommResponse
        
        ''' <summary>
        ''' XmlSerializer can build UTFTranProcessingResponse only if the type has a public
        ''' parameterless constructor. It fills only public read-write members. A property made
        ''' read-only on the client is skipped without error, so its value from the server never
        ''' reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UTFTranProcessing", ReplyAction:="http://tempuri.org/IProcessingService/UTFTranProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UTFTranProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFTranProcessing(ByVal request As UTFTranProcessingRequest) As UTFTranProcessingResponse
        
        ''' <summary>
        ''' This Action tail mixes several runs of capital letters. Changing a single letter in any
        ''' of the three strings leaves the server with no matching handler, or leaves the client
        ''' unable to match the fault detail. The server copy must be edited in the same way
        ''' whenever this one is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ImportMIDENOCustodianTxtByCycle", ReplyAction:="http://tempuri.org/IProcessingService/ImportMIDENOCustodianTxtByCycleResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ImportMIDENOCustodianTxtByCycleServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportMIDENOCustodianTxtByCycle(ByVal request As ImportMIDENOCustodianTxtByCycleRequest) As ImportMIDENOCustodianTxtByCycleResponse
        
        ''' <summary>
        ''' The proxy serializes the request when the call is made. Changes to that object after the
        ''' call returns do not reach the server. The result is a new ProcessP2PTransactionResponse
        ''' instance built by deserialization, not the request object updated in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ProcessP2PTransaction", ReplyAction:="http://tempuri.org/IProcessingService/ProcessP2PTransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ProcessP2PTransactionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProcessP2PTransaction(ByVal request As ProcessP2PTransactionRequest) As ProcessP2PTransactionResponse
        
        ''' <summary>
        ''' No request is sent and no result comes back, but IsOneWay is not set. The client still
        ''' blocks until the server replies, and a ServiceFault raised on the server still surfaces
        ''' here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateSettleBankAcc", ReplyAction:="http://tempuri.org/IProcessingService/UpdateSettleBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateSettleBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub UpdateSettleBankAcc()
        
        ''' <summary>
        ''' The Action ExecFunction is constant for every call. Any choice of what the server should
        ''' run therefore has to travel inside ExecFunctionRequest, because the message header never
        ''' varies from one call to the next. A failure arrives under ExecFunctionServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ExecFunction", ReplyAction:="http://tempuri.org/IProcessingService/ExecFunctionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ExecFunctionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecFunction(ByVal request As ExecFunctionRequest) As ExecFunctionResponse
        
        ''' <summary>
        ''' If the reply is larger than the client binding's MaxReceivedMessageSize, the call fails
        ''' on the client with a communication error even though the server finished its work. That
        ''' limit is a client setting, not part of this contract, so raising it needs no change
        ''' here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateSODEOD", ReplyAction:="http://tempuri.org/IProcessingService/UpdateSODEODResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateSODEODServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSODEOD(ByVal request As UpdateSODEODRequest) As UpdateSODEODResponse
        
        ''' <summary>
        ''' The size of a request is bounded by the server binding's receive quota, not the
        ''' client's. A request over that quota is refused by the server before any handler runs. It
        ''' surfaces here as a communication error such as ProtocolException, not as a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AdhocPriceUpload", ReplyAction:="http://tempuri.org/IProcessingService/AdhocPriceUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AdhocPriceUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AdhocPriceUpload(ByVal request As AdhocPriceUploadRequest) As AdhocPriceUploadResponse
        
        ''' <summary>
        ''' Here Upload comes before Index, while AdhocPriceUpload puts Price before Upload. The
        ''' server does not build these names from parts. Each is a literal Action, so no operation
        ''' can be reached by composing words, and each one needs its own declaration here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/AdhocUploadIndex", ReplyAction:="http://tempuri.org/IProcessingService/AdhocUploadIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/AdhocUploadIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AdhocUploadIndex(ByVal request As AdhocUploadIndexRequest) As AdhocUploadIndexResponse
        
        ''' <summary>
        ''' This member and the Ccy variant two below end alike and differ only in the word after
        ''' Upload, Price here. That word is the only part of the Action that tells them apart.
        ''' Their request types differ as well, so code that prepares one cannot send it to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UploadPriceOBLARIOTranProc", ReplyAction:="http://tempuri.org/IProcessingService/UploadPriceOBLARIOTranProcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UploadPriceOBLARIOTranProcServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadPriceOBLARIOTranProc(ByVal request As UploadPriceOBLARIOTranProcRequest) As UploadPriceOBLARIOTranProcResponse
        
        ''' <summary>
        ''' Sending the same request twice sends two separate messages. Nothing in this contract
        ''' lets the server tell a retry after a timeout from a first call. Whether a repeat does
        ''' the work twice depends entirely on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UploadPriceDP", ReplyAction:="http://tempuri.org/IProcessingService/UploadPriceDPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UploadPriceDPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadPriceDP(ByVal request As UploadPriceDPRequest) As UploadPriceDPResponse
        
        ''' <summary>
        ''' Ccy is written in title case here, and the Action must keep it that way. A caller moving
        ''' from the Price variant above to this one has to build UploadCcyOBLARIOTranProcRequest
        ''' instead. Changing only the method that is called will not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UploadCcyOBLARIOTranProc", ReplyAction:="http://tempuri.org/IProcessingService/UploadCcyOBLARIOTranProcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UploadCcyOBLARIOTranProcServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadCcyOBLARIOTranProc(ByVal request As UploadCcyOBLARIOTranProcRequest) As UploadCcyOBLARIOTranProcResponse
        
        ''' <summary>
        ''' UpdateBetaXls, UpdateRatingBondWeb and UpdateIssuerSizeXls share only the Update prefix.
        ''' Each is a separate Action, and each signature names its own request type. The Xls ending
        ''' is part of the Action text and must be kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateBetaXls", ReplyAction:="http://tempuri.org/IProcessingService/UpdateBetaXlsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateBetaXlsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBetaXls(ByVal request As UpdateBetaXlsRequest) As UpdateBetaXlsResponse
        
        ''' <summary>
        ''' The OperationTimeout of the proxy's channel, reached through IContextChannel, sets how
        ''' long this call waits for UpdateRatingBondWebResponse. It can be raised for a single long
        ''' call without changing the binding in configuration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateRatingBondWeb", ReplyAction:="http://tempuri.org/IProcessingService/UpdateRatingBondWebResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateRatingBondWebServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateRatingBondWeb(ByVal request As UpdateRatingBondWebRequest) As UpdateRatingBondWebResponse
        
        ''' <summary>
        ''' One proxy channel may carry calls from several threads, but each thread still blocks on
        ''' its own call. Sharing a proxy does not make this call return any sooner. A failure on
        ''' this call arrives under UpdateIssuerSizeXlsServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateIssuerSizeXls", ReplyAction:="http://tempuri.org/IProcessingService/UpdateIssuerSizeXlsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateIssuerSizeXlsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateIssuerSizeXls(ByVal request As UpdateIssuerSizeXlsRequest) As UpdateIssuerSizeXlsResponse
        
        ''' <summary>
        ''' The single capital N between Cap and Yield is part of the Action and must stay. A
        ''' ServiceFault raised here arrives under ImportMarketCapNYieldServiceFaultFault, which is
        ''' the operation name with ServiceFault and Fault appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ImportMarketCapNYield", ReplyAction:="http://tempuri.org/IProcessingService/ImportMarketCapNYieldResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ImportMarketCapNYieldServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportMarketCapNYield(ByVal request As ImportMarketCapNYieldRequest) As ImportMarketCapNYieldResponse
        
        ''' <summary>
        ''' The client learns whether this import finished only from the reply or from a fault. If
        ''' the connection drops after the request has gone out, the outcome stays unknown. Nothing
        ''' else in the contract reports the status of the run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ImportBndSecFrmBloombergTxt", ReplyAction:="http://tempuri.org/IProcessingService/ImportBndSecFrmBloombergTxtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ImportBndSecFrmBloombergTxtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportBndSecFrmBloombergTxt(ByVal request As ImportBndSecFrmBloombergTxtRequest) As ImportBndSecFrmBloombergTxtResponse
        
        ''' <summary>
        ''' Short Actions such as CreateMargin are easy to duplicate. If another member were given
        ''' this same Action string, requests for both would reach one server handler whatever
        ''' request body they carried. Each new member must therefore carry an Action of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/CreateMargin", ReplyAction:="http://tempuri.org/IProcessingService/CreateMarginResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/CreateMarginServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateMargin(ByVal request As CreateMarginRequest) As CreateMarginResponse
        
        ''' <summary>
        ''' Some operations begin with Generate, such as GenerateSpecialIndex, GenerateBndCoupon and
        ''' GenerateBndMaturity. Others begin with Gen, such as GenSpecialCshMaturity and
        ''' GenFundAcrrualFee. The two prefixes are not interchangeable in an Action, so each must
        ''' match its server spelling exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateSpecialIndex", ReplyAction:="http://tempuri.org/IProcessingService/GenerateSpecialIndexResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateSpecialIndexServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateSpecialIndex(ByVal request As GenerateSpecialIndexRequest) As GenerateSpecialIndexResponse
        
        ''' <summary>
        ''' SaveGSTPmt and SplitServNGSTFee below both contain GST but are separate server
        ''' operations. A failure in this one is reported only to this caller, as ServiceFault under
        ''' SaveGSTPmtServiceFaultFault. A run of SplitServNGSTFee is not affected by it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SaveGSTPmt", ReplyAction:="http://tempuri.org/IProcessingService/SaveGSTPmtResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SaveGSTPmtServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveGSTPmt(ByVal request As SaveGSTPmtRequest) As SaveGSTPmtResponse
        
        ''' <summary>
        ''' Handlers around this call should treat TimeoutException and CommunicationException
        ''' separately from FaultException(Of ServiceFault). Only the typed fault carries a
        ''' ServiceFault detail; the others carry none. The capital N between Serv and GST is part
        ''' of the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SplitServNGSTFee", ReplyAction:="http://tempuri.org/IProcessingService/SplitServNGSTFeeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SplitServNGSTFeeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SplitServNGSTFee(ByVal request As SplitServNGSTFeeRequest) As SplitServNGSTFeeResponse
        
        ''' <summary>
        ''' Trn is used here, in SaveIRSTrn and in SaveUTFPositionTrn. Other members write Tran, as
        ''' in TranProcessing and RollCashTran, or Transaction, as in ProcessP2PTransaction. Each
        ''' Action keeps its own spelling, so making them uniform on one side only would break the
        ''' match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateGAFTrn", ReplyAction:="http://tempuri.org/IProcessingService/GenerateGAFTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateGAFTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateGAFTrn(ByVal request As GenerateGAFTrnRequest) As GenerateGAFTrnResponse
        
        ''' <summary>
        ''' XmlSerializer reads the response members by element name. A response property renamed
        ''' without an XmlElement attribute keeping the old name stops receiving its value, and no
        ''' error is raised. The member is simply left at its default.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateBloombergIntegrationUnits", ReplyAction:="http://tempuri.org/IProcessingService/GenerateBloombergIntegrationUnitsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateBloombergIntegrationUnitsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateBloombergIntegrationUnits(ByVal request As GenerateBloombergIntegrationUnitsRequest) As GenerateBloombergIntegrationUnitsResponse
        
        ''' <summary>
        ''' The Action keeps the exact casing of GenerateDistributionEqualisationtoMJ. WCF compares
        ''' actions as ordinal strings, so a casing change alone is enough to make the call
        ''' unmatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateDistributionEqualisationtoMJ", ReplyAction:="http://tempuri.org/IProcessingService/GenerateDistributionEqualisationtoMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateDistributionEqualisationtoMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateDistributionEqualisationtoMJ(ByVal request As GenerateDistributionEqualisationtoMJRequest) As GenerateDistributionEqualisationtoMJResponse
        
        ''' <summary>
        ''' Every member here is a blocking Function or Sub. A second transfer from the same thread
        ''' cannot start until this call returns, so running transfers in parallel needs separate
        ''' threads, each with its own blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/TransferRealFX", ReplyAction:="http://tempuri.org/IProcessingService/TransferRealFXResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/TransferRealFXServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TransferRealFX(ByVal request As TransferRealFXRequest) As TransferRealFXResponse
        
        ''' <summary>
        ''' Sod is written in title case here, while UpdateSODEOD spells SOD in capitals. Both forms
        ''' are literal parts of their Actions, and they must not be changed to match each other.
        ''' Csh is likewise in title case in this name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SodGenTranCsh", ReplyAction:="http://tempuri.org/IProcessingService/SodGenTranCshResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SodGenTranCshServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SodGenTranCsh(ByVal request As SodGenTranCshRequest) As SodGenTranCshResponse
        
        ''' <summary>
        ''' SaveUTFPositionTrnResponse must arrive before the call returns, even if the server has
        ''' nothing to report. Callers that only need to know the run finished can ignore its
        ''' members, but they still wait for the reply message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SaveUTFPositionTrn", ReplyAction:="http://tempuri.org/IProcessingService/SaveUTFPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SaveUTFPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveUTFPositionTrn(ByVal request As SaveUTFPositionTrnRequest) As SaveUTFPositionTrnResponse
        
        ''' <summary>
        ''' Failures here arrive under RollExchangeRateServiceFaultFault, while failures of
        ''' RollExchange arrive under RollExchangeServiceFaultFault. A message log keyed on the
        ''' fault Action can therefore tell the two operations apart even though both carry the same
        ''' ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollExchangeRate", ReplyAction:="http://tempuri.org/IProcessingService/RollExchangeRateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollExchangeRateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollExchangeRate(ByVal request As RollExchangeRateRequest) As RollExchangeRateResponse
        
        ''' <summary>
        ''' RollExchangeRate above and RollExchange are separate server operations. Each takes its
        ''' own request type, so a request built for one cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollExchange", ReplyAction:="http://tempuri.org/IProcessingService/RollExchangeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollExchangeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollExchange(ByVal request As RollExchangeRequest) As RollExchangeResponse
        
        ''' <summary>
        ''' SBL is in capitals here and in RollSBL, but SblRevaluation writes Sbl. The Actions keep
        ''' each casing as written, so to the server these are three unrelated names. A search for
        ''' one spelling will not find the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateSBLBillingArchiveMst", ReplyAction:="http://tempuri.org/IProcessingService/GenerateSBLBillingArchiveMstResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateSBLBillingArchiveMstServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateSBLBillingArchiveMst(ByVal request As GenerateSBLBillingArchiveMstRequest) As GenerateSBLBillingArchiveMstResponse
        
        ''' <summary>
        ''' RollEQTExpenses and RollEQT further down both begin with RollEQT. Actions are matched on
        ''' the whole string, not on a prefix, so the RollEQT handler never receives a
        ''' RollEQTExpenses request. The two can be changed independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollEQTExpenses", ReplyAction:="http://tempuri.org/IProcessingService/RollEQTExpensesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollEQTExpensesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollEQTExpenses(ByVal request As RollEQTExpensesRequest) As RollEQTExpensesResponse
        
        ''' <summary>
        ''' Unlike the other operations, this one takes plain parameters instead of a request
        ''' object. The XmlSerializer wraps them in an element named after the operation and writes
        ''' each parameter under its own name. Renaming ValueDate or bClearFlag therefore changes
        ''' the element names, and the server no longer reads the values it expects. ValueDate is
        ''' written as xs:dateTime, and its Kind decides whether an offset is sent. A Local value
        ''' carries the client's offset, a Utc value ends in Z and an Unspecified value carries
        ''' none, so the same calendar day can reach the server as different instants. There is no
        ''' return value, but the call is request-reply: it waits for the server and still raises
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateRadarAudit", ReplyAction:="http://tempuri.org/IProcessingService/GenerateRadarAuditResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateRadarAuditServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub GenerateRadarAudit(ByVal ValueDate As Date, ByVal bClearFlag As Boolean)
        
        ''' <summary>
        ''' Bnd is used here, in GenerateBndMaturity, in EodBndValuation and in the BndBackDated
        ''' group. BondReDiminution, BondRevaluation and RollBondService spell Bond in full. Both
        ''' spellings are literal and belong to different server operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateBndCoupon", ReplyAction:="http://tempuri.org/IProcessingService/GenerateBndCouponResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateBndCouponServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateBndCoupon(ByVal request As GenerateBndCouponRequest) As GenerateBndCouponResponse
        
        ''' <summary>
        ''' The proxy serializes FRXEventRequest when the call starts, so one instance can be reused
        ''' for a second call once the first has returned. Changing it from another thread while a
        ''' call is under way races with that serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/FRXEvent", ReplyAction:="http://tempuri.org/IProcessingService/FRXEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/FRXEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FRXEvent(ByVal request As FRXEventRequest) As FRXEventResponse
        
        ''' <summary>
        ''' FRXEventMIDENO has its own Action, separate from FRXEvent above. A caller reaches one
        ''' or the other only through the request type it builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/FRXEventMIDENO", ReplyAction:="http://tempuri.org/IProcessingService/FRXEventMIDENOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/FRXEventMIDENOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FRXEventMIDENO(ByVal request As FRXEventMIDENORequest) As FRXEventMIDENOResponse
        
        ''' <summary>
        ''' Whatever FRXBatchUploadRequest carries goes to the server as a single message. Either
        ''' the server receives all of it or, if it breaks a size limit, none of it. In that case
        ''' the client gets a communication error, not a ServiceFault or a partial result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/FRXBatchUpload", ReplyAction:="http://tempuri.org/IProcessingService/FRXBatchUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/FRXBatchUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FRXBatchUpload(ByVal request As FRXBatchUploadRequest) As FRXBatchUploadResponse
        
        ''' <summary>
        ''' ReDiminution, with a capital D after Re, is spelled the same way here and in
        ''' BondReDiminution below. The two Actions differ only in the leading CSH or Bond. A
        ''' failure here arrives under CSHReDiminutionServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/CSHReDiminution", ReplyAction:="http://tempuri.org/IProcessingService/CSHReDiminutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/CSHReDiminutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CSHReDiminution(ByVal request As CSHReDiminutionRequest) As CSHReDiminutionResponse
        
        ''' <summary>
        ''' Its fault Action names this operation. A message log can therefore tell a
        ''' BondReDiminution failure from a CSHReDiminution one even though both carry the same
        ''' ServiceFault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BondReDiminution", ReplyAction:="http://tempuri.org/IProcessingService/BondReDiminutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BondReDiminutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondReDiminution(ByVal request As BondReDiminutionRequest) As BondReDiminutionResponse
        
        ''' <summary>
        ''' Bid, Sbl, IRS, FWD, EQT, UTF, DEV, DCI, CSH and Bond each have their own Revaluation
        ''' Action in this interface. Running several of them means one blocking call per member,
        ''' each waiting for its own response before the next can start on the same thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BidRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/BidRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BidRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BidRevaluation(ByVal request As BidRevaluationRequest) As BidRevaluationResponse
        
        ''' <summary>
        ''' The lower-case by in the middle is part of the Action. UpdateSettlementTrnByTrnID would
        ''' not reach this server operation, because Actions are matched case for case.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateSettlementTrnbyTrnID", ReplyAction:="http://tempuri.org/IProcessingService/UpdateSettlementTrnbyTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateSettlementTrnbyTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateSettlementTrnbyTrnID(ByVal request As UpdateSettlementTrnbyTrnIDRequest) As UpdateSettlementTrnbyTrnIDResponse
        
        ''' <summary>
        ''' RollSBL is one of many Roll members. None of them refers to another through the
        ''' contract. Any order a roll run needs is therefore kept only by the calling code, which
        ''' must wait for each reply before it issues the next call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollSBL", ReplyAction:="http://tempuri.org/IProcessingService/RollSBLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollSBLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollSBL(ByVal request As RollSBLRequest) As RollSBLResponse
        
        ''' <summary>
        ''' The word Upload appears twice in this Action, once at the start and once at the end. The
        ''' repetition is part of the string the server matches, so removing either occurrence on
        ''' one side breaks the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UploadAllTypeCashBatchUpload", ReplyAction:="http://tempuri.org/IProcessingService/UploadAllTypeCashBatchUploadResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UploadAllTypeCashBatchUploadServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadAllTypeCashBatchUpload(ByVal request As UploadAllTypeCashBatchUploadRequest) As UploadAllTypeCashBatchUploadResponse
        
        ''' <summary>
        ''' An unhandled server exception that is not turned into ServiceFault still comes back as a
        ''' plain FaultException. How much of its message is shown depends on the server's
        ''' IncludeExceptionDetailInFaults setting, not on anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UploadAMLTOMS", ReplyAction:="http://tempuri.org/IProcessingService/UploadAMLTOMSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UploadAMLTOMSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UploadAMLTOMS(ByVal request As UploadAMLTOMSRequest) As UploadAMLTOMSResponse
        
        ''' <summary>
        ''' This member and the next share every word except Placement and Maturity. Each takes its
        ''' own request type, which prevents a caller from sending a request built for one operation
        ''' under the other's Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/NorrotorCashPlacementProcessing", ReplyAction:="http://tempuri.org/IProcessingService/NorrotorCashPlacementProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/NorrotorCashPlacementProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NorrotorCashPlacementProcessing(ByVal request As NorrotorCashPlacementProcessingRequest) As NorrotorCashPlacementProcessingResponse
        
        ''' <summary>
        ''' This has no tie to GenSpecialCshMaturity or GenerateBndMaturity, which also contain
        ''' Maturity but carry separate Actions. Its fault Action is its own name followed by
        ''' ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/NorrotorCashMaturityProcessing", ReplyAction:="http://tempuri.org/IProcessingService/NorrotorCashMaturityProcessingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/NorrotorCashMaturityProcessingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NorrotorCashMaturityProcessing(ByVal request As NorrotorCashMaturityProcessingRequest) As NorrotorCashMaturityProcessingResponse
        
        ''' <summary>
        ''' UpliftMM and MMBatchUplift below place MM at opposite ends of the name, and
        ''' ReverseUpliftment uses Upliftment. Each is its own literal Action, so renaming one to
        ''' match another changes which server operation it reaches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpliftMM", ReplyAction:="http://tempuri.org/IProcessingService/UpliftMMResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpliftMMServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpliftMM(ByVal request As UpliftMMRequest) As UpliftMMResponse
        
        ''' <summary>
        ''' If this call times out, the proxy must be aborted and recreated before the next call.
        ''' Calling Close on a faulted channel throws CommunicationObjectFaultedException rather
        ''' than closing it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/MMBatchUplift", ReplyAction:="http://tempuri.org/IProcessingService/MMBatchUpliftResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/MMBatchUpliftServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MMBatchUplift(ByVal request As MMBatchUpliftRequest) As MMBatchUpliftResponse
        
        ''' <summary>
        ''' The call waits for UpdateInvestmentTypeResponse even if that reply has no fields.
        ''' Because the operation is request-reply, it returns only after the server has finished
        ''' its handler and sent the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateInvestmentType", ReplyAction:="http://tempuri.org/IProcessingService/UpdateInvestmentTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateInvestmentTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateInvestmentType(ByVal request As UpdateInvestmentTypeRequest) As UpdateInvestmentTypeResponse
        
        ''' <summary>
        ''' The six capitals at the end of this Action, together with Bnd before them, must appear
        ''' exactly the same in the server operation. A failure arrives under
        ''' UpdateBndLCDNCDServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UpdateBndLCDNCD", ReplyAction:="http://tempuri.org/IProcessingService/UpdateBndLCDNCDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UpdateBndLCDNCDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBndLCDNCD(ByVal request As UpdateBndLCDNCDRequest) As UpdateBndLCDNCDResponse
        
        ''' <summary>
        ''' SblRevaluation and BidRevaluation above are separate Actions with separate request
        ''' types. A failure here arrives under SblRevaluationServiceFaultFault, so it can be told
        ''' apart from one raised by another revaluation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SblRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/SblRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SblRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SblRevaluation(ByVal request As SblRevaluationRequest) As SblRevaluationResponse
        
        ''' <summary>
        ''' SaveIRSTrn, RollIRS and IRSRevaluation share IRS, but it sits at a different place in
        ''' each name. Searching the server for one of these Action strings does not find the
        ''' others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SaveIRSTrn", ReplyAction:="http://tempuri.org/IProcessingService/SaveIRSTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SaveIRSTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveIRSTrn(ByVal request As SaveIRSTrnRequest) As SaveIRSTrnResponse
        
        ''' <summary>
        ''' Transfer is spelled in full here, unlike the Trn and Tran forms used elsewhere.
        ''' TransferRealFX also spells it in full but puts it first. Each is a separate literal
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/SaveCashTransfer", ReplyAction:="http://tempuri.org/IProcessingService/SaveCashTransferResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/SaveCashTransferServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveCashTransfer(ByVal request As SaveCashTransferRequest) As SaveCashTransferResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollIRS", ReplyAction:="http://tempuri.org/IProcessingService/RollIRSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollIRSServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollIRS(ByVal request As RollIRSRequest) As RollIRSResponse
        
        ''' <summary>
        ''' RollLNK and LNKEvent below share LNK but nothing more. Each has its own Action and
        ''' request type, and neither call runs the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollLNK", ReplyAction:="http://tempuri.org/IProcessingService/RollLNKResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollLNKServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollLNK(ByVal request As RollLNKRequest) As RollLNKResponse
        
        ''' <summary>
        ''' RollFWD, RecreateFWDEvent and FWDRevaluation share FWD but are three separate Actions.
        ''' The contract sets no order among them, so a caller that needs one before another must
        ''' wait for the first reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollFWD", ReplyAction:="http://tempuri.org/IProcessingService/RollFWDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollFWDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollFWD(ByVal request As RollFWDRequest) As RollFWDResponse
        
        ''' <summary>
        ''' Matching on the whole Action means this handler receives only requests whose Action ends
        ''' exactly in RollEQT. Requests for RollEQTExpenses never reach it, even though their
        ''' Action begins with the same text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollEQT", ReplyAction:="http://tempuri.org/IProcessingService/RollEQTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollEQTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollEQT(ByVal request As RollEQTRequest) As RollEQTResponse
        
        ''' <summary>
        ''' If the server throws an exception that it does not turn into a ServiceFault, the client
        ''' still receives a FaultException, but its detail is not a ServiceFault. Code that reads
        ''' ex.Detail belongs only inside the typed catch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollDerivative", ReplyAction:="http://tempuri.org/IProcessingService/RollDerivativeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollDerivativeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollDerivative(ByVal request As RollDerivativeRequest) As RollDerivativeResponse
        
        ''' <summary>
        ''' The New suffix is part of the Action. RollCSHNew and RollCashTran below spell CSH and
        ''' Cash differently and are separate server operations, each with its own request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollCSHNew", ReplyAction:="http://tempuri.org/IProcessingService/RollCSHNewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollCSHNewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollCSHNew(ByVal request As RollCSHNewRequest) As RollCSHNewResponse
        
        ''' <summary>
        ''' EditReverseRollCashEvent further down contains RollCash inside its name. Matching is on
        ''' the whole Action, so the two never reach the same handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollCashTran", ReplyAction:="http://tempuri.org/IProcessingService/RollCashTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollCashTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollCashTran(ByVal request As RollCashTranRequest) As RollCashTranResponse
        
        ''' <summary>
        ''' The name ends in Service, so the fault Action repeats the word:
        ''' RollBondServiceServiceFaultFault. That repetition comes from the operation name plus
        ''' ServiceFault plus Fault pattern. It must be kept exactly as it is for faults to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollBondService", ReplyAction:="http://tempuri.org/IProcessingService/RollBondServiceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollBondServiceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollBondService(ByVal request As RollBondServiceRequest) As RollBondServiceResponse
        
        ''' <summary>
        ''' RollUTF shares only the letters UTF with UTFTranProcessing, SaveUTFPositionTrn and
        ''' UTFRevaluation. The contract orders none of them, and each has its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollUTF", ReplyAction:="http://tempuri.org/IProcessingService/RollUTFResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollUTFServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollUTF(ByVal request As RollUTFRequest) As RollUTFResponse
        
        ''' <summary>
        ''' Upliftment here differs from Uplift in UpliftMM and MMBatchUplift. The server matches
        ''' the full word as written, so the spellings cannot be made uniform without the same
        ''' change on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ReverseUpliftment", ReplyAction:="http://tempuri.org/IProcessingService/ReverseUpliftmentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ReverseUpliftmentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseUpliftment(ByVal request As ReverseUpliftmentRequest) As ReverseUpliftmentResponse
        
        ''' <summary>
        ''' Csh is in title case here, as in SodGenTranCsh and GenSpecialCshMaturity. RollCSHNew and
        ''' CSHRevaluation write it in capitals. Each Action keeps the casing it was given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/ReverseRepoToCshEvent", ReplyAction:="http://tempuri.org/IProcessingService/ReverseRepoToCshEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/ReverseRepoToCshEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ReverseRepoToCshEvent(ByVal request As ReverseRepoToCshEventRequest) As ReverseRepoToCshEventResponse
        
        ''' <summary>
        ''' RecreateFWDEvent and RecreateCashEvent below are parallel names with separate Actions
        ''' and request types. Being request-reply, this call returns only after the server has
        ''' finished recreating.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RecreateFWDEvent", ReplyAction:="http://tempuri.org/IProcessingService/RecreateFWDEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RecreateFWDEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RecreateFWDEvent(ByVal request As RecreateFWDEventRequest) As RecreateFWDEventResponse
        
        ''' <summary>
        ''' A failure here arrives under RecreateCashEventServiceFaultFault, which is the operation
        ''' name plus ServiceFault plus Fault. The ReplyAction is RecreateCashEventResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RecreateCashEvent", ReplyAction:="http://tempuri.org/IProcessingService/RecreateCashEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RecreateCashEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RecreateCashEvent(ByVal request As RecreateCashEventRequest) As RecreateCashEventResponse
        
        ''' <summary>
        ''' If a call times out and the caller retries, the contract cannot detect that the retry
        ''' repeats the first call. Whether a second event results depends on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/CreateBAEvent", ReplyAction:="http://tempuri.org/IProcessingService/CreateBAEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/CreateBAEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateBAEvent(ByVal request As CreateBAEventRequest) As CreateBAEventResponse
        
        ''' <summary>
        ''' EVT is in capitals here, while other members spell Event in full, as in LNKEvent,
        ''' FRXEvent and CreateBAEvent. LoanEVT must stay as written for the server to match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/LoanEVT", ReplyAction:="http://tempuri.org/IProcessingService/LoanEVTResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/LoanEVTServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoanEVT(ByVal request As LoanEVTRequest) As LoanEVTResponse
        
        ''' <summary>
        ''' LNKEvent is tied to RollLNK only by name. Each has its own Action, request type and
        ''' fault Action, and the contract does not order them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/LNKEvent", ReplyAction:="http://tempuri.org/IProcessingService/LNKEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/LNKEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LNKEvent(ByVal request As LNKEventRequest) As LNKEventResponse
        
        ''' <summary>
        ''' IRSRevaluationResponse is read with XmlSerializer. A value the server sends in an
        ''' element this type does not declare is dropped without an error being raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/IRSRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/IRSRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/IRSRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function IRSRevaluation(ByVal request As IRSRevaluationRequest) As IRSRevaluationResponse
        
        ''' <summary>
        ''' Gen with Special and Csh here reads much like GenerateSpecialIndex, but the two are
        ''' separate literal Actions. Neither name can be derived from the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenSpecialCshMaturity", ReplyAction:="http://tempuri.org/IProcessingService/GenSpecialCshMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenSpecialCshMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenSpecialCshMaturity(ByVal request As GenSpecialCshMaturityRequest) As GenSpecialCshMaturityResponse
        
        ''' <summary>
        ''' GenerateBndMaturity uses the full Generate prefix and the short Bnd form. Both must be
        ''' kept in the Action, and its fault arrives under GenerateBndMaturityServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/GenerateBndMaturity", ReplyAction:="http://tempuri.org/IProcessingService/GenerateBndMaturityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/GenerateBndMaturityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenerateBndMaturity(ByVal request As GenerateBndMaturityRequest) As GenerateBndMaturityResponse
        
        ''' <summary>
        ''' FWDRevaluation carries no link to RollFWD or RecreateFWDEvent beyond its name. A caller
        ''' that needs them in sequence must wait for each reply in turn.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/FWDRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/FWDRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/FWDRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FWDRevaluation(ByVal request As FWDRevaluationRequest) As FWDRevaluationResponse
        
        ''' <summary>
        ''' EQTRevaluation blocks until its reply arrives or the send timeout expires. After a
        ''' timeout, the proxy's channel is faulted and must be replaced before the next revaluation
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/EQTRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/EQTRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/EQTRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EQTRevaluation(ByVal request As EQTRevaluationRequest) As EQTRevaluationResponse
        
        ''' <summary>
        ''' UTFRevaluation is matched as a whole Action string. A failure arrives under
        ''' UTFRevaluationServiceFaultFault, which is separate from the fault Actions of the other
        ''' UTF members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/UTFRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/UTFRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/UTFRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFRevaluation(ByVal request As UTFRevaluationRequest) As UTFRevaluationResponse
        
        ''' <summary>
        ''' Eod is in title case here, against EOD in UpdateSODEOD and TargetEODCorrection. The name
        ''' uses Valuation, not Revaluation, and both details must stay as written in the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/EodBndValuation", ReplyAction:="http://tempuri.org/IProcessingService/EodBndValuationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/EodBndValuationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EodBndValuation(ByVal request As EodBndValuationRequest) As EodBndValuationResponse
        
        ''' <summary>
        ''' This Action contains RollCash and Event but matches neither RollCashTran nor
        ''' RecreateCashEvent, since matching is on the whole string. Its request type is its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/EditReverseRollCashEvent", ReplyAction:="http://tempuri.org/IProcessingService/EditReverseRollCashEventResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/EditReverseRollCashEventServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EditReverseRollCashEvent(ByVal request As EditReverseRollCashEventRequest) As EditReverseRollCashEventResponse
        
        ''' <summary>
        ''' DEV is in capitals here, while DevDeal below writes Dev. The two casings belong to
        ''' separate Actions and must not be changed to match each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/DEVRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/DEVRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/DEVRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DEVRevaluation(ByVal request As DEVRevaluationRequest) As DEVRevaluationResponse
        
        ''' <summary>
        ''' DevDeal is a short Action. Any other member given the same string would send its
        ''' requests to this server handler, so the string must stay unique within the interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/DevDeal", ReplyAction:="http://tempuri.org/IProcessingService/DevDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/DevDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DevDeal(ByVal request As DevDealRequest) As DevDealResponse
        
        ''' <summary>
        ''' DCIRevaluation waits for DCIRevaluationResponse before it returns. A fault arrives as
        ''' ServiceFault only when the server's detail uses the Name and Namespace set in this
        ''' member's fault attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/DCIRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/DCIRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/DCIRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DCIRevaluation(ByVal request As DCIRevaluationRequest) As DCIRevaluationResponse
        
        ''' <summary>
        ''' CSHRevaluation and CSHReDiminution both begin with CSH and then Re, but they part after
        ''' that. Matching on the whole string keeps them at separate handlers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/CSHRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/CSHRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/CSHRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CSHRevaluation(ByVal request As CSHRevaluationRequest) As CSHRevaluationResponse
        
        ''' <summary>
        ''' BondRevaluation and BondReDiminution share Bond and Re. Only the rest of the string
        ''' tells them apart, so a change to either Action must leave that distinction in place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BondRevaluation", ReplyAction:="http://tempuri.org/IProcessingService/BondRevaluationResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BondRevaluationServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BondRevaluation(ByVal request As BondRevaluationRequest) As BondRevaluationResponse
        
        ''' <summary>
        ''' Transactions is spelled in full here, and BackDated keeps its capital D in all three
        ''' BndBackDated members. Each of these Actions must be copied exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BndSaveBackDatedTransactions", ReplyAction:="http://tempuri.org/IProcessingService/BndSaveBackDatedTransactionsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BndSaveBackDatedTransactionsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndSaveBackDatedTransactions(ByVal request As BndSaveBackDatedTransactionsRequest) As BndSaveBackDatedTransactionsResponse
        
        ''' <summary>
        ''' The lower-case with in the middle of this name is part of the Action, so
        ''' BndBackDatedTranWithUpdateStatus would not match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BndBackDatedTranwithUpdateStatus", ReplyAction:="http://tempuri.org/IProcessingService/BndBackDatedTranwithUpdateStatusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BndBackDatedTranwithUpdateStatusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndBackDatedTranwithUpdateStatus(ByVal request As BndBackDatedTranwithUpdateStatusRequest) As BndBackDatedTranwithUpdateStatusResponse
        
        ''' <summary>
        ''' BndBackDatedTran, BndBackDatedTranwithUpdateStatus above and
        ''' BndSaveBackDatedTransactions further up are three distinct actions. Each has its own
        ''' request type, so switching a caller from one to another means building a different
        ''' request, not just calling a different method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/BndBackDatedTran", ReplyAction:="http://tempuri.org/IProcessingService/BndBackDatedTranResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/BndBackDatedTranServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BndBackDatedTran(ByVal request As BndBackDatedTranRequest) As BndBackDatedTranResponse
        
        ''' <summary>
        ''' RollGains is one of many Roll Actions. Its fault arrives under
        ''' RollGainsServiceFaultFault, so a failure can be traced to this step of a roll run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollGains", ReplyAction:="http://tempuri.org/IProcessingService/RollGainsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollGainsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollGains(ByVal request As RollGainsRequest) As RollGainsResponse
        
        ''' <summary>
        ''' RollNAV waits for its reply like every other Function here. A caller that runs it after
        ''' other Roll calls gets that order on the server only by waiting for each earlier call to
        ''' return first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollNAV", ReplyAction:="http://tempuri.org/IProcessingService/RollNAVResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollNAVServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollNAV(ByVal request As RollNAVRequest) As RollNAVResponse
        
        ''' <summary>
        ''' The order of members in this interface has no effect on dispatch. Only the Action string
        ''' ties RollTrialBalance to its server handler, so members can be reordered without any
        ''' effect on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollTrialBalance", ReplyAction:="http://tempuri.org/IProcessingService/RollTrialBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollTrialBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollTrialBalance(ByVal request As RollTrialBalanceRequest) As RollTrialBalanceResponse
        
        ''' <summary>
        ''' This fault Action is RollServiceServiceFaultFault, following the same name plus
        ''' ServiceFault plus Fault pattern as RollBondService. RollService and RollBondService
        ''' remain separate Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/RollService", ReplyAction:="http://tempuri.org/IProcessingService/RollServiceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/RollServiceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RollService(ByVal request As RollServiceRequest) As RollServiceResponse
        
        ''' <summary>
        ''' EOD is in capitals here, as in UpdateSODEOD, unlike Eod in EodBndValuation. The server
        ''' must spell TargetEODCorrection identically in the Action, the ReplyAction and the fault
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IProcessingService/TargetEODCorrection", ReplyAction:="http://tempuri.org/IProcessingService/TargetEODCorrectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IProcessingService/TargetEODCorrectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TargetEODCorrection(ByVal request As TargetEODCorrectionRequest) As TargetEODCorrectionResponse
        
    End Interface
    
End Namespace
