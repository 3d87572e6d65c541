Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace RS_CALSAVOCash
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOCash.ISDFAccountingService")>  _
    Public Interface ISDFAccountingService
        
        ''' <summary>
        ''' WCF routes each message to a method by comparing the incoming Action header with the
        ''' Action set here, and the caller expects the reply under ReplyAction. Both strings must
        ''' therefore match the service exactly. For example, a message sent as ".../GetGLChart"
        ''' reaches this method, and its reply must carry ".../GetGLChartResponse". The
        ''' FaultContract lets a service error surface as FaultException(Of ServiceFault) with a
        ''' typed detail. Its Namespace must match the one the service writes, or the detail cannot
        ''' be read as ServiceFault. SupportFaults:=true makes that fault detail go through
        ''' XmlSerializer as well, consistent with the message bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChart(ByVal request As GetGLChartRequest) As GetGLChartResponse
        
        ''' <summary>
        ''' This operation shares the GetGLChart prefix but has its own Action and its own request
        ''' and response types. The two are separate endpoints on the service, not overloads, and a
        ''' request built for one cannot be sent through the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartByGLMapCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartByGLMapCode(ByVal request As GetGLChartByGLMapCodeRequest) As GetGLChartByGLMapCodeResponse
        
        ''' <summary>
        ''' Action strings are compared as exact text, so the capital D in "UpDate" is part of the
        ''' contract. It must stay as written, even though the sibling operations UpdateBankAcc and
        ''' UpdateBankAccNo spell "Update" differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChart", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpDateGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpDateGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpDateGLChart(ByVal request As UpDateGLChartRequest) As UpDateGLChartResponse
        
        ''' <summary>
        ''' GetGLChartForMJ and GetGLChartForMJ_Search are two distinct operations. The underscore
        ''' is part of the second one's Action, its ReplyAction and its fault Action, so all three
        ''' strings must keep it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ(ByVal request As GetGLChartForMJRequest) As GetGLChartForMJResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_Search", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLChartForMJ_SearchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLChartForMJ_Search(ByVal request As GetGLChartForMJ_SearchRequest) As GetGLChartForMJ_SearchResponse
        
        ''' <summary>
        ''' Like every operation here, this one blocks the calling thread until the reply or a fault
        ''' arrives, because the contract declares only synchronous methods. Transport failures and
        ''' timeouts arrive as communication exceptions, not as FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLMapLibCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLMapLibCode(ByVal request As GetGLMapLibCodeRequest) As GetGLMapLibCodeResponse
        
        ''' <summary>
        ''' The fault Action follows the pattern operation name plus "ServiceFaultFault", with the
        ''' doubled word. The text is compared exactly like the request Action, so it has to stay
        ''' verbatim for a fault reply to be matched to this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefix", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByPrefixServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByPrefix(ByVal request As GetDataByPrefixRequest) As GetDataByPrefixResponse
        
        ''' <summary>
        ''' GetPaymentMode and GetPaymentModeLookUp are separate operations. The capital U in
        ''' "LookUp" here differs from "Lookup" in GetBankAccLookupByPaymentEntity, and each
        ''' spelling must match its own service Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentMode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentMode(ByVal request As GetPaymentModeRequest) As GetPaymentModeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetPaymentModeLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPaymentModeLookUp(ByVal request As GetPaymentModeLookUpRequest) As GetPaymentModeLookUpResponse
        
        ''' <summary>
        ''' Every operation in this contract uses one shared fault declaration: the same
        ''' ServiceFault type, Name and Namespace. A caller can therefore catch FaultException(Of
        ''' ServiceFault) once around any of these calls instead of handling per-operation fault
        ''' types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitution", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFinancialInstitutionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFinancialInstitution(ByVal request As GetFinancialInstitutionRequest) As GetFinancialInstitutionResponse
        
        ''' <summary>
        ''' The name of this method and of its request and response types must line up with the
        ''' Action text. Renaming the method alone leaves the wire contract unchanged, because the
        ''' explicit Action, not the method name, decides routing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCode", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetSettlementCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSettlementCode(ByVal request As GetSettlementCodeRequest) As GetSettlementCodeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAssetClass", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAssetClassResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAssetClassServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAssetClass(ByVal request As GetAssetClassRequest) As GetAssetClassResponse
        
        ''' <summary>
        ''' This operation and GetBankAccLookupByPaymentEntity below take different request types
        ''' and use different Actions. Switching a caller from one to the other therefore means
        ''' building a different request object, not just calling another method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPaymentEntity(ByVal request As GetBankAccByPaymentEntityRequest) As GetBankAccByPaymentEntityResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntity", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccLookupByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccLookupByPaymentEntity(ByVal request As GetBankAccLookupByPaymentEntityRequest) As GetBankAccLookupByPaymentEntityResponse
        
        ''' <summary>
        ''' Each request and response type named in these signatures is serialized with
        ''' XmlSerializer because of the XmlSerializerFormat attribute. Only public read-write
        ''' members of those types travel on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetails", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccountDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccountDetails(ByVal request As GetBankAccountDetailsRequest) As GetBankAccountDetailsResponse
        
        ''' <summary>
        ''' GetDataByBankAcc, GetBankAccByPK and GetDataByBankAccNo are three separate operations
        ''' with distinct Actions. Choosing among them picks a different service entry point and a
        ''' different request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAcc(ByVal request As GetDataByBankAccRequest) As GetDataByBankAccResponse
        
        ''' <summary>
        ''' UpdateBankAcc and UpdateBankAccNo are dispatched independently by Action. The contract
        ''' does not tie them together, so calling one never triggers the other on the client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAcc", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAcc(ByVal request As UpdateBankAccRequest) As UpdateBankAccResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBankAccNo(ByVal request As UpdateBankAccNoRequest) As UpdateBankAccNoResponse
        
        ''' <summary>
        ''' The method name, Action, ReplyAction and fault Action all repeat the same mixed-case
        ''' text. Action matching is exact, so any change in letter case on one side breaks dispatch
        ''' for this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVO", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVOResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetaaDORDAVIOBankAccCALSAVOServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOBankAccCALSAVO(ByVal request As GetaaDORDAVIOBankAccCALSAVORequest) As GetaaDORDAVIOBankAccCALSAVOResponse
        
        ''' <summary>
        ''' Like the others, this operation accepts exactly one request object. WCF places that
        ''' object in the message body, so any key or filter values the service needs must be set on
        ''' the request before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPK", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetBankAccByPKResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetBankAccByPKServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBankAccByPK(ByVal request As GetBankAccByPKRequest) As GetBankAccByPKResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNo", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetDataByBankAccNoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataByBankAccNo(ByVal request As GetDataByBankAccNoRequest) As GetDataByBankAccNoResponse
        
        ''' <summary>
        ''' GetFeeAccrualListByFund, UpdateFeeAccrualList and AddToFeeAccrualTable are independent
        ''' request-reply operations. Nothing in this contract makes the update or add depend on a
        ''' prior read, so any required order rests with the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFund", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualListByFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualListByFund(ByVal request As GetFeeAccrualListByFundRequest) As GetFeeAccrualListByFundResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualList", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateFeeAccrualListServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFeeAccrualList(ByVal request As UpdateFeeAccrualListRequest) As UpdateFeeAccrualListResponse
        
        ''' <summary>
        ''' The Add and Update operations each return a response type rather than nothing. Even a
        ''' write waits for a reply message and can raise FaultException(Of ServiceFault) when the
        ''' service reports an error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTable", ReplyAction:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AddToFeeAccrualTableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddToFeeAccrualTable(ByVal request As AddToFeeAccrualTableRequest) As AddToFeeAccrualTableResponse
        
        ''' <summary>
        ''' The operation below extends this one's name and takes its own request type. The two are
        ''' not overloads and route to different service methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeType", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeType(ByVal request As GetFeeAccrualDetByFundNFeeTypeRequest) As GetFeeAccrualDetByFundNFeeTypeResponse
        
        ''' <summary>
        ''' The ReplyAction is split across two lines with the &amp; operator. VB joins the two
        ''' constant parts at compile time into one Action ending in "NBAseNCurrResponse". Any edit
        ''' must keep the joined text identical to the service's reply Action, including the "NBAse"
        ''' casing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurr", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAse" & _ 
            "NCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetFeeAccrualDetByFundNFeeTypeNBAseNCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFeeAccrualDetByFundNFeeTypeNBAseNCurr(ByVal request As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrRequest) As GetFeeAccrualDetByFundNFeeTypeNBAseNCurrResponse
        
        ''' <summary>
        ''' GetAccrualDateByFundGrpFeeNDate and GetTempAccrualDateByFundGrpFeeNDate differ only by
        ''' "Temp" in their names. They are distinct Actions, so a request sent to one is never
        ''' answered by the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetAccrualDateByFundGrpFeeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAccrualDateByFundGrpFeeNDate(ByVal request As GetAccrualDateByFundGrpFeeNDateRequest) As GetAccrualDateByFundGrpFeeNDateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetTempAccrualDateByFundGrpFeeNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTempAccrualDateByFundGrpFeeNDate(ByVal request As GetTempAccrualDateByFundGrpFeeNDateRequest) As GetTempAccrualDateByFundGrpFeeNDateResponse
        
        ''' <summary>
        ''' The three GLAssetFinGrp operations pair two reads with one update; the update's Action
        ''' ends in "Calsavo" and must be kept exactly so.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpData", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpDataServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpData(ByVal request As GetGLAssetFinGrpDataRequest) As GetGLAssetFinGrpDataResponse
        
        ''' <summary>
        ''' GetGLAssetFinGrpByGLNRptGrp uses its own request type. Switching from
        ''' GetGLAssetFinGrpData means building a different request object, not just a different
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrp", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetGLAssetFinGrpByGLNRptGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetGLAssetFinGrpByGLNRptGrp(ByVal request As GetGLAssetFinGrpByGLNRptGrpRequest) As GetGLAssetFinGrpByGLNRptGrpResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavo", ReplyAction:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/UpdateGLAssetFinGrpCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateGLAssetFinGrpCalsavo(ByVal request As UpdateGLAssetFinGrpCalsavoRequest) As UpdateGLAssetFinGrpCalsavoResponse
        
        ''' <summary>
        ''' GetEOMPMFeeAccrualByFundGrpNDate and CreatePMPmtJournal below are separate exchanges.
        ''' Any data the create call needs from the read must be carried over into its request
        ''' object by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetEOMPMFeeAccrualByFundGrpNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetEOMPMFeeAccrualByFundGrpNDate(ByVal request As GetEOMPMFeeAccrualByFundGrpNDateRequest) As GetEOMPMFeeAccrualByFundGrpNDateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreatePMPmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreatePMPmtJournal(ByVal request As CreatePMPmtJournalRequest) As CreatePMPmtJournalResponse
        
        ''' <summary>
        ''' This operation pairs with CreateWrapFeePmtJournal below in the same way as the EOMPM
        ''' read and create operations. The two calls are independent messages with separate Actions
        ''' and request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDate", ReplyAction:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/GetWrapFeeAccrualByFundGrpNDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetWrapFeeAccrualByFundGrpNDate(ByVal request As GetWrapFeeAccrualByFundGrpNDateRequest) As GetWrapFeeAccrualByFundGrpNDateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournal", ReplyAction:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/CreateWrapFeePmtJournalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CreateWrapFeePmtJournal(ByVal request As CreateWrapFeePmtJournalRequest) As CreateWrapFeePmtJournalResponse
        
        ''' <summary>
        ''' AutoWrapFeeBalSetOff differs from every other operation here: it has no request
        ''' parameter and returns a Boolean directly instead of a response object. WCF builds the
        ''' request and reply bodies itself from the operation name and return value, so a
        ''' service-side change to this signature breaks the wire format. Its fault Action is
        ''' written as a concatenation but is still compared as one exact string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOff", ReplyAction:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFAccountingService/AutoWrapFeeBalSetOffServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AutoWrapFeeBalSetOff() As Boolean
    End Interface
    
End Namespace
