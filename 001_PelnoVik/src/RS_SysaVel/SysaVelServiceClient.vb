' Turns calls to a remote cash-management service into ordinary .NET method calls: callers pass
' fund codes, dates, flags and typed data tables, and get data tables, Booleans, strings or
' nothing back. Control runs from a plain-parameter overload, which fills a fresh request object,
' through a cast to ISysaVelService, into the member that implements that operation, which hands
' the request to ClientBase's Channel and returns the reply. A few operations take plain values
' and skip the request objects, going straight to Channel. The only state the methods share is the
' channel held by the ClientBase base, so every call depends on the endpoint and binding chosen by
' whichever constructor built the instance.
Option Strict On
Option Explicit On


Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.ServiceModel.Description


Namespace RS_SysaVel
    
    ''' <summary>
    ''' Typed WCF client for ISysaVelService. Most operations appear twice. One form takes and
    ''' returns the message objects and is hidden from editor lists. The other is an overload that
    ''' copies its parameters into a new request, calls the first form through the interface, and
    ''' returns only the result field. Every call is a round trip to the service. Service faults and
    ''' communication failures surface as exceptions. After a communication failure the ClientBase
    ''' instance is faulted: it must be aborted and replaced, not reused. DebuggerStepThrough makes
    ''' the debugger step over these methods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_SysaVel.ISysaVelService)
        Implements PelnoVik.RS_SysaVel.ISysaVelService
        
        ''' <summary>
        ''' Reads the application's configuration for an endpoint whose contract is ISysaVelService.
        ''' ClientBase raises InvalidOperationException when no such endpoint is configured, and
        ''' also when more than one is, so once a second endpoint for this contract is added,
        ''' callers must switch to a constructor that names one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint element in configuration, and that element supplies the
        ''' address, binding and behaviors. An unknown name makes ClientBase raise
        ''' InvalidOperationException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviors still come from the named configuration element, but the
        ''' string replaces its address. The string must parse as an absolute URI, because it is
        ''' turned into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, except that the address arrives already built, so it can also
        ''' carry an identity or address headers that a bare URI string cannot hold.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all. Everything about the connection comes from the two
        ''' arguments, so endpoint behaviors set in the config file are not applied to a client
        ''' built this way.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The message-form member is where every wrapped call for this operation lands, whether it
        ''' starts from the plain overload below or from a caller passing a hand-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptCashFlowDetails(ByVal request As GetRptCashFlowDetailsRequest) As GetRptCashFlowDetailsResponse Implements ISysaVelService.GetRptCashFlowDetails
            ' Channel is the proxy that ClientBase builds for the chosen endpoint. If Open has not
            ' been called, the first call through it opens the client, and later calls reuse the
            ' same channel until the client is closed or aborted.
            Return MyBase.Channel.GetRptCashFlowDetails(request)
        End Function
        
        ''' <summary>
        ''' Does no checking of its own. A Nothing string goes into the request unchanged, and a
        ''' Date left unset arrives as Date.MinValue because Date is a value type. For example,
        ''' GetRptCashFlowDetails("A", "F1", bizDate, 2) sends exactly those four values in one
        ''' request.
        ''' </summary>
        Public Function GetRptCashFlowDetails(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer) As DsProCshFo.sp_RptRCCashFlowDetailsDataTable
            Dim inValue As GetRptCashFlowDetailsRequest = New GetRptCashFlowDetailsRequest()
            inValue.v_sPlaceFlag = v_sPlaceFlag
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            ' The call goes through the interface so that it binds to the request and response
            ' member. Some of those members are implemented under another name, such as
            ' RS_SysaVel_ISysaVelService_UpdateFoCshProposeTrn. With Option Strict On, calling
            ' by the plain name on Me would bind to the unwrapped overload and fail to compile.
            Dim retVal As GetRptCashFlowDetailsResponse = CType(Me,ISysaVelService).GetRptCashFlowDetails(inValue)
            ' Only the result member of the response reaches the caller. If the reply carries no
            ' table, the caller gets Nothing rather than an empty table, so callers should test
            ' for Nothing before reading rows.
            Return retVal.GetRptCashFlowDetailsResult
        End Function
        
        ''' <summary>
        ''' Takes no arguments and uses no request or response wrapper, so the Integer comes
        ''' straight back from the channel call. It is still a full round trip each time it is
        ''' called, so a caller that needs the value repeatedly should keep it.
        ''' </summary>
        Public Function GetMaxPrintPage() As Integer Implements ISysaVelService.GetMaxPrintPage
            Return MyBase.Channel.GetMaxPrintPage
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCBankDetails(ByVal request As GetRCBankDetailsRequest) As GetRCBankDetailsResponse Implements ISysaVelService.GetRCBankDetails
            Return MyBase.Channel.GetRCBankDetails(request)
        End Function
        
        ''' <summary>
        ''' v_iPlaceFlag is typed String here while v_iCycle is Integer, so the text is passed
        ''' through as given. The two Dates sit next to each other, as do the four String
        ''' parameters, so swapping arguments of the same type still compiles; check the order
        ''' against the parameter names.
        ''' </summary>
        Public Function GetRCBankDetails(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As DsProCshFo.sp_GenRCBankDetailDataTable
            Dim inValue As GetRCBankDetailsRequest = New GetRCBankDetailsRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            ' The cast sends the call to the member that implements GetRCBankDetails, which makes
            ' the single channel call. Exceptions from it pass straight through, because nothing
            ' here catches them.
            Dim retVal As GetRCBankDetailsResponse = CType(Me,ISysaVelService).GetRCBankDetails(inValue)
            Return retVal.GetRCBankDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFund(ByVal request As GetCashPoolFundRequest) As GetCashPoolFundResponse Implements ISysaVelService.GetCashPoolFund
            Return MyBase.Channel.GetCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' With no argument, overload resolution picks this table-returning form, while passing a
        ''' GetCashPoolFundRequest picks the message form above. The request is sent with none of
        ''' its members set here.
        ''' </summary>
        Public Function GetCashPoolFund() As DsProCshFo.CashPoolFundDataTable
            Dim inValue As GetCashPoolFundRequest = New GetCashPoolFundRequest()
            Dim retVal As GetCashPoolFundResponse = CType(Me,ISysaVelService).GetCashPoolFund(inValue)
            Return retVal.GetCashPoolFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFundComponent(ByVal request As GetCashPoolFundComponentRequest) As GetCashPoolFundComponentResponse Implements ISysaVelService.GetCashPoolFundComponent
            Return MyBase.Channel.GetCashPoolFundComponent(request)
        End Function
        
        ''' <summary>
        ''' Nine positional values are copied one to one into the request. v_iPlaceFlag is a String,
        ''' and v_iPrintPageFlag and v_iCycle are Integers, so an argument placed in the wrong slot
        ''' among values of the same type goes unnoticed by the compiler.
        ''' </summary>
        Public Function GetCashPoolFundComponent(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String) As DsProCshFo.sp_GenCashPoolFundComponentDataTable
            Dim inValue As GetCashPoolFundComponentRequest = New GetCashPoolFundComponentRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As GetCashPoolFundComponentResponse = CType(Me,ISysaVelService).GetCashPoolFundComponent(inValue)
            Return retVal.GetCashPoolFundComponentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance(ByVal request As GetGLBankBalanceRequest) As GetGLBankBalanceResponse Implements ISysaVelService.GetGLBankBalance
            Return MyBase.Channel.GetGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Takes the same three parameters and returns the same table type as
        ''' GetGLBankBalance_NonSelectedCurrency below. Only the operation name differs, so
        ''' switching a caller between the two changes nothing the compiler can check.
        ''' </summary>
        Public Function GetGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As GetGLBankBalanceRequest = New GetGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetGLBankBalanceResponse = CType(Me,ISysaVelService).GetGLBankBalance(inValue)
            Return retVal.GetGLBankBalanceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal request As GetGLBankBalance_NonSelectedCurrencyRequest) As GetGLBankBalance_NonSelectedCurrencyResponse Implements ISysaVelService.GetGLBankBalance_NonSelectedCurrency
            Return MyBase.Channel.GetGLBankBalance_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Builds its request exactly as GetGLBankBalance does, then routes it to a different
        ''' service operation; the rows it returns are decided by the service.
        ''' </summary>
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As GetGLBankBalance_NonSelectedCurrencyRequest = New GetGLBankBalance_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetGLBankBalance_NonSelectedCurrencyResponse = CType(Me,ISysaVelService).GetGLBankBalance_NonSelectedCurrency(inValue)
            Return retVal.GetGLBankBalance_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' This member implements ISysaVelService.UpdateFoCshProposeTrn under a longer name,
        ''' which leaves the plain name on the class to the table-taking Sub below. It has no access
        ''' modifier, and a class member without one is Public in Visual Basic, so it can also be
        ''' called by this long name. The same pattern is used by every
        ''' RS_SysaVel_ISysaVelService_ member in this class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_UpdateFoCshProposeTrn(ByVal request As UpdateFoCshProposeTrnRequest) As UpdateFoCshProposeTrnResponse Implements ISysaVelService.UpdateFoCshProposeTrn
            Return MyBase.Channel.UpdateFoCshProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Because this is a Sub, the response is thrown away. The operation still returns a
        ''' response message, so it is request-reply: the call blocks until the service answers, and
        ''' an exception is the only sign that the update failed.
        ''' </summary>
        Public Sub UpdateFoCshProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable)
            Dim inValue As UpdateFoCshProposeTrnRequest = New UpdateFoCshProposeTrnRequest()
            inValue.DT = DT
            ' The response object is dropped. Nothing in it is checked, so a reply that arrives
            ' without a fault counts as success.
            CType(Me,ISysaVelService).UpdateFoCshProposeTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCashSODCashAvailable(ByVal request As GetRCashSODCashAvailableRequest) As GetRCashSODCashAvailableResponse Implements ISysaVelService.GetRCashSODCashAvailable
            Return MyBase.Channel.GetRCashSODCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' v_iFOIncludeFlag is passed as an Integer exactly as given; no range is enforced on the
        ''' client, so any Integer is sent.
        ''' </summary>
        Public Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String) As DsProCshFo.sp_GenRCSODCashAvailableDataTable
            Dim inValue As GetRCashSODCashAvailableRequest = New GetRCashSODCashAvailableRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iFOIncludeFlag = v_iFOIncludeFlag
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetRCashSODCashAvailableResponse = CType(Me,ISysaVelService).GetRCashSODCashAvailable(inValue)
            Return retVal.GetRCashSODCashAvailableResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetCashByFundCode(ByVal request As GetCashByFundCodeRequest) As GetCashByFundCodeResponse Implements ISysaVelService.GetCashByFundCode
            ' Reached only through the interface cast in the overload below or by this longer
            ' name, since the plain name GetCashByFundCode belongs to the String-taking overload.
            Return MyBase.Channel.GetCashByFundCode(request)
        End Function
        
        ''' <summary>
        ''' One String key goes in as the only member of the request. Nothing or an empty string is
        ''' sent as is, and what comes back for such a key is up to the service.
        ''' </summary>
        Public Function GetCashByFundCode(ByVal v_strFundCode As String) As DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As GetCashByFundCodeRequest = New GetCashByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As GetCashByFundCodeResponse = CType(Me,ISysaVelService).GetCashByFundCode(inValue)
            Return retVal.GetCashByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshMstFundView(ByVal request As GetCshMstFundViewRequest) As GetCshMstFundViewResponse Implements ISysaVelService.GetCshMstFundView
            Return MyBase.Channel.GetCshMstFundView(request)
        End Function
        
        ''' <summary>
        ''' The fund group code and the history date are both required by the signature; the Date
        ''' cannot be Nothing, so an unset one is sent as Date.MinValue.
        ''' </summary>
        Public Function GetCshMstFundView(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As DsProCshFo.GetCshMstFundViewDataTable
            Dim inValue As GetCshMstFundViewRequest = New GetCshMstFundViewRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As GetCshMstFundViewResponse = CType(Me,ISysaVelService).GetCshMstFundView(inValue)
            Return retVal.GetCshMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetCashByFundGrp(ByVal request As GetCashByFundGrpRequest) As GetCashByFundGrpResponse Implements ISysaVelService.GetCashByFundGrp
            Return MyBase.Channel.GetCashByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Returns a FoCshFundViewDataTable, a different typed table from GetCshMstFundView above
        ''' even though both are keyed by a fund group code.
        ''' </summary>
        Public Function GetCashByFundGrp(ByVal v_sFundGrp As String) As DsProCshFo.FoCshFundViewDataTable
            Dim inValue As GetCashByFundGrpRequest = New GetCashByFundGrpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As GetCashByFundGrpResponse = CType(Me,ISysaVelService).GetCashByFundGrp(inValue)
            Return retVal.GetCashByFundGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshProposeDealMatureToday(ByVal request As GetCshProposeDealMatureTodayRequest) As GetCshProposeDealMatureTodayResponse Implements ISysaVelService.GetCshProposeDealMatureToday
            Return MyBase.Channel.GetCshProposeDealMatureToday(request)
        End Function
        
        ''' <summary>
        ''' The result is a typed table from DsProGenBo rather than DsProCshFo, so callers need that
        ''' dataset's types in scope. v_dtBizDate and v_dHistoryDate are both Dates, and passing
        ''' them in the wrong order still compiles.
        ''' </summary>
        Public Function GetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As GetCshProposeDealMatureTodayRequest = New GetCshProposeDealMatureTodayRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dHistoryDate = v_dHistoryDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetCshProposeDealMatureTodayResponse = CType(Me,ISysaVelService).GetCshProposeDealMatureToday(inValue)
            Return retVal.GetCshProposeDealMatureTodayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjection(ByVal request As GetCashProjectionRequest) As GetCashProjectionResponse Implements ISysaVelService.GetCashProjection
            Return MyBase.Channel.GetCashProjection(request)
        End Function
        
        ''' <summary>
        ''' Three values go into the request: a business date, a fund code and an Integer cycle. The
        ''' cycle is not checked against any range here.
        ''' </summary>
        Public Function GetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As DsProCshFo.sp_GenCashProjectionDataTable
            Dim inValue As GetCashProjectionRequest = New GetCashProjectionRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As GetCashProjectionResponse = CType(Me,ISysaVelService).GetCashProjection(inValue)
            Return retVal.GetCashProjectionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummary(ByVal request As GetCashProjectionSummaryRequest) As GetCashProjectionSummaryResponse Implements ISysaVelService.GetCashProjectionSummary
            Return MyBase.Channel.GetCashProjectionSummary(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four parameters as the TotalSumSameDate and withGLBankBalance variants
        ''' below, and each returns its own typed table. A start date later than the end date is not
        ''' rejected on the client; it is sent as given.
        ''' </summary>
        Public Function GetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummaryDataTable
            Dim inValue As GetCashProjectionSummaryRequest = New GetCashProjectionSummaryRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As GetCashProjectionSummaryResponse = CType(Me,ISysaVelService).GetCashProjectionSummary(inValue)
            Return retVal.GetCashProjectionSummaryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As GetCashProjectionSummaryTotalSumSameDateRequest) As GetCashProjectionSummaryTotalSumSameDateResponse Implements ISysaVelService.GetCashProjectionSummaryTotalSumSameDate
            Return MyBase.Channel.GetCashProjectionSummaryTotalSumSameDate(request)
        End Function
        
        ''' <summary>
        ''' Its request is filled exactly like GetCashProjectionSummary's; only the operation called
        ''' and the typed table returned differ.
        ''' </summary>
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Dim inValue As GetCashProjectionSummaryTotalSumSameDateRequest = New GetCashProjectionSummaryTotalSumSameDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As GetCashProjectionSummaryTotalSumSameDateResponse = CType(Me,ISysaVelService).GetCashProjectionSummaryTotalSumSameDate(inValue)
            Return retVal.GetCashProjectionSummaryTotalSumSameDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal request As GetCashProjectionSummarywithGLBankBalanceRequest) As GetCashProjectionSummarywithGLBankBalanceResponse Implements ISysaVelService.GetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.GetCashProjectionSummarywithGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' The third member of the same family, with identical parameters and order. A caller that
        ''' changes variant must also change the type of the variable receiving the table.
        ''' </summary>
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Dim inValue As GetCashProjectionSummarywithGLBankBalanceRequest = New GetCashProjectionSummarywithGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As GetCashProjectionSummarywithGLBankBalanceResponse = CType(Me,ISysaVelService).GetCashProjectionSummarywithGLBankBalance(inValue)
            Return retVal.GetCashProjectionSummarywithGLBankBalanceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As GetCashProjectionSummaryByTodaySettFlagRequest) As GetCashProjectionSummaryByTodaySettFlagResponse Implements ISysaVelService.GetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.GetCashProjectionSummaryByTodaySettFlag(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other summary variants, this one takes an Integer cycle and a currency
        ''' instead of v_iForeignFlag, so its arguments cannot simply be copied from a call to those
        ''' methods.
        ''' </summary>
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Dim inValue As GetCashProjectionSummaryByTodaySettFlagRequest = New GetCashProjectionSummaryByTodaySettFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As GetCashProjectionSummaryByTodaySettFlagResponse = CType(Me,ISysaVelService).GetCashProjectionSummaryByTodaySettFlag(inValue)
            Return retVal.GetCashProjectionSummaryByTodaySettFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByFundAndValuedDate(ByVal request As GetDataByFundAndValuedDateRequest) As GetDataByFundAndValuedDateResponse Implements ISysaVelService.GetDataByFundAndValuedDate
            Return MyBase.Channel.GetDataByFundAndValuedDate(request)
        End Function
        
        ''' <summary>
        ''' v_CompanyID is a String and sits between two other values, so the fund code and the
        ''' company ID can be swapped without a compile error.
        ''' </summary>
        Public Function GetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date) As DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As GetDataByFundAndValuedDateRequest = New GetDataByFundAndValuedDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_CompanyID = v_CompanyID
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As GetDataByFundAndValuedDateResponse = CType(Me,ISysaVelService).GetDataByFundAndValuedDate(inValue)
            Return retVal.GetDataByFundAndValuedDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetFoCshProposeTrnByCshTrnID(ByVal request As GetFoCshProposeTrnByCshTrnIDRequest) As GetFoCshProposeTrnByCshTrnIDResponse Implements ISysaVelService.GetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.GetFoCshProposeTrnByCshTrnID(request)
        End Function
        
        ''' <summary>
        ''' Returns rows for one ID. The ID is a String, so numeric keys must be converted by the
        ''' caller before the call.
        ''' </summary>
        Public Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As GetFoCshProposeTrnByCshTrnIDRequest = New GetFoCshProposeTrnByCshTrnIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As GetFoCshProposeTrnByCshTrnIDResponse = CType(Me,ISysaVelService).GetFoCshProposeTrnByCshTrnID(inValue)
            Return retVal.GetFoCshProposeTrnByCshTrnIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_DeleteFoCshProposeDeal(ByVal request As DeleteFoCshProposeDealRequest) As DeleteFoCshProposeDealResponse Implements ISysaVelService.DeleteFoCshProposeDeal
            Return MyBase.Channel.DeleteFoCshProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' r_DTProposeTrn goes out in the request and the ByRef variable is then rebound to the
        ''' table carried back in the response, so after the call the caller's variable holds the
        ''' service's version of the table rather than the one it passed.
        ''' </summary>
        Public Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As DeleteFoCshProposeDealRequest = New DeleteFoCshProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As DeleteFoCshProposeDealResponse = CType(Me,ISysaVelService).DeleteFoCshProposeDeal(inValue)
            ' This assignment runs only if the call returned. If the reply has no table, the
            ' caller's variable becomes Nothing. If the call throws, the variable still holds the
            ' table that was passed in.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            ' The Boolean is the service's own result. Faults and communication failures raise
            ' exceptions instead of producing False.
            Return retVal.DeleteFoCshProposeDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_AddTBFundBankDetails(ByVal request As AddTBFundBankDetailsRequest) As AddTBFundBankDetailsResponse Implements ISysaVelService.AddTBFundBankDetails
            Return MyBase.Channel.AddTBFundBankDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends a trial-balance table from DsProGenBo in one request. Any row state the table
        ''' carries travels with it; this method neither accepts nor rejects changes on it.
        ''' </summary>
        Public Function AddTBFundBankDetails(ByVal DT As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable) As Boolean
            Dim inValue As AddTBFundBankDetailsRequest = New AddTBFundBankDetailsRequest()
            inValue.DT = DT
            Dim retVal As AddTBFundBankDetailsResponse = CType(Me,ISysaVelService).AddTBFundBankDetails(inValue)
            Return retVal.AddTBFundBankDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_UploadCashPlacement(ByVal request As UploadCashPlacementRequest) As UploadCashPlacementResponse Implements ISysaVelService.UploadCashPlacement
            Return MyBase.Channel.UploadCashPlacement(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole position table in one request and returns the service's Boolean. The
        ''' table is not filtered here, so every row in it, changed or not, goes out.
        ''' </summary>
        Public Function UploadCashPlacement(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As UploadCashPlacementRequest = New UploadCashPlacementRequest()
            inValue.DT = DT
            Dim retVal As UploadCashPlacementResponse = CType(Me,ISysaVelService).UploadCashPlacement(inValue)
            Return retVal.UploadCashPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_UploadProposeTrn(ByVal request As UploadProposeTrnRequest) As UploadProposeTrnResponse Implements ISysaVelService.UploadProposeTrn
            Return MyBase.Channel.UploadProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Mirrors UploadCashPlacement but takes a propose table; the request type and operation
        ''' are the only other differences.
        ''' </summary>
        Public Function UploadProposeTrn(ByVal DT As DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As UploadProposeTrnRequest = New UploadProposeTrnRequest()
            inValue.DT = DT
            Dim retVal As UploadProposeTrnResponse = CType(Me,ISysaVelService).UploadProposeTrn(inValue)
            Return retVal.UploadProposeTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal request As UpdatePostionTrnTranIncomeByEventIDRequest) As UpdatePostionTrnTranIncomeByEventIDResponse Implements ISysaVelService.UpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.UpdatePostionTrnTranIncomeByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_TranIncome and v_Proceed are Decimals, so the client passes them without binary
        ''' floating-point rounding. v_EventID and v_KeyInBy are both Strings and must not be
        ''' swapped.
        ''' </summary>
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As UpdatePostionTrnTranIncomeByEventIDRequest = New UpdatePostionTrnTranIncomeByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_TranIncome = v_TranIncome
            inValue.v_Proceed = v_Proceed
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As UpdatePostionTrnTranIncomeByEventIDResponse = CType(Me,ISysaVelService).UpdatePostionTrnTranIncomeByEventID(inValue)
            Return retVal.UpdatePostionTrnTranIncomeByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As UpdatePostionTrnCashRollOverFlagByEventIDRequest) As UpdatePostionTrnCashRollOverFlagByEventIDResponse Implements ISysaVelService.UpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.UpdatePostionTrnCashRollOverFlagByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_RollFlag is an Integer passed unchanged; the client enforces no set of allowed values.
        ''' The Boolean result is whatever the service returns.
        ''' </summary>
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As UpdatePostionTrnCashRollOverFlagByEventIDRequest = New UpdatePostionTrnCashRollOverFlagByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_RollFlag = v_RollFlag
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As UpdatePostionTrnCashRollOverFlagByEventIDResponse = CType(Me,ISysaVelService).UpdatePostionTrnCashRollOverFlagByEventID(inValue)
            Return retVal.UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundAndDate(ByVal request As GetCashTrnListingByFundAndDateRequest) As GetCashTrnListingByFundAndDateResponse Implements ISysaVelService.GetCashTrnListingByFundAndDate
            Return MyBase.Channel.GetCashTrnListingByFundAndDate(request)
        End Function
        
        ''' <summary>
        ''' Filters by a single fund code and trade date. It returns the same table type as
        ''' GetCashTrnListingByFundGrpTradeDate, so callers can treat the two results alike.
        ''' </summary>
        Public Function GetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As GetCashTrnListingByFundAndDateRequest = New GetCashTrnListingByFundAndDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As GetCashTrnListingByFundAndDateResponse = CType(Me,ISysaVelService).GetCashTrnListingByFundAndDate(inValue)
            Return retVal.GetCashTrnListingByFundAndDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundGrpTradeDate(ByVal request As GetCashTrnListingByFundGrpTradeDateRequest) As GetCashTrnListingByFundGrpTradeDateResponse Implements ISysaVelService.GetCashTrnListingByFundGrpTradeDate
            Return MyBase.Channel.GetCashTrnListingByFundGrpTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Same result type and same Date parameter as the per-fund listing above, but keyed by a
        ''' fund group code.
        ''' </summary>
        Public Function GetCashTrnListingByFundGrpTradeDate(ByVal v_sFundGrpCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As GetCashTrnListingByFundGrpTradeDateRequest = New GetCashTrnListingByFundGrpTradeDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As GetCashTrnListingByFundGrpTradeDateResponse = CType(Me,ISysaVelService).GetCashTrnListingByFundGrpTradeDate(inValue)
            Return retVal.GetCashTrnListingByFundGrpTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashLimitEngine(ByVal request As GetCashLimitEngineRequest) As GetCashLimitEngineResponse Implements ISysaVelService.GetCashLimitEngine
            Return MyBase.Channel.GetCashLimitEngine(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped System.Data.DataTable, unlike most methods here, so callers must read
        ''' its columns by name and cast the values themselves. v_Edit is sent as given with the
        ''' breach table.
        ''' </summary>
        Public Function GetCashLimitEngine(ByVal v_DT As DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean) As System.Data.DataTable
            Dim inValue As GetCashLimitEngineRequest = New GetCashLimitEngineRequest()
            inValue.v_DT = v_DT
            inValue.v_Edit = v_Edit
            Dim retVal As GetCashLimitEngineResponse = CType(Me,ISysaVelService).GetCashLimitEngine(inValue)
            Return retVal.GetCashLimitEngineResult
        End Function
        
        ''' <summary>
        ''' Passes the Integer straight to the channel with no request wrapper. The client puts no
        ''' limit on the value.
        ''' </summary>
        Public Sub ClearPlacements(ByVal flag As Integer) Implements ISysaVelService.ClearPlacements
            MyBase.Channel.ClearPlacements(flag)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and goes straight to the channel. Nothing on the client side narrows
        ''' its scope, so whatever the service deletes happens on every call.
        ''' </summary>
        Public Sub DeleteAllFoCshPositionTrn() Implements ISysaVelService.DeleteAllFoCshPositionTrn
            MyBase.Channel.DeleteAllFoCshPositionTrn
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshPlacementSlip(ByVal request As getDataForRptCshPlacementSlipRequest) As getDataForRptCshPlacementSlipResponse Implements ISysaVelService.getDataForRptCshPlacementSlip
            Return MyBase.Channel.getDataForRptCshPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' v_sPrintPage is a String here, while the print-page values in GetRptCashFlowDetails and
        ''' GetCashPoolFundComponent are Integers, so callers must convert. All four parameters are
        ''' Strings and can be swapped without a compile error.
        ''' </summary>
        Public Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String) As DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Dim inValue As getDataForRptCshPlacementSlipRequest = New getDataForRptCshPlacementSlipRequest()
            inValue.v_sTrustee = v_sTrustee
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPrintPage = v_sPrintPage
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As getDataForRptCshPlacementSlipResponse = CType(Me,ISysaVelService).getDataForRptCshPlacementSlip(inValue)
            Return retVal.getDataForRptCshPlacementSlipResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshHolding(ByVal request As getDataForRptCshHoldingRequest) As getDataForRptCshHoldingResponse Implements ISysaVelService.getDataForRptCshHolding
            Return MyBase.Channel.getDataForRptCshHolding(request)
        End Function
        
        ''' <summary>
        ''' v_iUTFlag is a String despite its prefix. The two Dates come first, and their order is
        ''' not checked.
        ''' </summary>
        Public Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String) As DsProCshFo.sp_RptCshHoldingDataTable
            Dim inValue As getDataForRptCshHoldingRequest = New getDataForRptCshHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iUTFlag = v_iUTFlag
            Dim retVal As getDataForRptCshHoldingResponse = CType(Me,ISysaVelService).getDataForRptCshHolding(inValue)
            Return retVal.getDataForRptCshHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetGlobalLimit(ByVal request As GetGlobalLimitRequest) As GetGlobalLimitResponse Implements ISysaVelService.GetGlobalLimit
            Return MyBase.Channel.GetGlobalLimit(request)
        End Function
        
        ''' <summary>
        ''' The only input is a business date; the result is a DsProCshBo table, not one from
        ''' DsProCshFo.
        ''' </summary>
        Public Function GetGlobalLimit(ByVal v_dtBizDate As Date) As DsProCshBo.sp_GenGlobalLimitDataTable
            Dim inValue As GetGlobalLimitRequest = New GetGlobalLimitRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As GetGlobalLimitResponse = CType(Me,ISysaVelService).GetGlobalLimit(inValue)
            Return retVal.GetGlobalLimitResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepoMaturityByPaymentEntity(ByVal request As GetRepoMaturityByPaymentEntityRequest) As GetRepoMaturityByPaymentEntityResponse Implements ISysaVelService.GetRepoMaturityByPaymentEntity
            Return MyBase.Channel.GetRepoMaturityByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' The payment entity is a String placed after the date. The result table type comes from
        ''' DsProCshBo.
        ''' </summary>
        Public Function GetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String) As DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Dim inValue As GetRepoMaturityByPaymentEntityRequest = New GetRepoMaturityByPaymentEntityRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_PaymentEntity = v_PaymentEntity
            Dim retVal As GetRepoMaturityByPaymentEntityResponse = CType(Me,ISysaVelService).GetRepoMaturityByPaymentEntity(inValue)
            Return retVal.GetRepoMaturityByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckCashFlowExists(ByVal request As CheckCashFlowExistsRequest) As CheckCashFlowExistsResponse Implements ISysaVelService.CheckCashFlowExists
            Return MyBase.Channel.CheckCashFlowExists(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for the fund and currency pair. An exception, not False,
        ''' signals that the service could not be reached or raised a fault.
        ''' </summary>
        Public Function CheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As CheckCashFlowExistsRequest = New CheckCashFlowExistsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As CheckCashFlowExistsResponse = CType(Me,ISysaVelService).CheckCashFlowExists(inValue)
            Return retVal.CheckCashFlowExistsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAll_FoCshBankDetail(ByVal request As GetAll_FoCshBankDetailRequest) As GetAll_FoCshBankDetailResponse Implements ISysaVelService.GetAll_FoCshBankDetail
            Return MyBase.Channel.GetAll_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and sends an empty request, so which rows come back is decided
        ''' entirely by the service.
        ''' </summary>
        Public Function GetAll_FoCshBankDetail() As DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As GetAll_FoCshBankDetailRequest = New GetAll_FoCshBankDetailRequest()
            Dim retVal As GetAll_FoCshBankDetailResponse = CType(Me,ISysaVelService).GetAll_FoCshBankDetail(inValue)
            Return retVal.GetAll_FoCshBankDetailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal request As Get_FoCshBankDetailByFund_CurrencyRequest) As Get_FoCshBankDetailByFund_CurrencyResponse Implements ISysaVelService.Get_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_Currency(request)
        End Function
        
        ''' <summary>
        ''' Same parameters and same result type as Get_FoCshBankDetailByFund_NonSelectedCurrency
        ''' below; the compiler cannot tell a call to one from a call meant for the other.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As Get_FoCshBankDetailByFund_CurrencyRequest = New Get_FoCshBankDetailByFund_CurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As Get_FoCshBankDetailByFund_CurrencyResponse = CType(Me,ISysaVelService).Get_FoCshBankDetailByFund_Currency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_CurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse Implements ISysaVelService.Get_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Filled exactly like the call above; only the operation name differs, and the service
        ''' decides which rows each one returns.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest = New Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse = CType(Me,ISysaVelService).Get_FoCshBankDetailByFund_NonSelectedCurrency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_Update_FoCshBankDetail(ByVal request As Update_FoCshBankDetailRequest) As Update_FoCshBankDetailResponse Implements ISysaVelService.Update_FoCshBankDetail
            Return MyBase.Channel.Update_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' A Sub, so the response is discarded after the call returns. The caller learns of failure
        ''' only through an exception.
        ''' </summary>
        Public Sub Update_FoCshBankDetail(ByVal v_DT As DsProCshFo._FoCshBankDetailDataTable)
            Dim inValue As Update_FoCshBankDetailRequest = New Update_FoCshBankDetailRequest()
            inValue.v_DT = v_DT
            CType(Me,ISysaVelService).Update_FoCshBankDetail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshFlowByIDDateFundNType(ByVal request As GetCshFlowByIDDateFundNTypeRequest) As GetCshFlowByIDDateFundNTypeResponse Implements ISysaVelService.GetCshFlowByIDDateFundNType
            Return MyBase.Channel.GetCshFlowByIDDateFundNType(request)
        End Function
        
        ''' <summary>
        ''' Four positional values, three of them Strings. The Date sits second, so a String placed
        ''' there would not compile, but the Strings can be swapped among themselves.
        ''' </summary>
        Public Function GetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As GetCshFlowByIDDateFundNTypeRequest = New GetCshFlowByIDDateFundNTypeRequest()
            inValue.v_sID = v_sID
            inValue.v_dtSetDate = v_dtSetDate
            inValue.v_sFund = v_sFund
            inValue.v_sType = v_sType
            Dim retVal As GetCshFlowByIDDateFundNTypeResponse = CType(Me,ISysaVelService).GetCshFlowByIDDateFundNType(inValue)
            Return retVal.GetCshFlowByIDDateFundNTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetFoCshTranByBreachID(ByVal request As GetFoCshTranByBreachIDRequest) As GetFoCshTranByBreachIDResponse Implements ISysaVelService.GetFoCshTranByBreachID
            Return MyBase.Channel.GetFoCshTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Keyed by a breach ID passed as a String. It returns the same position table type that
        ''' GetCashByFundCode and UpdateFoCshPositionTrn use.
        ''' </summary>
        Public Function GetFoCshTranByBreachID(ByVal v_sBreachID As String) As DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As GetFoCshTranByBreachIDRequest = New GetFoCshTranByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As GetFoCshTranByBreachIDResponse = CType(Me,ISysaVelService).GetFoCshTranByBreachID(inValue)
            Return retVal.GetFoCshTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_UpdateFoCshPositionTrn(ByVal request As UpdateFoCshPositionTrnRequest) As UpdateFoCshPositionTrnResponse Implements ISysaVelService.UpdateFoCshPositionTrn
            Return MyBase.Channel.UpdateFoCshPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the table and discards the response. The call still waits for the reply, so it
        ''' blocks for the full round trip.
        ''' </summary>
        Public Sub UpdateFoCshPositionTrn(ByVal v_DT As DsProCshFo.FoCshPositionTrnDataTable)
            Dim inValue As UpdateFoCshPositionTrnRequest = New UpdateFoCshPositionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,ISysaVelService).UpdateFoCshPositionTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshPositionTrnTranApproval(ByVal request As GetFoCshPositionTrnTranApprovalRequest) As GetFoCshPositionTrnTranApprovalResponse Implements ISysaVelService.GetFoCshPositionTrnTranApproval
            Return MyBase.Channel.GetFoCshPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Takes the CA class as a String and a trade date; neither is checked on the client before
        ''' sending.
        ''' </summary>
        Public Function GetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As GetFoCshPositionTrnTranApprovalRequest = New GetFoCshPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As GetFoCshPositionTrnTranApprovalResponse = CType(Me,ISysaVelService).GetFoCshPositionTrnTranApproval(inValue)
            Return retVal.GetFoCshPositionTrnTranApprovalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_EditPlacementOmnibus(ByVal request As EditPlacementOmnibusRequest) As EditPlacementOmnibusResponse Implements ISysaVelService.EditPlacementOmnibus
            Return MyBase.Channel.EditPlacementOmnibus(request)
        End Function
        
        ''' <summary>
        ''' Sends a position table and returns the service's Boolean. It uses the same table type as
        ''' UploadCashPlacement but a separate operation.
        ''' </summary>
        Public Function EditPlacementOmnibus(ByVal DT As DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As EditPlacementOmnibusRequest = New EditPlacementOmnibusRequest()
            inValue.DT = DT
            Dim retVal As EditPlacementOmnibusResponse = CType(Me,ISysaVelService).EditPlacementOmnibus(inValue)
            Return retVal.EditPlacementOmnibusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCashPoolFund(ByVal request As UploadCashPoolFundRequest) As UploadCashPoolFundResponse Implements ISysaVelService.UploadCashPoolFund
            Return MyBase.Channel.UploadCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' Three of the values are Doubles, so they carry binary floating-point values as given,
        ''' without rounding here. v_totalCashAvailable, v_totalUnit and v_FundPrice are all
        ''' Doubles, so the compiler cannot catch them being swapped. v_DT is an untyped DataTable.
        ''' </summary>
        Public Function UploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As UploadCashPoolFundRequest = New UploadCashPoolFundRequest()
            inValue.v_totalCashAvailable = v_totalCashAvailable
            inValue.v_totalUnit = v_totalUnit
            inValue.v_poolFundCode = v_poolFundCode
            inValue.v_FundPrice = v_FundPrice
            inValue.v_PricingCurrency = v_PricingCurrency
            inValue.v_DT = v_DT
            Dim retVal As UploadCashPoolFundResponse = CType(Me,ISysaVelService).UploadCashPoolFund(inValue)
            Return retVal.UploadCashPoolFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetAllPlacementExceptCbyFundGrpCode(ByVal request As GetAllPlacementExceptCbyFundGrpCodeRequest) As GetAllPlacementExceptCbyFundGrpCodeResponse Implements ISysaVelService.GetAllPlacementExceptCbyFundGrpCode
            Return MyBase.Channel.GetAllPlacementExceptCbyFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' A single fund group code goes out; the returned table type is the shared position table.
        ''' </summary>
        Public Function GetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String) As DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As GetAllPlacementExceptCbyFundGrpCodeRequest = New GetAllPlacementExceptCbyFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As GetAllPlacementExceptCbyFundGrpCodeResponse = CType(Me,ISysaVelService).GetAllPlacementExceptCbyFundGrpCode(inValue)
            Return retVal.GetAllPlacementExceptCbyFundGrpCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshBufferSetting(ByVal request As GetFoCshBufferSettingRequest) As GetFoCshBufferSettingResponse Implements ISysaVelService.GetFoCshBufferSetting
            Return MyBase.Channel.GetFoCshBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and sends an empty request; the result is the buffer-setting table
        ''' for whatever rows the service returns.
        ''' </summary>
        Public Function GetFoCshBufferSetting() As DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As GetFoCshBufferSettingRequest = New GetFoCshBufferSettingRequest()
            Dim retVal As GetFoCshBufferSettingResponse = CType(Me,ISysaVelService).GetFoCshBufferSetting(inValue)
            Return retVal.GetFoCshBufferSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_DeleteBufferSetting(ByVal request As DeleteBufferSettingRequest) As DeleteBufferSettingResponse Implements ISysaVelService.DeleteBufferSetting
            Return MyBase.Channel.DeleteBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' A Sub keyed by one fund code. The response is dropped, so an exception is the only
        ''' failure signal.
        ''' </summary>
        Public Sub DeleteBufferSetting(ByVal v_sqFundCode As String)
            Dim inValue As DeleteBufferSettingRequest = New DeleteBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            CType(Me,ISysaVelService).DeleteBufferSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBufferSetting(ByVal request As UpdateBufferSettingRequest) As UpdateBufferSettingResponse Implements ISysaVelService.UpdateBufferSetting
            Return MyBase.Channel.UpdateBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' v_sBufferPert and v_sBufferAbso are both Doubles, so swapping them compiles. Neither is
        ''' range-checked on the client.
        ''' </summary>
        Public Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
            Dim inValue As UpdateBufferSettingRequest = New UpdateBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sBufferPert = v_sBufferPert
            inValue.v_sBufferAbso = v_sBufferAbso
            CType(Me,ISysaVelService).UpdateBufferSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_GetFoCshBufferSettingByFundCode(ByVal request As GetFoCshBufferSettingByFundCodeRequest) As GetFoCshBufferSettingByFundCodeResponse Implements ISysaVelService.GetFoCshBufferSettingByFundCode
            Return MyBase.Channel.GetFoCshBufferSettingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Filtered form of GetFoCshBufferSetting; it returns the same table type, keyed by the
        ''' fund code.
        ''' </summary>
        Public Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As GetFoCshBufferSettingByFundCodeRequest = New GetFoCshBufferSettingByFundCodeRequest()
            inValue.v_sqFundCode = v_sqFundCode
            Dim retVal As GetFoCshBufferSettingByFundCodeResponse = CType(Me,ISysaVelService).GetFoCshBufferSettingByFundCode(inValue)
            Return retVal.GetFoCshBufferSettingByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_UploadNorrotorCashFlow(ByVal request As UploadNorrotorCashFlowRequest) As UploadNorrotorCashFlowResponse Implements ISysaVelService.UploadNorrotorCashFlow
            Return MyBase.Channel.UploadNorrotorCashFlow(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped DataTable. Its columns are not checked on the client, so the table's
        ''' shape must match what the service reads.
        ''' </summary>
        Public Function UploadNorrotorCashFlow(ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As UploadNorrotorCashFlowRequest = New UploadNorrotorCashFlowRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As UploadNorrotorCashFlowResponse = CType(Me,ISysaVelService).UploadNorrotorCashFlow(inValue)
            Return retVal.UploadNorrotorCashFlowResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EmailPlacementSlip(ByVal request As EmailPlacementSlipRequest) As EmailPlacementSlipResponse Implements ISysaVelService.EmailPlacementSlip
            Return MyBase.Channel.EmailPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' Ten String parameters are copied one to one, so any two can be swapped without a compile
        ''' error. Addresses and mode are not validated here; they reach the service as given.
        ''' </summary>
        Public Function EmailPlacementSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String) As String
            Dim inValue As EmailPlacementSlipRequest = New EmailPlacementSlipRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sSubject = v_sSubject
            inValue.v_sSendTo = v_sSendTo
            inValue.v_sCC = v_sCC
            inValue.v_sLine1 = v_sLine1
            inValue.v_sLine2 = v_sLine2
            inValue.v_sLine3 = v_sLine3
            inValue.v_sLine4 = v_sLine4
            inValue.v_sLine5 = v_sLine5
            inValue.v_sMode = v_sMode
            Dim retVal As EmailPlacementSlipResponse = CType(Me,ISysaVelService).EmailPlacementSlip(inValue)
            ' The String returned is the service's result for this call. Nothing here interprets
            ' it.
            Return retVal.EmailPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' Three Booleans go straight to the channel with no request wrapper, in the order v_bRPFP,
        ''' v_bCCCB, v_bExcludeUnsettle. Passing them in another order still compiles.
        ''' </summary>
        Public Function FENNODEXCashFlowInsertDeleteCCCBRPFP(ByVal v_bRPFP As Boolean, ByVal v_bCCCB As Boolean, ByVal v_bExcludeUnsettle As Boolean) As Boolean Implements ISysaVelService.FENNODEXCashFlowInsertDeleteCCCBRPFP
            Return MyBase.Channel.FENNODEXCashFlowInsertDeleteCCCBRPFP(v_bRPFP, v_bCCCB, v_bExcludeUnsettle)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashFlowBySettlementLegFlagCurr(ByVal request As GetCashFlowBySettlementLegFlagCurrRequest) As GetCashFlowBySettlementLegFlagCurrResponse Implements ISysaVelService.GetCashFlowBySettlementLegFlagCurr
            Return MyBase.Channel.GetCashFlowBySettlementLegFlagCurr(request)
        End Function
        
        ''' <summary>
        ''' v_sSettLegFlag is an Integer despite its prefix. The result uses the same cash-flow
        ''' table type as GetCshFlowByIDDateFundNType.
        ''' </summary>
        Public Function GetCashFlowBySettlementLegFlagCurr(ByVal v_sSettLegFlag As Integer, ByVal v_sCurr As String) As DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As GetCashFlowBySettlementLegFlagCurrRequest = New GetCashFlowBySettlementLegFlagCurrRequest()
            inValue.v_sSettLegFlag = v_sSettLegFlag
            inValue.v_sCurr = v_sCurr
            Dim retVal As GetCashFlowBySettlementLegFlagCurrResponse = CType(Me,ISysaVelService).GetCashFlowBySettlementLegFlagCurr(inValue)
            Return retVal.GetCashFlowBySettlementLegFlagCurrResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_SysaVel_ISysaVelService_ImportCFNorrotor(ByVal request As ImportCFNorrotorRequest) As ImportCFNorrotorResponse Implements ISysaVelService.ImportCFNorrotor
            Return MyBase.Channel.ImportCFNorrotor(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is sent in the request and then replaced with the string from the response, so
        ''' the caller's variable ends up holding the service's text, or Nothing if the reply
        ''' carries none.
        ''' </summary>
        Public Function ImportCFNorrotor(ByRef r_sMesg As String) As Boolean
            Dim inValue As ImportCFNorrotorRequest = New ImportCFNorrotorRequest()
            inValue.r_sMesg = r_sMesg
            Dim retVal As ImportCFNorrotorResponse = CType(Me,ISysaVelService).ImportCFNorrotor(inValue)
            ' Runs only when the call returns. If the call throws, r_sMesg keeps the value the
            ' caller passed in.
            r_sMesg = retVal.r_sMesg
            Return retVal.ImportCFNorrotorResult
        End Function
    End Class
End Namespace
