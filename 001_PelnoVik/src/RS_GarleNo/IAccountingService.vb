' Declares the WCF service contract a client uses to call a remote accounting service over SOAP.
' Each operation sends one request message object and receives one response message object. WCF
' routes each call to the service by its Action URI and identifies the reply by its ReplyAction.
' Every operation uses XmlSerializer formatting and declares ServiceFault as a typed fault.
' Callers reach these operations through a WCF channel or client built on this interface.
Namespace RS_GarleNo
    
    ''' <summary>
    ''' The ConfigurationName is the value a client endpoint's contract setting in configuration
    ''' must match. Renaming it breaks the link between existing endpoint configuration and this
    ''' contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_GarleNo.IAccountingService")>  _
    Public Interface IAccountingService
        
        ''' <summary>
        ''' The Action strings here and on every operation below must equal the service's exactly,
        ''' because the SOAP Action header is how the service picks the operation. The fault
        ''' contract lets callers catch FaultException(Of ServiceFault). Its Name and Namespace must
        ''' match the service's fault type, or the fault detail cannot be read as ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByJournalID(ByVal request As PelnoVik.RS_GarleNo.GetLorvoVexManualJournalTrnByJournalIDRequest) As PelnoVik.RS_GarleNo.GetLorvoVexManualJournalTrnByJournalIDResponse
        
        ''' <summary>
        ''' All data for the update travels inside the single request wrapper. Adding or changing
        ''' fields means changing that request type, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrn", ReplyAction:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexManualJournalTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateLorvoVexManualJournalTrnRequest) As PelnoVik.RS_GarleNo.UpdateLorvoVexManualJournalTrnResponse
        
        ''' <summary>
        ''' This follows the same single-request, single-response pattern as the journal ID lookup.
        ''' A mismatch in the request type or Action only shows at run time, as a dispatch or
        ''' deserialization fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDate", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByAccDate(ByVal request As PelnoVik.RS_GarleNo.GetLorvoVexManualJournalTrnByAccDateRequest) As PelnoVik.RS_GarleNo.GetLorvoVexManualJournalTrnByAccDateResponse
        
        ''' <summary>
        ''' With SupportFaults set to True, fault details are serialized by XmlSerializer, the same
        ''' as the normal messages. Without it, a ServiceFault sent by the service would not be read
        ''' as the declared typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/ApproveByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/ApproveByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/ApproveByJournalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ApproveByJournalID(ByVal request As PelnoVik.RS_GarleNo.ApproveByJournalIDRequest) As PelnoVik.RS_GarleNo.ApproveByJournalIDResponse
        
        ''' <summary>
        ''' The response is typed per operation, so each result arrives already shaped as its
        ''' response class rather than as raw XML.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDate", ReplyAction:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadNAVbyValueDate(ByVal request As PelnoVik.RS_GarleNo.LoadNAVbyValueDateRequest) As PelnoVik.RS_GarleNo.LoadNAVbyValueDateResponse
        
        ''' <summary>
        ''' Only the request and response types and the URIs distinguish this operation from the
        ''' value-date load above. When copying an attribute block, all three Action strings must be
        ''' updated together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDate", ReplyAction:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadNAVDatabyFundCodeValueDate(ByVal request As PelnoVik.RS_GarleNo.LoadNAVDatabyFundCodeValueDateRequest) As PelnoVik.RS_GarleNo.LoadNAVDatabyFundCodeValueDateResponse
        
        ''' <summary>
        ''' This is the last operation in the contract. A new operation needs its own
        ''' OperationContract, FaultContract and XmlSerializerFormat attributes, like those above,
        ''' to behave the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/AddNewGLChart", ReplyAction:="http://tempuri.org/IAccountingService/AddNewGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/AddNewGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewGLChart(ByVal request As PelnoVik.RS_GarleNo.AddNewGLChartRequest) As PelnoVik.RS_GarleNo.AddNewGLChartResponse
        
    End Interface
    
End Namespace
