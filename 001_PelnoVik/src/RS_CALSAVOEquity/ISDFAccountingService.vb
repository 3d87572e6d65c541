Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' Contract the client proxy talks to. ConfigurationName must equal the contract attribute on
    ''' the client endpoint in the config file. Otherwise WCF cannot find the endpoint and the proxy
    ''' fails when it is constructed. The file is produced by the service reference tooling, so hand
    ''' edits here are overwritten when the reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFAccountingService")>  _
    Public Interface ISDFAccountingService
        
        ''' <summary>
        ''' Every operation follows this pattern. Action and ReplyAction must match the service's
        ''' names exactly, including case. A mismatch is rejected at call time with an
        ''' ActionNotSupported fault, not at compile time. Only faults carrying a ServiceFault
        ''' detail arrive as FaultException(Of ServiceFault); any other server error reaches the
        ''' caller as a plain FaultException or CommunicationException. SupportFaults:=true routes
        ''' the fault detail through XmlSerializer as well. ServiceFault therefore has to stay
        ''' XmlSerializer-compatible, with a public type and a parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChart(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartResponse
        
        ''' <summary>
        ''' This is a separate server operation from GetGLChart, with its own Action and its own
        ''' request and response classes, so it is not a filtered overload of GetGLChart. The fault
        ''' Action is the operation's Action followed by "ServiceFaultFault". When a block is copied
        ''' to add an operation, all three Action strings must be changed. Otherwise the new method
        ''' calls the wrong server operation or misses its typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartByGLMapCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartByGLMapCodeResponse
        
        ''' <summary>
        ''' "UpDate" with a capital D is part of the Action URI and must be kept as written.
        ''' Renaming the method alone is not enough, because the Action string still decides which
        ''' server operation is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpDateGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpDateGLChart(ByVal request As PelnoVik.RS_CALSAVOEquity.UpDateGLChartRequest) As PelnoVik.RS_CALSAVOEquity.UpDateGLChartResponse
        
        ''' <summary>
        ''' One request object goes in and one response object comes back. Whatever the service
        ''' takes or returns lives on GetGLChartForMJRequest and GetGLChartForMJResponse, not in
        ''' this signature. Each operation has its own request class, so passing a
        ''' GetGLChartForMJ_SearchRequest here fails at compile time. Nothing checks that the Action
        ''' string and the method name agree, though.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJResponse
        
        ''' <summary>
        ''' The underscore in GetGLChartForMJ_Search belongs to both the method name and the Action.
        ''' This is a separate server operation from GetGLChartForMJ, not an overload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_Search", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ_Search(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchRequest) As PelnoVik.RS_CALSAVOEquity.GetGLChartForMJ_SearchResponse
        
        ''' <summary>
        ''' IsOneWay is not set on any operation in this interface, so each one, this included, is
        ''' request-reply. A call blocks the calling thread until a reply, a fault or the binding's
        ''' send timeout arrives. Only synchronous signatures are declared here. A caller that must
        ''' not block has to run the call on another thread itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLMapLibCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetGLMapLibCodeResponse
        
        ''' <summary>
        ''' XmlSerializerFormat is set on the operation, so XmlSerializer writes
        ''' GetDataByPrefixRequest and reads GetDataByPrefixResponse. Their public read/write
        ''' members and any XML attributes on them decide the wire shape. Renaming a public member
        ''' of either class changes the element name the service sees, unless an XML attribute keeps
        ''' the old name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefix", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByPrefix(ByVal request As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixRequest) As PelnoVik.RS_CALSAVOEquity.GetDataByPrefixResponse
        
        ''' <summary>
        ''' GetPaymentMode and GetPaymentModeLookUp below are two separate server operations, each
        ''' with its own Action and message classes. Switching a caller from one to the other
        ''' changes which server operation runs, not merely the shape of the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentMode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentMode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetPaymentModeRequest) As PelnoVik.RS_CALSAVOEquity.GetPaymentModeResponse
        
        ''' <summary>
        ''' "LookUp" here has a capital U, while GetBankAccLookupByPaymentEntity further down uses
        ''' "Lookup". Both spellings are part of their Action strings, and Action matching is
        ''' case-sensitive. Neither should be normalized to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentModeLookUp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpRequest) As PelnoVik.RS_CALSAVOEquity.GetPaymentModeLookUpResponse
        
        ''' <summary>
        ''' Name and Namespace on each FaultContractAttribute describe the XML element of the fault
        ''' detail the service sends. With SupportFaults:=true, XmlSerializer reads that detail into
        ''' ServiceFault. ServiceFault's XML root name and namespace must therefore agree with these
        ''' two values, or the detail is not matched to the declared fault type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitution", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinancialInstitution(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionRequest) As PelnoVik.RS_CALSAVOEquity.GetFinancialInstitutionResponse
        
        ''' <summary>
        ''' Every operation in this interface uses the same fault Namespace string, and Name is
        ''' always "ServiceFault". One ServiceFault class serves them all. A change to that class
        ''' changes how faults are read for every operation at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetSettlementCodeResponse
        
        ''' <summary>
        ''' ServiceFault is the only declared fault type on every operation. FaultException(Of T)
        ''' derives from FaultException, which derives from CommunicationException, and the first
        ''' matching catch wins. A catch for FaultException(Of ServiceFault) around any of these
        ''' calls must therefore come before catches for those base types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAssetClass", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAssetClass(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAssetClassRequest) As PelnoVik.RS_CALSAVOEquity.GetAssetClassResponse
        
        ''' <summary>
        ''' GetBankAccByPaymentEntity and GetBankAccLookupByPaymentEntity name the same selection
        ''' but are separate operations with separate request and response classes. The contract
        ''' gives no sign that one response can stand in for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccByPaymentEntityResponse
        
        ''' <summary>
        ''' Neither Style nor Use is set on XmlSerializerFormat, so the defaults apply: document
        ''' style with literal use. The message body is plain XML shaped only by the request and
        ''' response classes, with no SOAP encoding rules on top.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccLookupByPaymentEntityResponse
        
        ''' <summary>
        ''' "BankAccount" is spelled out in this name and Action, while the neighbouring operations
        ''' use "BankAcc". The spelling is part of the Action string and must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetails", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountDetails(ByVal request As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsRequest) As PelnoVik.RS_CALSAVOEquity.GetBankAccountDetailsResponse
        
        ''' <summary>
        ''' This read comes right before UpdateBankAcc in the interface. SessionMode is not set, and
        ''' no operation sets IsInitiating or IsTerminating, so each call is independent. The
        ''' contract itself does not tie an update to an earlier read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAcc(ByVal request As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccRequest) As PelnoVik.RS_CALSAVOEquity.GetDataByBankAccResponse
        
        ''' <summary>
        ''' This changes data on the service. As with every request-reply call, a client-side
        ''' timeout does not tell whether the service has already applied the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAcc(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateBankAccRequest) As PelnoVik.RS_CALSAVOEquity.UpdateBankAccResponse
        
        ''' <summary>
        ''' This is the read side of the fee accrual operations; UpdateFeeAccrualList and
        ''' AddToFeeAccrualTable below write. The contract keeps no state between calls. Anything an
        ''' update needs from this result has to be placed in the update's own request object by the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFund", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualListByFund(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualListByFundResponse
        
        ''' <summary>
        ''' Changes stored fee accrual rows. A ServiceFault means the service reported a failure,
        ''' but the shown contract does not say whether a partial update remains.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualList", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeAccrualList(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListRequest) As PelnoVik.RS_CALSAVOEquity.UpdateFeeAccrualListResponse
        
        ''' <summary>
        ''' Adds rows rather than updating them. Calling it again with the same request is not shown
        ''' to be rejected by anything in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTable", ReplyAction:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddToFeeAccrualTable(ByVal request As PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableRequest) As PelnoVik.RS_CALSAVOEquity.AddToFeeAccrualTableResponse
        
        ''' <summary>
        ''' This name differs from GetFeeAccrualDetByFundNFeeTypeNBAseNCurr only by the trailing
        ''' part, yet the two are separate server operations with separate message classes.
        ''' Switching to the longer one changes which operation runs, not just which filters apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeType", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeResponse
        
        ''' <summary>
        ''' The Action, ReplyAction and fault Action strings are split across lines with "&amp; _".
        ''' They concatenate to exactly "GetFeeAccrualDetByFundNFeeTypeNBAseNCurr" plus the suffix.
        ''' When editing, keep the pieces joining with no added spaces, and keep the odd casing
        ''' "NBAse", because Action matching is case-sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCu"& _ 
            "rr", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCur"& _ 
            "rResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCur"& _ 
            "rServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As PelnoVik.RS_CALSAVOEquity.GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse
        
        ''' <summary>
        ''' This operation and GetTempAccrualDateByFundGrpFeeNDate below differ only by "Temp" in
        ''' the name and Action. Their request classes are different types, so the compiler catches
        ''' a call that passes the wrong request. An edit that adds or drops "Temp" in an Action
        ''' string would still compile, but the call would silently go to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' This is the "Temp" variant of the operation above. It has its own response class, so
        ''' code written against one response cannot take the other's result without changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetTempAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' Three operations share the GLAssetFinGrp naming: this one, the ByGLNRptGrp query below
        ''' and UpdateGLAssetFinGrpCalsavo. Each is a separate request-reply call. The contract does
        ''' not define how their messages relate to one another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpData", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpData(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataRequest) As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpDataResponse
        
        ''' <summary>
        ''' Each attribute block joins its attributes with a comma and a trailing " _" continuation,
        ''' and the last one closes with "&gt;  _" before the Function line. When an attribute is
        ''' added or removed, keep that punctuation on every line, or the interface will not
        ''' compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpRequest) As PelnoVik.RS_CALSAVOEquity.GetGLAssetFinGrpByGLNRptGrpResponse
        
        ''' <summary>
        ''' Writes to the service. The same timeout caveat as UpdateBankAcc applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGLAssetFinGrpCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.UpdateGLAssetFinGrpCalsavoResponse
        
        ''' <summary>
        ''' "EOM" and "PM" are part of the Action and must stay as written. This read and
        ''' CreatePMPmtJournal below are separate request-reply calls. With no session and no
        ''' IsInitiating or IsTerminating set, the contract imposes no order between them and
        ''' carries no state from one to the next.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetEOMPMFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' Creates journals on the service. If the call times out on the client, the journal may or
        ''' may not have been written, so check before sending the same request again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePMPmtJournal(ByVal request As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalRequest) As PelnoVik.RS_CALSAVOEquity.CreatePMPmtJournalResponse
        
        ''' <summary>
        ''' This is the wrap-fee read, named alongside CreateWrapFeePmtJournal and
        ''' AutoWrapFeeBalSetOff below. As with the other operations, the contract enforces no call
        ''' order among the three. Any sequence a workflow needs is kept by the calling code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateRequest) As PelnoVik.RS_CALSAVOEquity.GetWrapFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' Creates wrap-fee payment journals. The timeout caveat on CreatePMPmtJournal applies here
        ''' too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateWrapFeePmtJournal(ByVal request As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalRequest) As PelnoVik.RS_CALSAVOEquity.CreateWrapFeePmtJournalResponse
        
        ''' <summary>
        ''' Unlike every other operation, this takes no arguments and returns a Boolean directly
        ''' instead of a request/response message pair. The service alone decides which balances are
        ''' offset, because the caller sends no selection. The shown contract does not define what
        ''' False means. A ServiceFault still arrives as FaultException(Of ServiceFault), not as a
        ''' False result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOff", ReplyAction:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_CALSAVOEquity.ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoWrapFeeBalSetOff() As Boolean
    End Interface
    
End Namespace
