Option Strict On
Option Explicit On


Namespace RS_AssetClassPricingService
    
    ''' <summary>
    ''' Declares the WCF service contract for the accounting operations. ConfigurationName is the
    ''' contract name that a client endpoint in the application configuration must carry. Renaming
    ''' this value or the namespace without updating the config leaves clients unable to find an
    ''' endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_AssetClassPricingService.IAccountingService")>  _
    Public Interface IAccountingService
        
        ''' <summary>
        ''' Each operation takes one request message object and returns one response message. WCF
        ''' routes calls by the Action and ReplyAction strings, so these must match the service
        ''' exactly or the call is not dispatched. ServiceFault is the declared typed fault, and
        ''' SupportFaults:=true makes its detail serialize with XmlSerializer, like the message
        ''' bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByJournalID(ByVal request As GetLorvoVexManualJournalTrnByJournalIDRequest) As GetLorvoVexManualJournalTrnByJournalIDResponse
        
        ''' <summary>
        ''' The update's inputs and outputs travel only inside the request and response wrapper
        ''' types, so adding a parameter means changing those types, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrn", ReplyAction:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexManualJournalTrn(ByVal request As UpdateLorvoVexManualJournalTrnRequest) As UpdateLorvoVexManualJournalTrnResponse
        
        ''' <summary>
        ''' A declared fault from the service reaches callers as FaultException(Of ServiceFault),
        ''' while other server errors arrive as general faults or communication exceptions, so
        ''' callers should handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDate", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByAccDate(ByVal request As GetLorvoVexManualJournalTrnByAccDateRequest) As GetLorvoVexManualJournalTrnByAccDateResponse
        
        ''' <summary>
        ''' Approval has its own action string, and nothing in this contract makes callers fetch or
        ''' update a journal before approving it; any such order is up to callers and the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/ApproveByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/ApproveByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/ApproveByJournalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ApproveByJournalID(ByVal request As ApproveByJournalIDRequest) As ApproveByJournalIDResponse
        
        ''' <summary>
        ''' Like its siblings, the fault action is the operation action plus the ServiceFault
        ''' suffix. The fault namespace must match the service's data contract namespace for the
        ''' detail to deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDate", ReplyAction:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadNAVbyValueDate(ByVal request As LoadNAVbyValueDateRequest) As LoadNAVbyValueDateResponse
        
        ''' <summary>
        ''' A new operation needs its own unique Action and ReplyAction, the ServiceFault contract
        ''' and the same XmlSerializerFormat setting, or it will serialize differently from the
        ''' other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/AddNewGLChart", ReplyAction:="http://tempuri.org/IAccountingService/AddNewGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/AddNewGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewGLChart(ByVal request As AddNewGLChartRequest) As AddNewGLChartResponse
    End Interface
End Namespace
