' Declares the client-side contract for a remote SOAP accounting service: each method maps one
' request/reply exchange onto a named operation, covering GL charts, payment modes, bank accounts,
' fee accruals, GL asset financial groups and fee payment journals. A caller obtains a channel or
' proxy for this interface from WCF and calls a method. The runtime serializes the argument with
' XmlSerializer, sends it under the operation's Action, and accepts the reply by its ReplyAction.
' Errors the service reports as a ServiceFault detail surface as FaultException(Of ServiceFault).
' The contract holds no state and sets no call order, so each operation stands on its own.
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_CALSAVOBond
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint in configuration must give as its
    ''' contract to bind to this interface. Renaming the interface leaves that key unchanged, but
    ''' editing this string breaks the endpoint lookup. No SessionMode is set, so sessions are
    ''' allowed but not required. No operation is marked as initiating or terminating, which is why
    ''' the methods below can be called in any order.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOBond.ISDFAccountingService"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface ISDFAccountingService
        
        ''' <summary>
        ''' Every operation in the interface carries the same three attributes. The service
        ''' dispatches on the Action string, and the client expects the ReplyAction string back, so
        ''' both must stay identical to the service's; a mismatch fails the call instead of reaching
        ''' GetGLChart. The FaultContract lets a ServiceFault sent under its fault Action and
        ''' Namespace be read as a typed fault. SupportFaults:=true makes the XmlSerializer, not the
        ''' DataContractSerializer, read that fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChart(ByVal request As GetGLChartRequest) As GetGLChartResponse
        
        ''' <summary>
        ''' Its filter travels inside GetGLChartByGLMapCodeRequest. In every operation here except
        ''' AutoWrapFeeBalSetOff, all inputs and outputs sit in one request type and one response
        ''' type. Adding a field therefore means changing those types, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartByGLMapCode(ByVal request As GetGLChartByGLMapCodeRequest) As GetGLChartByGLMapCodeResponse
        
        ''' <summary>
        ''' The Action keeps the capital D of UpDate, and the service matches on the Action, not on
        ''' the method name. Renaming the method alone changes nothing on the wire, but editing the
        ''' Action text does. Nothing in the contract ties this call to an earlier GL chart read: it
        ''' is a separate exchange whose outcome comes back in UpDateGLChartResponse or as a
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpDateGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpDateGLChart(ByVal request As UpDateGLChartRequest) As UpDateGLChartResponse
        
        ''' <summary>
        ''' GetGLChartForMJ and GetGLChartForMJ_Search share a prefix but are distinct on the wire,
        ''' because dispatch compares the whole Action string. Each has its own request and response
        ''' types, so a request built for one cannot be passed to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ(ByVal request As GetGLChartForMJRequest) As GetGLChartForMJResponse
        
        ''' <summary>
        ''' The underscore in GetGLChartForMJ_Search is carried into its Action, its ReplyAction and
        ''' its fault Action. All three must keep it to match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_Search", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ_Search(ByVal request As GetGLChartForMJ_SearchRequest) As GetGLChartForMJ_SearchResponse
        
        ''' <summary>
        ''' The reads from here through GetAssetClass follow the pattern of the GL chart reads. Each
        ''' is a single request object in, a single response object out, with typed ServiceFault
        ''' errors and no ordering between calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLMapLibCode(ByVal request As GetGLMapLibCodeRequest) As GetGLMapLibCodeResponse
        
        ''' <summary>
        ''' The prefix and any other criteria travel in GetDataByPrefixRequest. The contract sets no
        ''' limit on how many rows come back, so the reply size is capped only by the client
        ''' binding's MaxReceivedMessageSize. A reply larger than that fails the call on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefix", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByPrefix(ByVal request As GetDataByPrefixRequest) As GetDataByPrefixResponse
        
        ''' <summary>
        ''' GetPaymentMode and GetPaymentModeLookUp are separate operations with separate request
        ''' and response types. Nothing in the contract links them, so a caller picks one by the
        ''' shape of the response it needs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentMode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentMode(ByVal request As GetPaymentModeRequest) As GetPaymentModeResponse
        
        ''' <summary>
        ''' The Action keeps the capital U of LookUp. Case matters in the Action comparison, so the
        ''' spelling must stay as shown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentModeLookUp(ByVal request As GetPaymentModeLookUpRequest) As GetPaymentModeLookUpResponse
        
        ''' <summary>
        ''' GetFinancialInstitution, GetSettlementCode and GetAssetClass differ only in their Action
        ''' strings and their wrapper types. Adding another read of this kind means copying all
        ''' three attributes and changing every operation name inside the Action, ReplyAction and
        ''' fault Action together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitution", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinancialInstitution(ByVal request As GetFinancialInstitutionRequest) As GetFinancialInstitutionResponse
        
        ''' <summary>
        ''' The fault Action is built as the operation's Action followed by ServiceFaultFault. A new
        ''' operation must follow the same pattern, or its faults will not be recognised as
        ''' ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementCode(ByVal request As GetSettlementCodeRequest) As GetSettlementCodeResponse
        
        ''' <summary>
        ''' A call to GetAssetClass that faults throws FaultException(Of ServiceFault) only when the
        ''' fault arrives under the Action and Namespace given here. Any other fault surfaces as an
        ''' untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAssetClass", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAssetClass(ByVal request As GetAssetClassRequest) As GetAssetClassResponse
        
        ''' <summary>
        ''' GetBankAccByPaymentEntity and GetBankAccLookupByPaymentEntity take the payment entity
        ''' inside their own request types. They are distinct operations, so switching from one to
        ''' the other means changing both the request built and the response read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPaymentEntity(ByVal request As GetBankAccByPaymentEntityRequest) As GetBankAccByPaymentEntityResponse
        
        ''' <summary>
        ''' The Lookup variant's Action contains the word Lookup in lower-case l, unlike
        ''' GetPaymentModeLookUp. Each Action must be kept exactly as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As GetBankAccLookupByPaymentEntityRequest) As GetBankAccLookupByPaymentEntityResponse
        
        ''' <summary>
        ''' GetBankAccountDetails, GetDataByBankAcc and UpdateBankAcc form the bank account group.
        ''' Each call is independent, so a read followed by UpdateBankAcc is two exchanges with no
        ''' shared session or lock from this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetails", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountDetails(ByVal request As GetBankAccountDetailsRequest) As GetBankAccountDetailsResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAcc(ByVal request As GetDataByBankAccRequest) As GetDataByBankAccResponse
        
        ''' <summary>
        ''' UpdateBankAcc reports its result in UpdateBankAccResponse or as a ServiceFault. A client
        ''' timeout does not tell whether the service applied the change, because each call is a
        ''' plain request/reply with nothing in the contract to correlate a retry with the first
        ''' attempt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAcc(ByVal request As UpdateBankAccRequest) As UpdateBankAccResponse
        
        ''' <summary>
        ''' The fee accrual operations from here through GetTempAccrualDateByFundGrpFeeNDate all
        ''' pass their keys, such as fund, fee type or date, inside request types. The contract only
        ''' fixes which Action carries which type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFund", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualListByFund(ByVal request As GetFeeAccrualListByFundRequest) As GetFeeAccrualListByFundResponse
        
        ''' <summary>
        ''' UpdateFeeAccrualList and AddToFeeAccrualTable are separate Actions with separate request
        ''' types. Choosing between an update and an add is the caller's decision, made by which
        ''' method it calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualList", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeAccrualList(ByVal request As UpdateFeeAccrualListRequest) As UpdateFeeAccrualListResponse
        
        ''' <summary>
        ''' As with UpdateBankAcc, a timed-out AddToFeeAccrualTable leaves the caller unable to tell
        ''' from this contract whether the add took place, since the call carries no session or
        ''' correlation of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTable", ReplyAction:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddToFeeAccrualTable(ByVal request As AddToFeeAccrualTableRequest) As AddToFeeAccrualTableResponse
        
        ''' <summary>
        ''' GetFeeAccrualDetByFundNFeeType and the longer NBAseNCurr operation below are different
        ''' Actions. Passing more keys means calling the other operation, not filling extra fields
        ''' in this request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeType", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As GetFeeAccrualDetByFundNFeeTypeRequest) As GetFeeAccrualDetByFundNFeeTypeResponse
        
        ''' <summary>
        ''' The split literals are joined into one constant: the Action pieces join to end in NCurr,
        ''' and the ReplyAction pieces join to end in NCurrResponse, matching the operation name.
        ''' When editing, keep every piece and its joining ampersand, or the Action sent will no
        ''' longer match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCur"& _ 
            "r", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrSer"& _ 
            "viceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse
        
        ''' <summary>
        ''' The fault Action is spread over two joined literals. The joined text is what must match
        ''' the service, so a change to either piece changes the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As GetAccrualDateByFundGrpFeeNDateRequest) As GetAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' GetTempAccrualDateByFundGrpFeeNDate has its own Action and types, distinct from
        ''' GetAccrualDateByFundGrpFeeNDate above. The two cannot be swapped by changing only which
        ''' request object is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateResponse"& _ 
            ""),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As GetTempAccrualDateByFundGrpFeeNDateRequest) As GetTempAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' The GL asset financial group operations from here through UpdateGLAssetFinGrpCalsavo
        ''' pair reads with a write. Each is an independent exchange with no ordering imposed by the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpData", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataServiceFaultFault", Name:="ServiceFault"& _ 
            "", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpData(ByVal request As GetGLAssetFinGrpDataRequest) As GetGLAssetFinGrpDataResponse
        
        ''' <summary>
        ''' The key parts named in GetGLAssetFinGrpByGLNRptGrp travel in its request type. Its fault
        ''' Action is again a joined literal whose combined text must match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As GetGLAssetFinGrpByGLNRptGrpRequest) As GetGLAssetFinGrpByGLNRptGrpResponse
        
        ''' <summary>
        ''' The Name argument is split as Serv and iceFault, which join to ServiceFault, the same
        ''' fault name used by every other operation. It must stay equal, because all of them
        ''' declare the same ServiceFault detail type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoServiceFaultFault", Name:="Serv"& _ 
            "iceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGLAssetFinGrpCalsavo(ByVal request As UpdateGLAssetFinGrpCalsavoRequest) As UpdateGLAssetFinGrpCalsavoResponse
        
        ''' <summary>
        ''' The ReplyAction is split so that Respons and e join to end in Response. The reply is
        ''' accepted only when its action equals that joined text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateRespons"& _ 
            "e"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As GetEOMPMFeeAccrualByFundGrpNDateRequest) As GetEOMPMFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' CreatePMPmtJournal is a separate exchange from the accrual read above. Any link between
        ''' the accrual data fetched and the journal created is carried by what the caller puts in
        ''' CreatePMPmtJournalRequest, not by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalServiceFaultFault", Name:="Service"& _ 
            "Fault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePMPmtJournal(ByVal request As CreatePMPmtJournalRequest) As CreatePMPmtJournalResponse
        
        ''' <summary>
        ''' GetWrapFeeAccrualByFundGrpNDate mirrors the EOM PM read above for wrap fees. It has its
        ''' own Action and types, so the two are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As GetWrapFeeAccrualByFundGrpNDateRequest) As GetWrapFeeAccrualByFundGrpNDateResponse
        
        ''' <summary>
        ''' The Name split into S and erviceFault joins to ServiceFault. As with CreatePMPmtJournal,
        ''' the journal content comes only from CreateWrapFeePmtJournalRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalServiceFaultFault", Name:="S"& _ 
            "erviceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateWrapFeePmtJournal(ByVal request As CreateWrapFeePmtJournalRequest) As CreateWrapFeePmtJournalResponse
        
        ''' <summary>
        ''' This is the only operation with no request type and a plain Boolean result. Because it
        ''' is wrapped by default, WCF sends an element named after the operation with no
        ''' parameters, and unwraps the Boolean from the reply. Service errors still arrive as
        ''' FaultException(Of ServiceFault), so False and an exception are two different outcomes
        ''' the caller must handle separately.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOff", ReplyAction:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffServiceFaultFault", Name:="Servi"& _ 
            "ceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoWrapFeeBalSetOff() As Boolean
        
    End Interface

End Namespace
