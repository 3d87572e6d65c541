' Declares the client-side WCF contract for a remote cash-management service: each method is a
' SOAP request-reply operation that a channel or client proxy sends to the endpoint configured
' under this contract. Most operations wrap their inputs in a request message type and return a
' matching response type. GetMaxPrintPage, ClearPlacements, DeleteAllFoCshPositionTrn and
' FENNODEXCashFlowInsertDeleteCCCBRPFP instead take plain parameters and return an Integer,
' nothing or a Boolean. Every operation uses the XmlSerializer format with faults enabled, so a
' server error arrives as a typed ServiceFault rather than a generic fault. Option Strict Off lets
' callers use late binding and implicit narrowing conversions, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace RS_SysaVel
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of the client endpoint in configuration,
    ''' or no endpoint is found for this interface. Each Action, ReplyAction and fault Action string
    ''' must match the server's contract character for character, or the message is not dispatched.
    ''' Where a string is split with the &amp; _ continuation, only the joined value counts. The Sub
    ''' operations have no IsOneWay setting, so they still use request-reply and the caller blocks
    ''' until the reply or a ServiceFault returns. Each FaultContract's Name and Namespace must
    ''' match the server's fault detail, or the fault cannot be read as ServiceFault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_SysaVel.ISysaVelService")>  _
    Public Interface ISysaVelService
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRptCashFlowDetails(ByVal request As GetRptCashFlowDetailsRequest) As GetRptCashFlowDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPage", ReplyAction:="http://tempuri.org/ISysaVelService/GetMaxPrintPageResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetMaxPrintPage() As Integer
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRCBankDetails(ByVal request As GetRCBankDetailsRequest) As GetRCBankDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashPoolFund(ByVal request As GetCashPoolFundRequest) As GetCashPoolFundResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponent", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashPoolFundComponent(ByVal request As GetCashPoolFundComponentRequest) As GetCashPoolFundComponentResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetGLBankBalance(ByVal request As GetGLBankBalanceRequest) As GetGLBankBalanceResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetGLBankBalance_NonSelectedCurrency(ByVal request As GetGLBankBalance_NonSelectedCurrencyRequest) As GetGLBankBalance_NonSelectedCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoCshProposeTrn(ByVal request As UpdateFoCshProposeTrnRequest) As UpdateFoCshProposeTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailable", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRCashSODCashAvailable(ByVal request As GetRCashSODCashAvailableRequest) As GetRCashSODCashAvailableResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashByFundCode(ByVal request As GetCashByFundCodeRequest) As GetCashByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshMstFundView", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshMstFundViewResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCshMstFundView(ByVal request As GetCshMstFundViewRequest) As GetCshMstFundViewResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrp", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundGrpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashByFundGrp(ByVal request As GetCashByFundGrpRequest) As GetCashByFundGrpResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureToday", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCshProposeDealMatureToday(ByVal request As GetCshProposeDealMatureTodayRequest) As GetCshProposeDealMatureTodayResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjection", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashProjection(ByVal request As GetCashProjectionRequest) As GetCashProjectionResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummary", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashProjectionSummary(ByVal request As GetCashProjectionSummaryRequest) As GetCashProjectionSummaryResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateService"& _ 
            "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As GetCashProjectionSummaryTotalSumSameDateRequest) As GetCashProjectionSummaryTotalSumSameDateResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashProjectionSummarywithGLBankBalance(ByVal request As GetCashProjectionSummarywithGLBankBalanceRequest) As GetCashProjectionSummarywithGLBankBalanceResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlag", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagServiceF"& _ 
            "aultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As GetCashProjectionSummaryByTodaySettFlagRequest) As GetCashProjectionSummaryByTodaySettFlagResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetDataByFundAndValuedDate(ByVal request As GetDataByFundAndValuedDateRequest) As GetDataByFundAndValuedDateResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCshProposeTrnByCshTrnID(ByVal request As GetFoCshProposeTrnByCshTrnIDRequest) As GetFoCshProposeTrnByCshTrnIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDeal", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeleteFoCshProposeDeal(ByVal request As DeleteFoCshProposeDealRequest) As DeleteFoCshProposeDealResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function AddTBFundBankDetails(ByVal request As AddTBFundBankDetailsRequest) As AddTBFundBankDetailsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPlacement", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPlacementResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UploadCashPlacement(ByVal request As UploadCashPlacementRequest) As UploadCashPlacementResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UploadProposeTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UploadProposeTrn(ByVal request As UploadProposeTrnRequest) As UploadProposeTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePostionTrnTranIncomeByEventID(ByVal request As UpdatePostionTrnTranIncomeByEventIDRequest) As UpdatePostionTrnTranIncomeByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As UpdatePostionTrnCashRollOverFlagByEventIDRequest) As UpdatePostionTrnCashRollOverFlagByEventIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashTrnListingByFundAndDate(ByVal request As GetCashTrnListingByFundAndDateRequest) As GetCashTrnListingByFundAndDateResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDateServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashTrnListingByFundGrpTradeDate(ByVal request As GetCashTrnListingByFundGrpTradeDateRequest) As GetCashTrnListingByFundGrpTradeDateResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngine", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashLimitEngineResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngineServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashLimitEngine(ByVal request As GetCashLimitEngineRequest) As GetCashLimitEngineResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/ClearPlacements", ReplyAction:="http://tempuri.org/ISysaVelService/ClearPlacementsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/ClearPlacementsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub ClearPlacements(ByVal flag As Integer)
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Sub DeleteAllFoCshPositionTrn()
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function getDataForRptCshPlacementSlip(ByVal request As getDataForRptCshPlacementSlipRequest) As getDataForRptCshPlacementSlipResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHolding", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function getDataForRptCshHolding(ByVal request As getDataForRptCshHoldingRequest) As getDataForRptCshHoldingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGlobalLimit", ReplyAction:="http://tempuri.org/ISysaVelService/GetGlobalLimitResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGlobalLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetGlobalLimit(ByVal request As GetGlobalLimitRequest) As GetGlobalLimitResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntity", ReplyAction:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetRepoMaturityByPaymentEntity(ByVal request As GetRepoMaturityByPaymentEntityRequest) As GetRepoMaturityByPaymentEntityResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExists", ReplyAction:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function CheckCashFlowExists(ByVal request As CheckCashFlowExistsRequest) As CheckCashFlowExistsResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetAll_FoCshBankDetail(ByVal request As GetAll_FoCshBankDetailRequest) As GetAll_FoCshBankDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_Currency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_FoCshBankDetailByFund_Currency(ByVal request As Get_FoCshBankDetailByFund_CurrencyRequest) As Get_FoCshBankDetailByFund_CurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyResp"& _ 
            "onse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyServi"& _ 
            "ceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Update_FoCshBankDetail(ByVal request As Update_FoCshBankDetailRequest) As Update_FoCshBankDetailResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNType", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCshFlowByIDDateFundNType(ByVal request As GetCshFlowByIDDateFundNTypeRequest) As GetCshFlowByIDDateFundNTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCshTranByBreachID(ByVal request As GetFoCshTranByBreachIDRequest) As GetFoCshTranByBreachIDResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateFoCshPositionTrn(ByVal request As UpdateFoCshPositionTrnRequest) As UpdateFoCshPositionTrnResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApproval", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCshPositionTrnTranApproval(ByVal request As GetFoCshPositionTrnTranApprovalRequest) As GetFoCshPositionTrnTranApprovalResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibus", ReplyAction:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function EditPlacementOmnibus(ByVal request As EditPlacementOmnibusRequest) As EditPlacementOmnibusResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPoolFundResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UploadCashPoolFund(ByVal request As UploadCashPoolFundRequest) As UploadCashPoolFundResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetAllPlacementExceptCbyFundGrpCode(ByVal request As GetAllPlacementExceptCbyFundGrpCodeRequest) As GetAllPlacementExceptCbyFundGrpCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCshBufferSetting(ByVal request As GetFoCshBufferSettingRequest) As GetFoCshBufferSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DeleteBufferSetting(ByVal request As DeleteBufferSettingRequest) As DeleteBufferSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateBufferSettingResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UpdateBufferSetting(ByVal request As UpdateBufferSettingRequest) As UpdateBufferSettingResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetFoCshBufferSettingByFundCode(ByVal request As GetFoCshBufferSettingByFundCodeRequest) As GetFoCshBufferSettingByFundCodeResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlow", ReplyAction:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function UploadNorrotorCashFlow(ByVal request As UploadNorrotorCashFlowRequest) As UploadNorrotorCashFlowResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/EmailPlacementSlipResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function EmailPlacementSlip(ByVal request As EmailPlacementSlipRequest) As EmailPlacementSlipResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFP", ReplyAction:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFPResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function FENNODEXCashFlowInsertDeleteCCCBRPFP(ByVal v_bRPFP As Boolean, ByVal v_bCCCB As Boolean, ByVal v_bExcludeUnsettle As Boolean) As Boolean
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurr", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurrResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurrServiceFault"& _ 
            "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function GetCashFlowBySettlementLegFlagCurr(ByVal request As GetCashFlowBySettlementLegFlagCurrRequest) As GetCashFlowBySettlementLegFlagCurrResponse
        
        '''<remarks/>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/ImportCFNorrotor", ReplyAction:="http://tempuri.org/ISysaVelService/ImportCFNorrotorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/ImportCFNorrotorServiceFaultFault", Name:="ServiceFa"& _ 
            "ult", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ImportCFNorrotor(ByVal request As ImportCFNorrotorRequest) As ImportCFNorrotorResponse
        
    End Interface
    
End Namespace
