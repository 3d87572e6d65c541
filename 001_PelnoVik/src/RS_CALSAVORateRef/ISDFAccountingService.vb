' Declares the client side of a WCF service contract for accounting operations, with one
' synchronous remote call per method. Every operation except the last takes a single request
' wrapper object and returns a single response wrapper. Each of those is tied to fixed SOAP action
' strings that the server dispatches on, is serialized with XmlSerializer, and declares
' ServiceFault as its typed fault. A proxy or channel built on this interface blocks the calling
' thread until the reply or a fault arrives. The contract holds no state and imposes no order of
' calls. Option Strict and Option Explicit turn narrowing conversions, late binding and undeclared
' variables into compile errors.
Option Strict On
Option Explicit On


Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' ConfigurationName is the contract name that a client endpoint in the application
    ''' configuration must give in order to be bound to this interface. Renaming the interface or
    ''' its namespace in code leaves this string, and so the configuration match, unchanged. Editing
    ''' the string means the configuration has to follow. There is no XmlSerializerFormat at
    ''' interface level, so only operations that carry it themselves use XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFAccountingService")>  _
    Public Interface ISDFAccountingService
        
        ''' <summary>
        ''' Action is the SOAP action sent with the request, and ReplyAction is the one expected on
        ''' the reply. Both are given explicitly rather than derived from the method name, so they
        ''' must equal the server's strings exactly and do not change if the method is renamed.
        ''' SupportFaults:=true makes the ServiceFault detail go through XmlSerializer as well,
        ''' matching the message body format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChart(ByVal request As GetGLChartRequest) As GetGLChartResponse
        
        ''' <summary>
        ''' Catching FaultException(Of ServiceFault) around this call yields the fault detail sent
        ''' by the server. A timeout or a communication error surfaces as a different exception type
        ''' and carries no ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartByGLMapCode(ByVal request As GetGLChartByGLMapCodeRequest) As GetGLChartByGLMapCodeResponse
        
        ''' <summary>
        ''' The casing UpDate, unlike the other Update operations, is part of both action strings.
        ''' Actions are compared as exact strings, so normalising the spelling inside the attribute
        ''' would stop the server from matching the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpDateGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpDateGLChart(ByVal request As UpDateGLChartRequest) As UpDateGLChartResponse
        
        ''' <summary>
        ''' Each operation has its own request and response wrapper types rather than shared ones.
        ''' The parameters of this call and of its _Search variant below can therefore differ, so
        ''' check each wrapper before substituting one call for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ(ByVal request As GetGLChartForMJRequest) As GetGLChartForMJResponse
        
        ''' <summary>
        ''' The underscore in the method name is carried into the action strings as written. The
        ''' action, not the VB identifier, is what the server matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_Search", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ_Search(ByVal request As GetGLChartForMJ_SearchRequest) As GetGLChartForMJ_SearchResponse
        
        ''' <summary>
        ''' With XmlSerializerFormat, the wrapper class's own shape and attributes decide element
        ''' names and order in the message. Changing a request or response class therefore changes
        ''' the wire format even when this signature stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLMapLibCode(ByVal request As GetGLMapLibCodeRequest) As GetGLMapLibCodeResponse
        
        ''' <summary>
        ''' The same ServiceFault type, fault name and fault namespace are declared on each
        ''' XmlSerializer operation. A fault sent under a different name or namespace would not
        ''' match this contract and would not arrive as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefix", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByPrefix(ByVal request As GetDataByPrefixRequest) As GetDataByPrefixResponse
        
        ''' <summary>
        ''' GetPaymentMode and GetPaymentModeLookUp below are separate operations with separate
        ''' wrappers. Nothing in this contract ties their results together, so a caller that needs
        ''' both makes two round trips.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentMode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentMode(ByVal request As GetPaymentModeRequest) As GetPaymentModeResponse
        
        ''' <summary>
        ''' As with every operation here, the whole selection travels inside the request object; the
        ''' method takes no other arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentModeLookUp(ByVal request As GetPaymentModeLookUpRequest) As GetPaymentModeLookUpResponse
        
        ''' <summary>
        ''' Because this call is synchronous, it holds the calling thread for the full round trip.
        ''' On a UI thread the interface stays unresponsive until the reply, the fault or the
        ''' binding's timeout arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitution", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinancialInstitution(ByVal request As GetFinancialInstitutionRequest) As GetFinancialInstitutionResponse
        
        ''' <summary>
        ''' Name and Namespace on the fault contract give the XML element name of the fault detail.
        ''' They are identical across these operations, so one ServiceFault handler can serve all of
        ''' them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementCode(ByVal request As GetSettlementCodeRequest) As GetSettlementCodeResponse
        
        ''' <summary>
        ''' The strings follow one pattern: the reply action is the request action with Response
        ''' appended, and the fault action appends ServiceFaultFault. An operation added by hand
        ''' must still copy the server's actual strings rather than rely on this pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAssetClass", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAssetClass(ByVal request As GetAssetClassRequest) As GetAssetClassResponse
        
        ''' <summary>
        ''' This operation and the lookup variant below differ at this level only in their wrappers
        ''' and action strings. The server picks which one runs from the action, not from the
        ''' request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPaymentEntity(ByVal request As GetBankAccByPaymentEntityRequest) As GetBankAccByPaymentEntityResponse
        
        ''' <summary>
        ''' The fault action is split over two lines with &amp; _. The pieces join at compile time
        ''' into one string with no added space, so any edit must keep the quoted halves contiguous;
        ''' a stray space inside the quotes changes the action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityServiceFaultF"& _ 
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As GetBankAccLookupByPaymentEntityRequest) As GetBankAccLookupByPaymentEntityResponse
        
        ''' <summary>
        ''' A ServiceFault is a reply the server chose to send, so the channel usually stays usable
        ''' afterwards. A communication exception typically leaves the channel faulted, and a new
        ''' proxy is then needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetails", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountDetails(ByVal request As GetBankAccountDetailsRequest) As GetBankAccountDetailsResponse
        
        ''' <summary>
        ''' Each response wrapper is the entire reply body, and callers read results from its
        ''' members. Code that consumes this response depends on the wrapper's shape, not on
        ''' anything declared in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAcc(ByVal request As GetDataByBankAccRequest) As GetDataByBankAccResponse
        
        ''' <summary>
        ''' No transaction flow attribute appears on this or any other operation. When several
        ''' writing calls are made in sequence, a fault on a later one leaves the earlier ones
        ''' already sent, and any undo is up to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAcc(ByVal request As UpdateBankAccRequest) As UpdateBankAccResponse
        
        ''' <summary>
        ''' The whole result comes back as one message, so a large list is bounded by the binding's
        ''' maximum received message size. Exceeding that limit raises a communication error on the
        ''' client, not a ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFund", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualListByFund(ByVal request As GetFeeAccrualListByFundRequest) As GetFeeAccrualListByFundResponse
        
        ''' <summary>
        ''' IsOneWay is left at its default of False, so the caller waits for a reply and sees any
        ''' ServiceFault. Making the call one-way would drop both the response wrapper and the fault
        ''' report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualList", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeAccrualList(ByVal request As UpdateFeeAccrualListRequest) As UpdateFeeAccrualListResponse
        
        ''' <summary>
        ''' Faults from this call share the ServiceFault type with the reading operations. The fault
        ''' detail, not the exception type, is what tells a rejected write apart from a failed read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTable", ReplyAction:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddToFeeAccrualTable(ByVal request As AddToFeeAccrualTableRequest) As AddToFeeAccrualTableResponse
        
        ''' <summary>
        ''' The fault action moves its last word, Fault, onto the next line. Joined, the two pieces
        ''' still end in ServiceFaultFault like every other fault action here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeType", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As GetFeeAccrualDetByFundNFeeTypeRequest) As GetFeeAccrualDetByFundNFeeTypeResponse
        
        ''' <summary>
        ''' Both the reply action and the fault action of this operation are split across lines.
        ''' Each pair of literals forms a single string, which must stay character-for-character
        ''' equal to what the server uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurr", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRe"& _ 
            "sponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrSe"& _ 
            "rviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse
        
        ''' <summary>
        ''' This operation and the Temp variant below have separate wrappers and actions. The Temp
        ''' prefix appears in both of that variant's action strings, so the action is what lets the
        ''' server tell the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As GetAccrualDateByFundGrpFeeNDateRequest) As GetAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' The reply action is split mid-word into Respon and se. Once joined, it must remain
        ''' exactly this operation's action followed by Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateRespon"& _ 
            "se"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As GetTempAccrualDateByFundGrpFeeNDateRequest) As GetTempAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' The order of declarations in this interface has no effect on the messages sent. Only
        ''' each operation's attributes and signature shape what goes on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpData", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpData(ByVal request As GetGLAssetFinGrpDataRequest) As GetGLAssetFinGrpDataResponse
        
        ''' <summary>
        ''' The fault action breaks the word Fault across the two literals. Reformatting must keep
        ''' the halves joined without spaces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpServiceFaultFau"& _ 
                "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As GetGLAssetFinGrpByGLNRptGrpRequest) As GetGLAssetFinGrpByGLNRptGrpResponse
        
        ''' <summary>
        ''' A ServiceFault here arrives only after the server has handled the request, but a timeout
        ''' does not say whether it did. Code that updates local state after this call should do so
        ''' only on a normal return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGLAssetFinGrpCalsavo(ByVal request As UpdateGLAssetFinGrpCalsavoRequest) As UpdateGLAssetFinGrpCalsavoResponse
        
        ''' <summary>
        ''' The fault action is split inside ServiceFaultFault. As with the other ByFundGrpNDate
        ''' operations, the group and date travel only inside the request wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateServiceFau"& _ 
                "ltFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As GetEOMPMFeeAccrualByFundGrpNDateRequest) As GetEOMPMFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' The Create and Update operations change data held by the service, and these calls are
        ''' synchronous. A timeout or a dropped connection leaves the caller unable to tell whether
        ''' the change was applied, so repeating the call is not automatically harmless. The same
        ''' applies to CreateWrapFeePmtJournal, UpdateFeeAccrualList, AddToFeeAccrualTable,
        ''' UpdateBankAcc, UpdateGLAssetFinGrpCalsavo and UpDateGLChart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePMPmtJournal(ByVal request As CreatePMPmtJournalRequest) As CreatePMPmtJournalResponse
        
        ''' <summary>
        ''' Nothing in the contract makes this call depend on another, even though it sits between
        ''' the two journal-creating operations. Any required sequence is up to the caller and the
        ''' server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As GetWrapFeeAccrualByFundGrpNDateRequest) As GetWrapFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' This operation has the same request-reply, typed-fault shape as CreatePMPmtJournal, so
        ''' callers handle three outcomes the same way for both. These are a normal return, a
        ''' FaultException(Of ServiceFault), or a communication failure that leaves the server-side
        ''' result unknown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateWrapFeePmtJournal(ByVal request As CreateWrapFeePmtJournalRequest) As CreateWrapFeePmtJournalResponse
        
        ''' <summary>
        ''' This operation differs from all the others. It takes no argument, returns a bare
        ''' Boolean, and has no FaultContract and no XmlSerializerFormat, so it uses WCF's default
        ''' DataContractSerializer and has no typed ServiceFault for the client to catch. With no
        ''' explicit Action, the action is derived from the contract's default namespace, the
        ''' interface name and the method name, so renaming any of these changes what the server
        ''' must match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOff", ReplyAction:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoWrapFeeBalSetOff() As Boolean
        
    End Interface
    
End Namespace
