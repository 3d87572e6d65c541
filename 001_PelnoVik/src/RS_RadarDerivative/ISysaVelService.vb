' Declares the client contract for a remote cash service, so that a WCF channel or client built on
' it turns each method call into one message exchange. The service picks the handler by each
' attribute's Action string and answers with the matching ReplyAction. Most methods send one
' request object and receive one response object. GetMaxPrintPage, ClearPlacements,
' DeleteAllFoCshPositionTrn and FENNODEXCashFlowInsertDeleteCCCBRPFP send plain values or nothing.
' Every method declares the same ServiceFault fault and uses the XmlSerializer with fault support,
' and nothing here holds state between calls, so any order of calls is left to callers and the
' service.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace RS_RadarDerivative

    ''' <summary>
    ''' Client contract for the cash service. ConfigurationName is the string the endpoint's
    ''' contract attribute in configuration has to match. The .NET namespace PelnoVik is not part of
    ''' it, so the config entry reads "RS_RadarDerivative.ISysaVelService" and not the full type
    ''' name. If one side changes without the other, creating the client fails to find an endpoint.
    ''' GeneratedCodeAttribute marks this file as tool output, so hand edits are lost when the
    ''' service reference is updated. Every operation here is synchronous request-reply: the call
    ''' blocks the calling thread until a reply, a fault or the binding's timeout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_RadarDerivative.ISysaVelService")>
    Public Interface ISysaVelService

        ''' <summary>
        ''' Each operation builds its three Action strings from its name: the request Action ends in
        ''' "ISysaVelService/GetRptCashFlowDetails", the reply Action adds "Response" and the fault
        ''' Action adds "ServiceFaultFault". All three must equal the service's strings, or the
        ''' service rejects the request or the client fails on the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRptCashFlowDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetRptCashFlowDetails(ByVal request As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsRequest) As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsResponse

        ''' <summary>
        ''' Takes no arguments and returns the Integer unwrapped, so there is no response object to
        ''' check for Nothing. No Name is set on the OperationContract, so the method name also
        ''' names the request and reply wrapper elements, and renaming this method changes the
        ''' message the service expects. The value's range and meaning are set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPage", ReplyAction:="http://tempuri.org/ISysaVelService/GetMaxPrintPageResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetMaxPrintPageServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetMaxPrintPage() As Integer

        ''' <summary>
        ''' All input travels inside GetRCBankDetailsRequest, so adding an input means changing that
        ''' type, not this signature. On the receiving side the XmlSerializer ignores elements it
        ''' does not know, so a field that only one side has is silently dropped rather than
        ''' rejected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCBankDetailsResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetRCBankDetails(ByVal request As PelnoVik.RS_RadarDerivative.GetRCBankDetailsRequest) As PelnoVik.RS_RadarDerivative.GetRCBankDetailsResponse

        ''' <summary>
        ''' Because XmlSerializerFormat is applied, the request and response types are written by
        ''' the XmlSerializer: their public read-write members become XML elements. Renaming such a
        ''' member changes the element name on the wire unless an XML serialization attribute fixes
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashPoolFund(ByVal request As PelnoVik.RS_RadarDerivative.GetCashPoolFundRequest) As PelnoVik.RS_RadarDerivative.GetCashPoolFundResponse

        ''' <summary>
        ''' The FaultContract Name and Namespace must equal the detail element the service emits. If
        ''' they differ, the client cannot map the fault to ServiceFault, and the caller gets a
        ''' plain FaultException instead of FaultException(Of ServiceFault).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponent", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashPoolFundComponentServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashPoolFundComponent(ByVal request As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentRequest) As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentResponse

        ''' <summary>
        ''' A declared fault from this call surfaces as FaultException(Of ServiceFault), with the
        ''' fault data in its Detail property. Transport failures and timeouts surface as
        ''' CommunicationException or TimeoutException, which the fault contract does not cover.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalanceResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalanceServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetGLBankBalance(ByVal request As PelnoVik.RS_RadarDerivative.GetGLBankBalanceRequest) As PelnoVik.RS_RadarDerivative.GetGLBankBalanceResponse

        ''' <summary>
        ''' The underscore is part of the operation name and of every Action string. This operation
        ''' is separate from GetGLBankBalance, with its own request and response types, so a change
        ''' to one does not carry over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGLBankBalance_NonSelectedCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyRequest) As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyResponse

        ''' <summary>
        ''' Because the exchange is request-reply, a TimeoutException only tells the caller that no
        ''' reply arrived in time. If the service changes data for this call it may still have done
        ''' so, so a blind retry can apply the same change twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnResponse

        ''' <summary>
        ''' Request and response share the stem GetRCashSODCashAvailable, as in every request-object
        ''' operation here. Keep that pairing when adding operations so that each reply type matches
        ''' the request that asked for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailable", ReplyAction:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRCashSODCashAvailableServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetRCashSODCashAvailable(ByVal request As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableRequest) As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableResponse

        ''' <summary>
        ''' SupportFaults:=True makes the ServiceFault detail go through the XmlSerializer too.
        ''' ServiceFault therefore has to be XmlSerializer-compatible, with a public parameterless
        ''' constructor and public members, for the detail to be read back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundCodeResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashByFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashByFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashByFundCodeResponse

        ''' <summary>
        ''' The service dispatches on the Action header. If the service no longer offers an
        ''' operation under this Action, the call returns a fault saying the action is not
        ''' supported, rather than reaching any handler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshMstFundView", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshMstFundViewResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshMstFundViewServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCshMstFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetCshMstFundViewRequest) As PelnoVik.RS_RadarDerivative.GetCshMstFundViewResponse

        ''' <summary>
        ''' When every call goes through one client object, the operations share its channel. If
        ''' that channel faults after a transport error, later calls through it fail until the
        ''' client is aborted and a new one is created.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrp", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashByFundGrpResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashByFundGrpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashByFundGrp(ByVal request As PelnoVik.RS_RadarDerivative.GetCashByFundGrpRequest) As PelnoVik.RS_RadarDerivative.GetCashByFundGrpResponse

        ''' <summary>
        ''' The request object carries all inputs, so any date the service works with is either a
        ''' field of GetCshProposeDealMatureTodayRequest or is taken on the service side. This
        ''' contract fixes neither.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureToday", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshProposeDealMatureTodayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCshProposeDealMatureToday(ByVal request As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayRequest) As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayResponse

        ''' <summary>
        ''' Replies are limited by the binding's maximum received message size and reader quotas. A
        ''' reply over that limit fails on the client with a communication error, even though the
        ''' service completed the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjection", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashProjection(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionResponse

        ''' <summary>
        ''' GetCashProjection, this operation and the three variants after it are five distinct
        ''' operations. Each has its own Action and message types, so a change to one request type
        ''' leaves the others as they are.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummary", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashProjectionSummary(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryResponse

        ''' <summary>
        ''' The fault Action is split across two lines with &amp;. Both parts are constants, so the
        ''' compiler joins them into one attribute string, and the split between "FaultFa" and "ult"
        ''' leaves the value sent on the wire unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryTotalSumSameDateServiceFaultFa" &
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateResponse

        ''' <summary>
        ''' The lower-case "with" is part of the Action. Dispatch compares Actions as exact strings,
        ''' so writing "With" here would no longer reach the service's operation. The fault Action
        ''' is again joined at compile time from two constants.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalance", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummarywithGLBankBalanceServiceFaultF" &
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashProjectionSummarywithGLBankBalance(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceResponse

        ''' <summary>
        ''' Shares the ServiceFault contract with every other operation, so one handler for
        ''' FaultException(Of ServiceFault) can treat the service's declared errors from any call
        ''' here the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlag", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashProjectionSummaryByTodaySettFlagServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagResponse

        ''' <summary>
        ''' The XmlSerializer needs the request and response types to be public, with public
        ''' parameterless constructors. A type that lacks them makes the first call fail when the
        ''' serializer is built, not at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetDataByFundAndValuedDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateRequest) As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateResponse

        ''' <summary>
        ''' The Action ends in "ByCshTrnID" with a capital "ID". Dispatch compares the whole string,
        ''' so it must be kept character for character whenever the contract is regenerated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshProposeTrnByCshTrnIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDRequest) As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDResponse

        ''' <summary>
        ''' A ServiceFault here means the service handled the request and reported an error in the
        ''' fault detail. A CommunicationException means the outcome is unknown, so the caller has
        ''' to handle the two cases differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDeal", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteFoCshProposeDealServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function DeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealRequest) As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealResponse

        ''' <summary>
        ''' No asynchronous form of this or any other operation is declared. Callers that must not
        ''' block have to run the call on another thread themselves.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetails", ReplyAction:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/AddTBFundBankDetailsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function AddTBFundBankDetails(ByVal request As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsRequest) As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsResponse

        ''' <summary>
        ''' A request bigger than the service's configured message size is rejected before the
        ''' operation runs, and the client then sees a communication error or a fault instead of a
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPlacement", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPlacementResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPlacementServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UploadCashPlacement(ByVal request As PelnoVik.RS_RadarDerivative.UploadCashPlacementRequest) As PelnoVik.RS_RadarDerivative.UploadCashPlacementResponse

        ''' <summary>
        ''' The reply arrives only after the service finishes. A long upload therefore has to fit
        ''' within the binding's send timeout, or the client stops waiting while the service may
        ''' still be working.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadProposeTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UploadProposeTrnResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadProposeTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UploadProposeTrn(ByVal request As PelnoVik.RS_RadarDerivative.UploadProposeTrnRequest) As PelnoVik.RS_RadarDerivative.UploadProposeTrnResponse

        ''' <summary>
        ''' This operation and the next share the "UpdatePostionTrn...ByEventID" stem but are
        ''' separate actions with separate request types. A caller updating both needs two calls,
        ''' and nothing in this contract joins them into one atomic step.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnTranIncomeByEventIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDRequest) As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDResponse

        ''' <summary>
        ''' The fault Action is split between "ServiceFaultF" and "ault", and the constant join
        ''' restores the full name ending in "ServiceFaultFault", the form every fault Action in
        ''' this contract takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventID", ReplyAction:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdatePostionTrnCashRollOverFlagByEventIDServiceFaultF" &
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDRequest) As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDResponse

        ''' <summary>
        ''' The whole reply is deserialized before the method returns, so a large listing is built
        ''' in memory as one response object before the caller sees any of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundAndDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateRequest) As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateResponse

        ''' <summary>
        ''' This operation is separate from GetCashTrnListingByFundAndDate despite the shared stem.
        ''' Each has its own request type, so a filter added to one has to be added to the other
        ''' separately if both should honour it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDate", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDateResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashTrnListingByFundGrpTradeDateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashTrnListingByFundGrpTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateResponse

        ''' <summary>
        ''' The client sends the request and receives the response, and nothing is cached on this
        ''' side. Each call therefore goes to the service again and reflects the service's state at
        ''' that moment.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngine", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashLimitEngineResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashLimitEngineServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashLimitEngine(ByVal request As PelnoVik.RS_RadarDerivative.GetCashLimitEngineRequest) As PelnoVik.RS_RadarDerivative.GetCashLimitEngineResponse

        ''' <summary>
        ''' A Sub, but not one-way: IsOneWay is not set, so the client still waits for the empty
        ''' reply and still receives a ServiceFault if the service fails. The Integer is sent as an
        ''' element named "flag", and what its values select is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/ClearPlacements", ReplyAction:="http://tempuri.org/ISysaVelService/ClearPlacementsResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/ClearPlacementsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Sub ClearPlacements(ByVal flag As Integer)

        ''' <summary>
        ''' Takes no input, so the call carries no filter, and any scope is chosen by the service.
        ''' Like ClearPlacements, it waits for an empty reply, so returning without an exception
        ''' means the service sent a reply rather than a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteAllFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Sub DeleteAllFoCshPositionTrn()

        ''' <summary>
        ''' The lower-case "get" here and in the next operation is part of both the Action and the
        ''' type names. It differs from the other Get operations and must be kept as written,
        ''' because Actions are compared as whole strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function getDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipRequest) As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipResponse

        ''' <summary>
        ''' The first call to any operation after the client is built can take longer, because the
        ''' XmlSerializer builds serializers for the message types at run time unless pregenerated
        ''' ones are deployed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHolding", ReplyAction:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/getDataForRptCshHoldingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function getDataForRptCshHolding(ByVal request As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingRequest) As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingResponse

        ''' <summary>
        ''' Returns a new response object built from the reply. Changing that object on the client
        ''' alters nothing on the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetGlobalLimit", ReplyAction:="http://tempuri.org/ISysaVelService/GetGlobalLimitResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetGlobalLimitServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetGlobalLimit(ByVal request As PelnoVik.RS_RadarDerivative.GetGlobalLimitRequest) As PelnoVik.RS_RadarDerivative.GetGlobalLimitResponse

        ''' <summary>
        ''' The request object is serialized when the call is made. Changes to it after the call
        ''' returns do not affect what the service received, and the same object can be reused for
        ''' another call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntity", ReplyAction:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetRepoMaturityByPaymentEntityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityRequest) As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityResponse

        ''' <summary>
        ''' Unlike FENNODEXCashFlowInsertDeleteCCCBRPFP, the result here is wrapped in
        ''' CheckCashFlowExistsResponse rather than returned as a bare Boolean, so the caller reads
        ''' it from that object's members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExists", ReplyAction:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/CheckCashFlowExistsServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function CheckCashFlowExists(ByVal request As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsRequest) As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsResponse

        ''' <summary>
        ''' This operation and the next three share the FoCshBankDetail stem but place underscores
        ''' differently: "GetAll_", "Get_..._Currency", "Get_..._NonSelectedCurrency" and "Update_".
        ''' Each spelling is a distinct Action and must match the service character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAll_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailResponse

        ''' <summary>
        ''' A service exception not thrown as ServiceFault reaches the client as a general
        ''' FaultException, with details only if the service is configured to include them.
        ''' FaultException(Of ServiceFault) derives from FaultException, so the typed handler has to
        ''' come first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_Currency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_CurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function Get_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyRequest) As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyResponse

        ''' <summary>
        ''' The fault Action is split between "ServiceFaultF" and "ault" and joined at compile time.
        ''' This operation parallels Get_FoCshBankDetailByFund_Currency but has its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrency", ReplyAction:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Get_FoCshBankDetailByFund_NonSelectedCurrencyServiceFaultF" &
            "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse

        ''' <summary>
        ''' A reply without a fault is the only sign this contract gives that the service processed
        ''' the request. Any further status lives in Update_FoCshBankDetailResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetail", ReplyAction:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/Update_FoCshBankDetailServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function Update_FoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailResponse

        ''' <summary>
        ''' A declared ServiceFault is a normal reply, so the channel stays usable after one. Only
        ''' communication errors leave the client in the Faulted state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNType", ReplyAction:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCshFlowByIDDateFundNTypeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeRequest) As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeResponse

        ''' <summary>
        ''' The ServiceFault type is shared by all operations, so the fault detail alone does not
        ''' say which call failed. Callers that log faults need to record the operation name
        ''' alongside it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachID", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshTranByBreachIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetFoCshTranByBreachID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDRequest) As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDResponse

        ''' <summary>
        ''' No TransactionFlow attribute is set, so a transaction open on the client does not flow
        ''' to the service. This update commits or fails on the service side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrn", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateFoCshPositionTrnServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnResponse

        ''' <summary>
        ''' The calling thread holds until the reply has been read in full. Cancelling the call
        ''' means closing or aborting the client from another thread, which makes the pending call
        ''' throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApproval", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshPositionTrnTranApprovalServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalRequest) As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalResponse

        ''' <summary>
        ''' The XmlSerializer always writes value-type fields, even when they hold their default.
        ''' Unless the request type adds a matching "Specified" member, the service cannot tell an
        ''' unset number in EditPlacementOmnibusRequest from zero.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibus", ReplyAction:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EditPlacementOmnibusServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function EditPlacementOmnibus(ByVal request As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusRequest) As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusResponse

        ''' <summary>
        ''' The name parallels GetCashPoolFund, but UploadCashPoolFundRequest is a separate type.
        ''' Data read through GetCashPoolFundResponse has to be copied into it field by field before
        ''' it can be sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFund", ReplyAction:="http://tempuri.org/ISysaVelService/UploadCashPoolFundResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadCashPoolFundServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UploadCashPoolFund(ByVal request As PelnoVik.RS_RadarDerivative.UploadCashPoolFundRequest) As PelnoVik.RS_RadarDerivative.UploadCashPoolFundResponse

        ''' <summary>
        ''' The fault Action is split inside "ServiceFault", between "ServiceFaul" and "tFault", and
        ''' the compile-time join gives back the usual "ServiceFaultFault" ending. The lower-case
        ''' "by" after "ExceptC" is part of the Action as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetAllPlacementExceptCbyFundGrpCodeServiceFaul" &
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeRequest) As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeResponse

        ''' <summary>
        ''' This operation, DeleteBufferSetting, UpdateBufferSetting and
        ''' GetFoCshBufferSettingByFundCode are four separate calls. Using two of them in sequence
        ''' takes two round trips, and nothing in this contract holds the service's data unchanged
        ''' between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetFoCshBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingResponse

        ''' <summary>
        ''' Its Action stem is "DeleteBufferSetting", without the "FoCsh" found in
        ''' GetFoCshBufferSetting. Each Action is matched as its own string, so related operations
        ''' need not share a naming pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/DeleteBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/DeleteBufferSettingResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/DeleteBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function DeleteBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.DeleteBufferSettingRequest) As PelnoVik.RS_RadarDerivative.DeleteBufferSettingResponse

        ''' <summary>
        ''' The contract carries nothing but the request object. Any check against concurrent
        ''' updates has to come from fields in UpdateBufferSettingRequest or from the service
        ''' itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UpdateBufferSetting", ReplyAction:="http://tempuri.org/ISysaVelService/UpdateBufferSettingResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UpdateBufferSettingServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UpdateBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.UpdateBufferSettingRequest) As PelnoVik.RS_RadarDerivative.UpdateBufferSettingResponse

        ''' <summary>
        ''' Follows the same response-object pattern as GetFoCshBufferSetting but has its own types,
        ''' so code that handles one response cannot take the other without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCode", ReplyAction:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetFoCshBufferSettingByFundCodeServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeResponse

        ''' <summary>
        ''' The operation name is matched on the wire exactly as written, including the
        ''' capitalisation of "Norrotor".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlow", ReplyAction:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/UploadNorrotorCashFlowServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function UploadNorrotorCashFlow(ByVal request As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowRequest) As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowResponse

        ''' <summary>
        ''' A fault or timeout here tells the caller nothing about work the service had already
        ''' carried out before the failure, and this contract offers no way to undo it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlip", ReplyAction:="http://tempuri.org/ISysaVelService/EmailPlacementSlipResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/EmailPlacementSlipServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function EmailPlacementSlip(ByVal request As PelnoVik.RS_RadarDerivative.EmailPlacementSlipRequest) As PelnoVik.RS_RadarDerivative.EmailPlacementSlipResponse

        ''' <summary>
        ''' Sends three Boolean parameters and gets a bare Boolean back. With no Name on the
        ''' OperationContract, the method name names the request wrapper and the parameter names
        ''' become its child elements, so renaming v_bRPFP, v_bCCCB or v_bExcludeUnsettle changes
        ''' the message the service expects. What True or False means is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFP", ReplyAction:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFPResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/FENNODEXCashFlowInsertDeleteCCCBRPFPServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function FENNODEXCashFlowInsertDeleteCCCBRPFP(ByVal v_bRPFP As Boolean, ByVal v_bCCCB As Boolean, ByVal v_bExcludeUnsettle As Boolean) As Boolean

        ''' <summary>
        ''' Uses the same three attributes as every operation here. An operation declared without
        ''' XmlSerializerFormat would use the DataContractSerializer instead, and one without the
        ''' FaultContract would receive ServiceFault only as an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurr", ReplyAction:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurrResponse"), System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISysaVelService/GetCashFlowBySettlementLegFlagCurrServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"), System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>
        Function GetCashFlowBySettlementLegFlagCurr(ByVal request As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrRequest) As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrResponse

    End Interface


End Namespace
