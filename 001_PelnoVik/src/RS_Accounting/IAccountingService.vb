' Declares the client contract for an accounting service. It covers manual journal transactions
' (lookup by journal ID or accounting date, update, and approval), NAV loading, adding a GL chart,
' and fund bank balances. Every operation is request-reply, with one request wrapper in and one
' response wrapper out, both serialized by XmlSerializer. Every operation also declares
' ServiceFault as its typed fault. The interface holds no state and imposes no order between
' calls; a proxy implementing it sends each request independently.
Option Strict On
Option Explicit On


Namespace RS_Accounting
    
    ''' <summary>
    ''' Client endpoint configuration must reference this ConfigurationName as its contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_Accounting.IAccountingService")>  _
    Public Interface IAccountingService
        
        ''' <summary>
        ''' The FaultContract lets the service return a ServiceFault detail, which the caller
        ''' catches as FaultException(Of ServiceFault). Name and Namespace must match the service's
        ''' fault element exactly; otherwise the detail is not recognized and arrives as an untyped
        ''' fault. With SupportFaults set, XmlSerializer reads that detail as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByJournalIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByJournalID(ByVal request As GetLorvoVexManualJournalTrnByJournalIDRequest) As GetLorvoVexManualJournalTrnByJournalIDResponse
        
        ''' <summary>
        ''' This fault Action is assembled by concatenation across a continuation line. Only the
        ''' joined value is compared, so keep the pieces together when editing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrn", ReplyAction:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/UpdateLorvoVexManualJournalTrnServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateLorvoVexManualJournalTrn(ByVal request As UpdateLorvoVexManualJournalTrnRequest) As UpdateLorvoVexManualJournalTrnResponse
        
        ''' <summary>
        ''' This has the same shape as the journal-ID lookup but a different request wrapper and
        ''' Action. Calling the wrong one sends a different message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDate", ReplyAction:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetLorvoVexManualJournalTrnByAccDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLorvoVexManualJournalTrnByAccDate(ByVal request As GetLorvoVexManualJournalTrnByAccDateRequest) As GetLorvoVexManualJournalTrnByAccDateResponse
        
        ''' <summary>
        ''' Approval has its own request wrapper and Action. Nothing in this contract ties it to
        ''' UpdateLorvoVexManualJournalTrn, so this interface does not order the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/ApproveByJournalID", ReplyAction:="http://tempuri.org/IAccountingService/ApproveByJournalIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/ApproveByJournalIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ApproveByJournalID(ByVal request As ApproveByJournalIDRequest) As ApproveByJournalIDResponse
        
        ''' <summary>
        ''' Any filter for this call travels inside LoadNAVbyValueDateRequest. The fund-code variant
        ''' below is a separate operation with its own wrapper.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDate", ReplyAction:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/LoadNAVbyValueDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadNAVbyValueDate(ByVal request As LoadNAVbyValueDateRequest) As LoadNAVbyValueDateResponse
        
        ''' <summary>
        ''' The fault Action is split over two lines here. Editing it requires keeping the
        ''' concatenated result intact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDate", ReplyAction:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/LoadNAVDatabyFundCodeValueDateServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadNAVDatabyFundCodeValueDate(ByVal request As LoadNAVDatabyFundCodeValueDateRequest) As LoadNAVDatabyFundCodeValueDateResponse
        
        ''' <summary>
        ''' This write operation is declared with the same fault and serializer settings as the
        ''' reads, so callers handle its errors the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/AddNewGLChart", ReplyAction:="http://tempuri.org/IAccountingService/AddNewGLChartResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/AddNewGLChartServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddNewGLChart(ByVal request As AddNewGLChartRequest) As AddNewGLChartResponse
        
        ''' <summary>
        ''' The balance data comes back only inside GetFundBizDateBankBalResponse. As with the other
        ''' operations here, there is no Begin/End form, so the call blocks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IAccountingService/GetFundBizDateBankBal", ReplyAction:="http://tempuri.org/IAccountingService/GetFundBizDateBankBalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/IAccountingService/GetFundBizDateBankBalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFundBizDateBankBal(ByVal request As GetFundBizDateBankBalRequest) As GetFundBizDateBankBalResponse
        
    End Interface
    
End Namespace
