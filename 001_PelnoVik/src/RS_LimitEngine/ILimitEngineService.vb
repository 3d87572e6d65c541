' Defines the WCF service contract that a limit engine client proxy binds to through the
' configuration name on the interface. Every operation except GenRadarAuditAttributes takes one
' request object and returns one response object, both named after the operation, so each call's
' inputs and outputs travel as a single wrapper each way. Every operation uses XmlSerializer
' formatting with fault support and declares ServiceFault as its typed fault. All calls are
' independent request-reply exchanges: the contract declares no session, call order, transaction
' flow or shared state.
Option Strict On
Option Explicit On


Namespace RS_LimitEngine
    
    ''' <summary>
    ''' A client endpoint's contract setting must match the ConfigurationName string, not the
    ''' interface's .NET name. Keep this value in step with the configuration file, or the client
    ''' cannot find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_LimitEngine.ILimitEngineService")>  _
    Public Interface ILimitEngineService
        
        ''' <summary>
        ''' Each operation pairs an Action with a ReplyAction formed by appending Response, and a
        ''' fault Action formed by appending ServiceFaultFault. For GetLimit that gives
        ''' GetLimitResponse and GetLimitServiceFaultFault under the same contract prefix. WCF
        ''' dispatches by these strings, so they must match the service exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetLimit", ReplyAction:="http://tempuri.org/ILimitEngineService/GetLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimit(ByVal request As GetLimitRequest) As GetLimitResponse
        
        ''' <summary>
        ''' XmlSerializerFormat means XmlSerializer writes GetLimitDetailsRequest and
        ''' GetLimitDetailsResponse. Only their public read/write members travel, and they need a
        ''' parameterless constructor. SupportFaults:=True makes the ServiceFault detail go through
        ''' XmlSerializer too, instead of DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetLimitDetails", ReplyAction:="http://tempuri.org/ILimitEngineService/GetLimitDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetLimitDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimitDetails(ByVal request As GetLimitDetailsRequest) As GetLimitDetailsResponse
        
        ''' <summary>
        ''' The batch operation is still a single request-reply exchange. Whatever the batch holds
        ''' goes out inside one GetLimit_BatchRequest and comes back inside one
        ''' GetLimit_BatchResponse, so a fault fails the whole call rather than part of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetLimit_Batch", ReplyAction:="http://tempuri.org/ILimitEngineService/GetLimit_BatchResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetLimit_BatchServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimit_Batch(ByVal request As GetLimit_BatchRequest) As GetLimit_BatchResponse
        
        ''' <summary>
        ''' GetLimit_Batch_Cash has its own wrapper types and its own Action. It shares no message
        ''' type with GetLimit_Batch or GetLimit_Cash, even though the names overlap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetLimit_Batch_Cash", ReplyAction:="http://tempuri.org/ILimitEngineService/GetLimit_Batch_CashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetLimit_Batch_CashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimit_Batch_Cash(ByVal request As GetLimit_Batch_CashRequest) As GetLimit_Batch_CashResponse
        
        ''' <summary>
        ''' A ServiceFault raised here reaches the caller as FaultException(Of ServiceFault), with
        ''' the fault Action ending in GetLimit_CashServiceFaultFault. Exceptions of other types are
        ''' not mapped to this declared fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetLimit_Cash", ReplyAction:="http://tempuri.org/ILimitEngineService/GetLimit_CashResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetLimit_CashServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLimit_Cash(ByVal request As GetLimit_CashRequest) As GetLimit_CashResponse
        
        ''' <summary>
        ''' The fault Action literal is split across two lines with &amp; _. VB joins the pieces
        ''' into one constant, GetBreachDetails_TransactionServiceFaultFault, with no space. Any
        ''' edit must keep the two halves joining exactly, or fault matching breaks.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachDetails_Transaction", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachDetails_TransactionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachDetails_TransactionServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachDetails_Transaction(ByVal request As GetBreachDetails_TransactionRequest) As GetBreachDetails_TransactionResponse
        
        ''' <summary>
        ''' As in the transaction variant, the break falls inside the word Fault. This does no harm,
        ''' because only the joined constant reaches WCF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachDetails_DataTable", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachDetails_DataTableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachDetails_DataTableServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachDetails_DataTable(ByVal request As GetBreachDetails_DataTableRequest) As GetBreachDetails_DataTableResponse
        
        ''' <summary>
        ''' Inputs and outputs can change only through the wrapper types. Adding a member to
        ''' GetDealerFOTotalRequest or GetDealerFOTotalResponse changes the message without changing
        ''' this signature or its Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetDealerFOTotal", ReplyAction:="http://tempuri.org/ILimitEngineService/GetDealerFOTotalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetDealerFOTotalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDealerFOTotal(ByVal request As GetDealerFOTotalRequest) As GetDealerFOTotalResponse
        
        ''' <summary>
        ''' The fault Action breaks between ServiceFault and the final Fault. Joined, it reads
        ''' GetPriceLimitByStock_TranTypeServiceFaultFault, which follows the same suffix rule as
        ''' the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetPriceLimitByStock_TranType", ReplyAction:="http://tempuri.org/ILimitEngineService/GetPriceLimitByStock_TranTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetPriceLimitByStock_TranTypeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetPriceLimitByStock_TranType(ByVal request As GetPriceLimitByStock_TranTypeRequest) As GetPriceLimitByStock_TranTypeResponse
        
        ''' <summary>
        ''' The contract declares only synchronous methods. A caller's thread waits here until
        ''' GetTenorLimitResponse or a fault arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetTenorLimit", ReplyAction:="http://tempuri.org/ILimitEngineService/GetTenorLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetTenorLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetTenorLimit(ByVal request As GetTenorLimitRequest) As GetTenorLimitResponse
        
        ''' <summary>
        ''' GetDealerLimit and the _SBL operation below are separate on the wire. The service picks
        ''' the handler by Action string, not by any field inside the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetDealerLimit", ReplyAction:="http://tempuri.org/ILimitEngineService/GetDealerLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetDealerLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDealerLimit(ByVal request As GetDealerLimitRequest) As GetDealerLimitResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetDealerLimit_SBL", ReplyAction:="http://tempuri.org/ILimitEngineService/GetDealerLimit_SBLResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetDealerLimit_SBLServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDealerLimit_SBL(ByVal request As GetDealerLimit_SBLRequest) As GetDealerLimit_SBLResponse
        
        ''' <summary>
        ''' This fault Action splits mid-word, after ServiceFaultF. The joined constant is still the
        ''' operation name plus ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetSBLUnitLimitByFundStock", ReplyAction:="http://tempuri.org/ILimitEngineService/GetSBLUnitLimitByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetSBLUnitLimitByFundStockServiceFaultF"& _ 
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSBLUnitLimitByFundStock(ByVal request As GetSBLUnitLimitByFundStockRequest) As GetSBLUnitLimitByFundStockResponse
        
        ''' <summary>
        ''' Like every operation in this interface, this one declares ServiceFault as its only typed
        ''' fault. So one catch for FaultException(Of ServiceFault) covers faults declared by any
        ''' call here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/UTFComplianceCheck", ReplyAction:="http://tempuri.org/ILimitEngineService/UTFComplianceCheckResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/UTFComplianceCheckServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UTFComplianceCheck(ByVal request As UTFComplianceCheckRequest) As UTFComplianceCheckResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetVetoByFundStock", ReplyAction:="http://tempuri.org/ILimitEngineService/GetVetoByFundStockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetVetoByFundStockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoByFundStock(ByVal request As GetVetoByFundStockRequest) As GetVetoByFundStockResponse
        
        ''' <summary>
        ''' This is a separate operation from GetVetoByFundStock. WCF matches on the full Action
        ''' string, so the shorter name is never taken as a prefix of this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetVetoByFundStockWithSS", ReplyAction:="http://tempuri.org/ILimitEngineService/GetVetoByFundStockWithSSResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetVetoByFundStockWithSSServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetVetoByFundStockWithSS(ByVal request As GetVetoByFundStockWithSSRequest) As GetVetoByFundStockWithSSResponse
        
        ''' <summary>
        ''' Update operations use the same request-reply shape as the lookups and return a response
        ''' object. The caller learns of completion, or gets a fault, before it continues.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/UpdateBreachAprTrn", ReplyAction:="http://tempuri.org/ILimitEngineService/UpdateBreachAprTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/UpdateBreachAprTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachAprTrn(ByVal request As UpdateBreachAprTrnRequest) As UpdateBreachAprTrnResponse
        
        ''' <summary>
        ''' Nothing in the contract ties UpdateBreachDetailTrn to UpdateBreachAprTrn. No transaction
        ''' flow or call order is declared, so a caller that needs both must sequence them itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/UpdateBreachDetailTrn", ReplyAction:="http://tempuri.org/ILimitEngineService/UpdateBreachDetailTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/UpdateBreachDetailTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateBreachDetailTrn(ByVal request As UpdateBreachDetailTrnRequest) As UpdateBreachDetailTrnResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductType", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductTypeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachAprTrnByProductType(ByVal request As GetBreachAprTrnByProductTypeRequest) As GetBreachAprTrnByProductTypeResponse
        
        ''' <summary>
        ''' The _TradeDate variant is its own operation with its own wrappers. Its fault Action
        ''' splits before erviceFaultFault and joins to
        ''' GetBreachAprTrnByProductType_TradeDateServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductType_TradeDate", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductType_TradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByProductType_TradeDateS"& _ 
            "erviceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachAprTrnByProductType_TradeDate(ByVal request As GetBreachAprTrnByProductType_TradeDateRequest) As GetBreachAprTrnByProductType_TradeDateResponse
        
        ''' <summary>
        ''' The Action and ReplyAction are both split after Complian, and each must join to the
        ''' exact operation name, plus Response for the reply. The fault Action splits at a
        ''' different point, after Compliance, but joins to the same name plus ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitByDealerByComplian"& _ 
            "ceAssetClassByType", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitByDealerByComplian"& _ 
            "ceAssetClassByTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitByDealerByCompliance"& _ 
            "AssetClassByTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByType(ByVal request As GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeRequest) As GetBreachAprTrnByAdditionalLimitByDealerByComplianceAssetClassByTypeResponse
        
        ''' <summary>
        ''' The operation name already ends in RequestList, so applying the naming rule gives the
        ''' wrapper GetBreachAprTrnByAdditionalLimitRequestListRequest. The doubled Request comes
        ''' from that rule, not from a different message shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitRequestList", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitRequestListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByAdditionalLimitRequestL"& _ 
            "istServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachAprTrnByAdditionalLimitRequestList(ByVal request As GetBreachAprTrnByAdditionalLimitRequestListRequest) As GetBreachAprTrnByAdditionalLimitRequestListResponse
        
        ''' <summary>
        ''' This lookup and GetBreachDetailByBreachID below are separate round trips, so a caller
        ''' that needs both results makes two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByBreachID", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachAprTrnByBreachIDServiceFaultFaul"& _ 
            "t", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachAprTrnByBreachID(ByVal request As GetBreachAprTrnByBreachIDRequest) As GetBreachAprTrnByBreachIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetBreachDetailByBreachID", ReplyAction:="http://tempuri.org/ILimitEngineService/GetBreachDetailByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetBreachDetailByBreachIDServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetBreachDetailByBreachID(ByVal request As GetBreachDetailByBreachIDRequest) As GetBreachDetailByBreachIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFEALimit", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFEALimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFEALimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFEALimit(ByVal request As GetFEALimitRequest) As GetFEALimitResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetRadarAuditTrn", ReplyAction:="http://tempuri.org/ILimitEngineService/GetRadarAuditTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetRadarAuditTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRadarAuditTrn(ByVal request As GetRadarAuditTrnRequest) As GetRadarAuditTrnResponse
        
        ''' <summary>
        ''' This is the only operation without wrapper types: it takes a bare Integer and returns a
        ''' Boolean. With XmlSerializer formatting, WCF wraps intProceess and the result in elements
        ''' named after the operation and the parameter. Renaming the parameter therefore changes
        ''' the request message the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GenRadarAuditAttributes", ReplyAction:="http://tempuri.org/ILimitEngineService/GenRadarAuditAttributesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GenRadarAuditAttributesServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GenRadarAuditAttributes(ByVal intProceess As Integer) As Boolean
        
        ''' <summary>
        ''' UpdateFoTempWorkingTrn is independent of the lookups that follow. The contract does not
        ''' make any of them read what this call writes within a shared session.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/UpdateFoTempWorkingTrn", ReplyAction:="http://tempuri.org/ILimitEngineService/UpdateFoTempWorkingTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/UpdateFoTempWorkingTrnServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateFoTempWorkingTrn(ByVal request As UpdateFoTempWorkingTrnRequest) As UpdateFoTempWorkingTrnResponse
        
        ''' <summary>
        ''' Each GetFoTempWorkingTrnBy lookup below is a distinct operation with its own request and
        ''' response types. The service dispatches by Action rather than by checking which key the
        ''' request carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionID", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTempWorkingTrnBySectionID(ByVal request As GetFoTempWorkingTrnBySectionIDRequest) As GetFoTempWorkingTrnBySectionIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByTempTrnID", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByTempTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByTempTrnIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTempWorkingTrnByTempTrnID(ByVal request As GetFoTempWorkingTrnByTempTrnIDRequest) As GetFoTempWorkingTrnByTempTrnIDResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByProductType", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByProductTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByProductTypeServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTempWorkingTrnByProductType(ByVal request As GetFoTempWorkingTrnByProductTypeRequest) As GetFoTempWorkingTrnByProductTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByUser", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnByUserServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTempWorkingTrnByUser(ByVal request As GetFoTempWorkingTrnByUserRequest) As GetFoTempWorkingTrnByUserResponse
        
        ''' <summary>
        ''' This is the last operation in the contract. Its fault Action splits inside Stock and
        ''' joins to GetFoTempWorkingTrnBySectionID_Fund_StockServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionID_Fund_Stock", ReplyAction:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionID_Fund_StockResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(PelnoVik.RS_LimitEngine.ServiceFault), Action:="http://tempuri.org/ILimitEngineService/GetFoTempWorkingTrnBySectionID_Fund_St"& _ 
            "ockServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetFoTempWorkingTrnBySectionID_Fund_Stock(ByVal request As GetFoTempWorkingTrnBySectionID_Fund_StockRequest) As GetFoTempWorkingTrnBySectionID_Fund_StockResponse
        
    End Interface
    
End Namespace
