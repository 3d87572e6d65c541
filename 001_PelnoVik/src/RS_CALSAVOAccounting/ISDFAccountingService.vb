' Declares the remote accounting operations a WCF client can call, one method per service
' operation, each sending a single request object and getting back a single response object,
' except the final Boolean call. Every operation is bound to fixed action and reply-action
' strings, which the service must match exactly for a call to be dispatched. Every operation also
' declares the same ServiceFault detail type, so a service-side failure can reach the caller as a
' typed fault. The calls are synchronous and independent: nothing in the contract requires one
' operation to be called before another, and no state is shared between them.
Option Strict On
Option Explicit On


Namespace RS_CALSAVOAccounting
    
    ''' <summary>
    ''' ConfigurationName is the text an endpoint's contract setting in configuration must match
    ''' exactly, so renaming the interface or namespace has no effect on config lookup but changing
    ''' this string does. With no Namespace given, the contract falls back to the WCF default
    ''' namespace, which is why every action below starts with the same prefix followed by the
    ''' interface name. The service must expose a contract with identical operation names and
    ''' actions, or calls fail to dispatch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOAccounting.ISDFAccountingService")>  _
    Public Interface ISDFAccountingService
        
        ''' <summary>
        ''' Shows the pattern every operation follows: Action is the contract prefix plus the
        ''' operation name, ReplyAction is that action plus "Response", and the fault action is that
        ''' action plus "ServiceFaultFault". For example, GetGLChart replies on GetGLChartResponse
        ''' and faults on GetGLChartServiceFaultFault. XmlSerializerFormat makes XmlSerializer
        ''' handle the request and response, and SupportFaults extends that to the ServiceFault
        ''' detail. The ServiceFault type therefore has to stay serializable by XmlSerializer, with
        ''' public members and a parameterless constructor.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChart(ByVal request As GetGLChartRequest) As GetGLChartResponse
        
        ''' <summary>
        ''' Has its own action, separate from GetGLChart, so the service tells the two calls apart
        ''' by action alone, even if both return similar data. WCF does not allow two operations in
        ''' one contract to share a name. A new variant of a lookup therefore needs a new method
        ''' name and its own action strings, as here, rather than an overload.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartByGLMapCode(ByVal request As GetGLChartByGLMapCodeRequest) As GetGLChartByGLMapCodeResponse
        
        ''' <summary>
        ''' The capital D in "UpDate" is part of the method name and so part of the action and reply
        ''' strings. Correcting the casing on the client alone would produce actions the service
        ''' does not recognise, and the call would fail to dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpDateGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpDateGLChart(ByVal request As UpDateGLChartRequest) As UpDateGLChartResponse
        
        ''' <summary>
        ''' The ServiceFault detail is matched by element name and namespace. The Name and Namespace
        ''' here must agree with what the service writes into the fault. Otherwise the client
        ''' receives a plain FaultException instead of a FaultException of ServiceFault, and a catch
        ''' block for the typed fault will not run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ(ByVal request As GetGLChartForMJRequest) As GetGLChartForMJResponse
        
        ''' <summary>
        ''' The underscore in the method name is carried into the action, reply and fault strings
        ''' unchanged. All three must keep it if the operation is renamed on either side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_Search", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ_Search(ByVal request As GetGLChartForMJ_SearchRequest) As GetGLChartForMJ_SearchResponse
        
        ''' <summary>
        ''' Like every operation here it blocks the calling thread until a reply or fault arrives.
        ''' Callers on a UI thread should run it in the background if the service may be slow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLMapLibCode(ByVal request As GetGLMapLibCodeRequest) As GetGLMapLibCodeResponse
        
        ''' <summary>
        ''' The request object is passed whole as the single message argument, and the response
        ''' comes back the same way. Fields added to the request type travel in the same message,
        ''' without any change to this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefix", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByPrefix(ByVal request As GetDataByPrefixRequest) As GetDataByPrefixResponse
        
        ''' <summary>
        ''' Uses the same three-part action naming as the operations before it. The reply and fault
        ''' strings can be derived from the method name without reading the attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentMode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentMode(ByVal request As GetPaymentModeRequest) As GetPaymentModeResponse
        
        ''' <summary>
        ''' Is a separate operation from GetPaymentMode, with its own request and response types. A
        ''' change to one pair of types does not affect the other's message shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentModeLookUp(ByVal request As GetPaymentModeLookUpRequest) As GetPaymentModeLookUpResponse
        
        ''' <summary>
        ''' Follows the shared fault contract. An exception thrown on the service side reaches the
        ''' caller either as the typed ServiceFault or, if the service did not wrap it, as a general
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitution", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinancialInstitution(ByVal request As GetFinancialInstitutionRequest) As GetFinancialInstitutionResponse
        
        ''' <summary>
        ''' Its action, reply action and fault action all end in the operation name followed by the
        ''' fixed suffixes, so the three strings must be renamed together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementCode(ByVal request As GetSettlementCodeRequest) As GetSettlementCodeResponse
        
        ''' <summary>
        ''' Like every operation here it is serialized with XmlSerializer, not
        ''' DataContractSerializer. The request and response types must follow XmlSerializer rules
        ''' for element names and ordering.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAssetClass", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAssetClass(ByVal request As GetAssetClassRequest) As GetAssetClassResponse
        
        ''' <summary>
        ''' The fault action is written as two string pieces joined with &amp; and a line
        ''' continuation. Visual Basic joins the constants before the attribute is applied, so the
        ''' value is the single string ending GetBankAccByPaymentEntityServiceFaultFa plus "ult",
        ''' giving GetBankAccByPaymentEntityServiceFaultFault. Any edit must keep the joined text
        ''' identical.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPaymentEntity(ByVal request As GetBankAccByPaymentEntityRequest) As GetBankAccByPaymentEntityResponse
        
        ''' <summary>
        ''' Splits the fault action the same way. The first piece ends in "Servic" and the second
        ''' starts with "eFaultFault", so together they read
        ''' GetBankAccLookupByPaymentEntityServiceFaultFault. Editing either piece in isolation can
        ''' silently drop or double letters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As GetBankAccLookupByPaymentEntityRequest) As GetBankAccLookupByPaymentEntityResponse
        
        ''' <summary>
        ''' Is separate from the two lookups by payment entity above, with its own action, so the
        ''' service routes it independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetails", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountDetails(ByVal request As GetBankAccountDetailsRequest) As GetBankAccountDetailsResponse
        
        ''' <summary>
        ''' The fault contract repeats the same Name and Namespace as every other operation here.
        ''' One ServiceFault type serves the whole contract, and a change to its shape affects every
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAcc(ByVal request As GetDataByBankAccRequest) As GetDataByBankAccResponse
        
        ''' <summary>
        ''' Sends its request and waits for a response object before returning. A write that fails
        ''' on the service side surfaces as a fault exception here, not as an empty response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAcc(ByVal request As UpdateBankAccRequest) As UpdateBankAccResponse
        
        ''' <summary>
        ''' Has a different action from UpdateBankAcc, so the two can coexist, and the service
        ''' treats them as unrelated operations despite the similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAccNo(ByVal request As UpdateBankAccNoRequest) As UpdateBankAccNoResponse
        
        ''' <summary>
        ''' The odd mixed casing in this name is reproduced letter for letter in the action, reply
        ''' and fault strings. It must stay exactly as written to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVO", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOBankAccCALSAVO(ByVal request As GetaaDORDAVIOBankAccCALSAVORequest) As GetaaDORDAVIOBankAccCALSAVOResponse
        
        ''' <summary>
        ''' Uses the standard suffix pattern: the reply ends GetBankAccByPKResponse and the fault
        ''' ends GetBankAccByPKServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPK", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPKResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPKServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPK(ByVal request As GetBankAccByPKRequest) As GetBankAccByPKResponse
        
        ''' <summary>
        ''' Is distinct from GetDataByBankAcc in both name and action. A call to one never reaches
        ''' the other's handler on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNo", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAccNo(ByVal request As GetDataByBankAccNoRequest) As GetDataByBankAccNoResponse
        
        ''' <summary>
        ''' Is one of a group of operations whose names start with or include FeeAccrual. Each has
        ''' its own request and response pair, so they change independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFund", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualListByFund(ByVal request As GetFeeAccrualListByFundRequest) As GetFeeAccrualListByFundResponse
        
        ''' <summary>
        ''' A write call. As with every operation in this contract, nothing here batches or retries
        ''' it, so a timeout leaves the caller unsure whether the update was applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualList", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeAccrualList(ByVal request As UpdateFeeAccrualListRequest) As UpdateFeeAccrualListResponse
        
        ''' <summary>
        ''' Adds through its own action. Calling it twice sends two separate messages, and the
        ''' contract itself does nothing to suppress a duplicate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTable", ReplyAction:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddToFeeAccrualTable(ByVal request As AddToFeeAccrualTableRequest) As AddToFeeAccrualTableResponse
        
        ''' <summary>
        ''' The fault action is split after "Service", and the second piece "FaultFault" completes
        ''' it to GetFeeAccrualDetByFundNFeeTypeServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeType", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As GetFeeAccrualDetByFundNFeeTypeRequest) As GetFeeAccrualDetByFundNFeeTypeResponse
        
        ''' <summary>
        ''' The longest name here. Its fault action is split inside "NCurr": the first piece ends
        ''' "NBAseNCu" and the second begins "rrServiceFaultFault", and the capitalised A in "NBAse"
        ''' must also stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurr", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCu"& _ 
            "rrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse
        
        ''' <summary>
        ''' The fault action is split after "Servic", and the joined result is
        ''' GetAccrualDateByFundGrpFeeNDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As GetAccrualDateByFundGrpFeeNDateRequest) As GetAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' Differs from GetAccrualDateByFundGrpFeeNDate only by the "Temp" prefix, which alone
        ''' separates the two actions. The fault string is split after "Ser", and "viceFaultFault"
        ''' completes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As GetTempAccrualDateByFundGrpFeeNDateRequest) As GetTempAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' Follows the standard action, reply and fault pattern, with no string splitting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpData", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpData(ByVal request As GetGLAssetFinGrpDataRequest) As GetGLAssetFinGrpDataResponse
        
        ''' <summary>
        ''' The fault action is split after "ServiceFau", and "ltFault" completes it to
        ''' GetGLAssetFinGrpByGLNRptGrpServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpServiceFau"& _ 
            "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As GetGLAssetFinGrpByGLNRptGrpRequest) As GetGLAssetFinGrpByGLNRptGrpResponse
        
        ''' <summary>
        ''' This write operation carries "Calsavo" in its name and actions. Its fault action is split
        ''' across two lines and must rejoin exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGLAssetFinGrpCalsavo(ByVal request As UpdateGLAssetFinGrpCalsavoRequest) As UpdateGLAssetFinGrpCalsavoResponse
        
        ''' <summary>
        ''' The fault action is split after "Serv", and "iceFaultFault" completes it to
        ''' GetEOMPMFeeAccrualByFundGrpNDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateServ"& _ 
            "iceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As GetEOMPMFeeAccrualByFundGrpNDateRequest) As GetEOMPMFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' Follows the standard three-string pattern in full. Its reply action is
        ''' CreatePMPmtJournalResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePMPmtJournal(ByVal request As CreatePMPmtJournalRequest) As CreatePMPmtJournalResponse
        
        ''' <summary>
        ''' The fault action is split after "Servic", giving
        ''' GetWrapFeeAccrualByFundGrpNDateServiceFaultFault once joined.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As GetWrapFeeAccrualByFundGrpNDateRequest) As GetWrapFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' The fault action is split after "ServiceFaultF", and "ault" completes it. As with every
        ''' split string here, the pieces must rejoin to the action plus "ServiceFaultFault".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateWrapFeePmtJournal(ByVal request As CreateWrapFeePmtJournalRequest) As CreateWrapFeePmtJournalResponse
        
        ''' <summary>
        ''' Unlike every other operation here, it takes no request object and returns a plain
        ''' Boolean rather than a response type. The caller learns only true or false, and anything
        ''' else must come from a ServiceFault. It still uses the same action naming and fault
        ''' contract as the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOff", ReplyAction:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoWrapFeeBalSetOff() As Boolean
        
    End Interface
    
End Namespace
