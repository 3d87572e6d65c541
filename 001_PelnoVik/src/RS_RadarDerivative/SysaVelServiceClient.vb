' Lets callers read and update cash-management data on a remote ISysaVelService with ordinary
' method calls, mostly as typed DataTables from the DsProCshFo, DsProCshBo and DsProGenBo
' datasets. A call starts in a plain-argument method, which builds a Request object. It goes
' through this class's ISysaVelService implementation, which passes the request to MyBase.Channel.
' The Response comes back and its result field is handed to the caller; DeleteFoCshProposeDeal
' also hands back a table through its ByRef argument. Four operations take and return simple
' values and go straight to the channel with no Request or Response. Every call blocks until the
' service answers, and all methods share the one channel held by the ClientBase base class.
Option Strict On
Option Explicit On


Namespace RS_RadarDerivative
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_RadarDerivative.ISysaVelService)
        Implements PelnoVik.RS_RadarDerivative.ISysaVelService
        
        ''' <summary>
        ''' Every operation with a request and response message has two methods here: one that takes
        ''' the Request and returns the Response, hidden from IntelliSense, and one that takes plain
        ''' arguments, fills the request, calls through ISysaVelService and returns the single
        ''' result field. Once a call throws, the channel is faulted. A faulted client cannot make
        ''' further calls and Close on it throws, so abort it and build a new one.
        ''' </summary>
        Public Sub New()
            ' The base constructor looks up the client endpoint for the ISysaVelService contract
            ' in the application configuration file. If the file defines none for this contract,
            ' or more than one, construction throws InvalidOperationException, so this form suits
            ' only applications whose configuration holds exactly one such endpoint.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name attribute of a client endpoint in
        ''' configuration. This is how one endpoint is chosen when several serve the same contract.
        ''' A name with no match makes the base constructor throw, so a typo shows up when the
        ''' client is built rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours still come from the named configuration entry, but
        ''' remoteAddress replaces that entry's address. One configured binding can therefore be
        ''' pointed at different servers. The string is turned into an EndpointAddress, so it must
        ''' parse as an absolute URI or the constructor throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Works like the string form, but an EndpointAddress object can also carry an endpoint
        ''' identity and address headers. Use it when the service must be reached with an expected
        ''' identity that a plain URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the binding and address given here fully describe the
        ''' endpoint. They must agree with what the service exposes, for example in security mode
        ''' and message encoding. A mismatch is usually not caught here but surfaces as an exception
        ''' on the first operation call.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' A caller who builds the Request by hand gets the whole Response object back rather than
        ''' just its result field. Use this form when the full response is wanted or when one
        ''' prepared Request instance is sent more than once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptCashFlowDetails(ByVal request As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsRequest) As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetRptCashFlowDetails
            ' MyBase.Channel returns the proxy the base class builds from the endpoint, and the
            ' client opens on the first operation call; later calls reuse that same channel.
            ' Service faults and transport problems are thrown from this line, for example as
            ' FaultException, CommunicationException or TimeoutException. Because the class
            ' carries DebuggerStepThrough, stepping into it in the debugger normally steps over
            ' it.
            Return MyBase.Channel.GetRptCashFlowDetails(request)
        End Function
        
        ''' <summary>
        ''' v_dtBizDate is a Date, a value type, so it cannot be Nothing; a variable that was never
        ''' assigned is sent as Date.MinValue rather than as a missing value. The String arguments
        ''' may be Nothing, and the client passes them on unchecked, so any validation of codes and
        ''' flags happens in the service.
        ''' </summary>
        Public Function GetRptCashFlowDetails(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_RptRCCashFlowDetailsDataTable
            ' A fresh request object is built on every call, so two calls from the same client
            ' never share request state; the only thing they share is the underlying channel.
            Dim inValue As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsRequest = New PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsRequest()
            inValue.v_sPlaceFlag = v_sPlaceFlag
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            ' The call goes through the interface rather than straight to the channel, so it
            ' reaches the request-taking implementation whatever name that method has in this
            ' class. The same cast pattern is used in every plain-argument wrapper, which keeps
            ' them identical in shape.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetRptCashFlowDetailsResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetRptCashFlowDetails(inValue)
            ' Only the result field of the response is returned and the response object itself is
            ' dropped. If the service replies without a table, this returns Nothing, so a caller
            ' that reads Rows straight away will get a NullReferenceException.
            Return retVal.GetRptCashFlowDetailsResult
        End Function
        
        ''' <summary>
        ''' This operation has no message-contract wrapper, so it has a single method. The Integer
        ''' comes straight from the channel and nothing in this class caches it, so each call is a
        ''' full round trip to the service; store the value if it is needed repeatedly.
        ''' </summary>
        Public Function GetMaxPrintPage() As Integer Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetMaxPrintPage
            Return MyBase.Channel.GetMaxPrintPage
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCBankDetails(ByVal request As PelnoVik.RS_RadarDerivative.GetRCBankDetailsRequest) As PelnoVik.RS_RadarDerivative.GetRCBankDetailsResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetRCBankDetails
            Return MyBase.Channel.GetRCBankDetails(request)
        End Function
        
        ''' <summary>
        ''' v_iPlaceFlag is declared String despite its prefix, so pass text. A caller compiled
        ''' under Option Strict On cannot pass an Integer here without converting it explicitly, for
        ''' example CStr(1) giving "1". The seven arguments are positional and several share a type,
        ''' so named arguments guard against swaps.
        ''' </summary>
        Public Function GetRCBankDetails(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenRCBankDetailDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetRCBankDetailsRequest = New PelnoVik.RS_RadarDerivative.GetRCBankDetailsRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            ' Both Date arguments are sent as given. The client does not compare v_dtLastBizDate
            ' with v_dtBizDate, so passing them in the wrong order compiles, sends, and leaves the
            ' outcome to the service.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetRCBankDetailsResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetRCBankDetails(inValue)
            Return retVal.GetRCBankDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFund(ByVal request As PelnoVik.RS_RadarDerivative.GetCashPoolFundRequest) As PelnoVik.RS_RadarDerivative.GetCashPoolFundResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashPoolFund
            Return MyBase.Channel.GetCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments yet still sends a GetCashPoolFundRequest with no fields set, because
        ''' the interface operation is defined on request and response messages. This overload only
        ''' saves callers from building that object themselves.
        ''' </summary>
        Public Function GetCashPoolFund() As PelnoVik.RS_RadarDerivative.DsProCshFo.CashPoolFundDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashPoolFundRequest = New PelnoVik.RS_RadarDerivative.GetCashPoolFundRequest()
            ' The CashPoolFundDataTable unpacked below is a different type from the
            ' sp_GenCashPoolFundComponentDataTable that GetCashPoolFundComponent returns. Rows
            ' from one cannot be imported into the other through typed accessors.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashPoolFundResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashPoolFund(inValue)
            Return retVal.GetCashPoolFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFundComponent(ByVal request As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentRequest) As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashPoolFundComponent
            Return MyBase.Channel.GetCashPoolFundComponent(request)
        End Function
        
        ''' <summary>
        ''' This method has nine positional arguments: two Dates first, then five Strings and two
        ''' Integers in mixed order. A swapped pair of same-typed arguments compiles and is sent
        ''' unnoticed. Named arguments such as v_sStockCode:=code make calls robust. As in
        ''' GetRCBankDetails, v_iPlaceFlag is a String.
        ''' </summary>
        Public Function GetCashPoolFundComponent(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashPoolFundComponentDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentRequest = New PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sStockCode = v_sStockCode
            ' The request's nine fields are only filled here, so the order of the assignments
            ' above has no effect on what is sent; what matters is that every field is set before
            ' this single send.
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashPoolFundComponentResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashPoolFundComponent(inValue)
            Return retVal.GetCashPoolFundComponentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance(ByVal request As PelnoVik.RS_RadarDerivative.GetGLBankBalanceRequest) As PelnoVik.RS_RadarDerivative.GetGLBankBalanceResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetGLBankBalance
            Return MyBase.Channel.GetGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetGLBankBalance_NonSelectedCurrency, and the two take
        ''' identical arguments. Results from either operation can therefore be handled by the same
        ''' typed code, but they come from two different service operations.
        ''' </summary>
        Public Function GetGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetGLBankBalanceRequest = New PelnoVik.RS_RadarDerivative.GetGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            ' v_dtTBDate is the only date passed. The currency code is a String whose format the
            ' client does not check, so an unknown or empty code is sent as it is.
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetGLBankBalanceResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetGLBankBalance(inValue)
            Return retVal.GetGLBankBalanceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyRequest) As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetGLBankBalance_NonSelectedCurrency
            Return MyBase.Channel.GetGLBankBalance_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Its signature matches GetGLBankBalance exactly, so only the method name decides which
        ''' operation runs. Calling the wrong one compiles without complaint and simply asks the
        ''' other operation.
        ''' </summary>
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyRequest = New PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetGLBankBalance_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetGLBankBalance_NonSelectedCurrency(inValue)
            Return retVal.GetGLBankBalance_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' This implements ISysaVelService.UpdateFoCshProposeTrn under another name, so the class
        ''' name UpdateFoCshProposeTrn stays free for the table overload below. With no access
        ''' modifier, Visual Basic makes it Public, so it can also be called by this name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_UpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UpdateFoCshProposeTrn
            Return MyBase.Channel.UpdateFoCshProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub even though the operation has a response message. The interface call's
        ''' response is discarded, so the caller gets no success flag and learns of a failure only
        ''' through an exception.
        ''' </summary>
        Public Sub UpdateFoCshProposeTrn(ByVal DT As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshProposeTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateFoCshProposeTrnRequest()
            inValue.DT = DT
            ' DT is serialized into the request, so nothing this call does changes the caller's
            ' table, neither its row states nor any values the service assigns. Read the rows
            ' back, for example with GetDataByFundAndValuedDate or GetFoCshProposeTrnByCshTrnID,
            ' to see what was stored.
            CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UpdateFoCshProposeTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCashSODCashAvailable(ByVal request As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableRequest) As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetRCashSODCashAvailable
            Return MyBase.Channel.GetRCashSODCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' v_iFOIncludeFlag is a plain Integer with no range check in the client, so any value,
        ''' including negative ones, reaches the service unchanged. v_sCPCode is a String like the
        ''' counterpart code that getDataForRptCshPlacementSlip takes.
        ''' </summary>
        Public Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenRCSODCashAvailableDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableRequest = New PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iFOIncludeFlag = v_iFOIncludeFlag
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetRCashSODCashAvailableResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetRCashSODCashAvailable(inValue)
            Return retVal.GetRCashSODCashAvailableResult
        End Function
        
        ''' <summary>
        ''' In this class the long-named implementation appears exactly where the plain overload
        ''' takes a single argument. Examples are GetCashByFundCode, GetGlobalLimit and
        ''' DeleteBufferSetting; every overload with two or more arguments, or none, shares its name
        ''' with the request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetCashByFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetCashByFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetCashByFundCodeResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashByFundCode
            Return MyBase.Channel.GetCashByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns FoCshPositionTrnDataTable, the type that UploadCashPlacement,
        ''' UpdateFoCshPositionTrn and EditPlacementOmnibus accept. Rows read here can therefore be
        ''' edited and sent back through any of those without copying them into another table type.
        ''' </summary>
        Public Function GetCashByFundCode(ByVal v_strFundCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashByFundCodeRequest = New PelnoVik.RS_RadarDerivative.GetCashByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashByFundCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashByFundCode(inValue)
            Return retVal.GetCashByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshMstFundView(ByVal request As PelnoVik.RS_RadarDerivative.GetCshMstFundViewRequest) As PelnoVik.RS_RadarDerivative.GetCshMstFundViewResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCshMstFundView
            Return MyBase.Channel.GetCshMstFundView(request)
        End Function
        
        ''' <summary>
        ''' The history date is a Date and cannot be left out. To ask about a particular day, pass
        ''' that day explicitly, because an unassigned variable would send Date.MinValue.
        ''' </summary>
        Public Function GetCshMstFundView(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As PelnoVik.RS_RadarDerivative.DsProCshFo.GetCshMstFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCshMstFundViewRequest = New PelnoVik.RS_RadarDerivative.GetCshMstFundViewRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCshMstFundViewResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCshMstFundView(inValue)
            Return retVal.GetCshMstFundViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetCashByFundGrp(ByVal request As PelnoVik.RS_RadarDerivative.GetCashByFundGrpRequest) As PelnoVik.RS_RadarDerivative.GetCashByFundGrpResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashByFundGrp
            Return MyBase.Channel.GetCashByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' Takes a fund group like GetCshMstFundView but returns FoCshFundViewDataTable, a
        ''' different type from GetCshMstFundViewDataTable. Code written against one table's typed
        ''' columns does not compile against the other.
        ''' </summary>
        Public Function GetCashByFundGrp(ByVal v_sFundGrp As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshFundViewDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashByFundGrpRequest = New PelnoVik.RS_RadarDerivative.GetCashByFundGrpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashByFundGrpResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashByFundGrp(inValue)
            Return retVal.GetCashByFundGrpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshProposeDealMatureToday(ByVal request As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayRequest) As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCshProposeDealMatureToday
            Return MyBase.Channel.GetCshProposeDealMatureToday(request)
        End Function
        
        ''' <summary>
        ''' The result belongs to the DsProGenBo dataset rather than DsProCshFo. Its two Date
        ''' arguments, v_dtBizDate and v_dHistoryDate, sit side by side, so swapping them compiles
        ''' and is sent without warning.
        ''' </summary>
        Public Function GetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayRequest = New PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dHistoryDate = v_dHistoryDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCshProposeDealMatureTodayResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCshProposeDealMatureToday(inValue)
            Return retVal.GetCshProposeDealMatureTodayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjection(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashProjection
            Return MyBase.Channel.GetCashProjection(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle is an Integer passed through unchanged. The same parameter name appears in
        ''' GetRCBankDetails, GetCashPoolFundComponent and GetCashProjectionSummaryByTodaySettFlag,
        ''' each with its own request type.
        ''' </summary>
        Public Function GetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashProjectionDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashProjectionRequest = New PelnoVik.RS_RadarDerivative.GetCashProjectionRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashProjectionResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashProjection(inValue)
            Return retVal.GetCashProjectionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummary(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashProjectionSummary
            Return MyBase.Channel.GetCashProjectionSummary(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four arguments, in the same order, as
        ''' GetCashProjectionSummaryTotalSumSameDate and GetCashProjectionSummarywithGLBankBalance.
        ''' Only the method name picks the operation, and each returns its own table type.
        ''' </summary>
        Public Function GetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashProjectionSummaryDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryRequest = New PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            ' The client does not check that v_dtEndDate is on or after v_dtStartDate. A reversed
            ' range is sent as it is, and whatever comes back is decided by the service.
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashProjectionSummary(inValue)
            Return retVal.GetCashProjectionSummaryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashProjectionSummaryTotalSumSameDate
            Return MyBase.Channel.GetCashProjectionSummaryTotalSumSameDate(request)
        End Function
        
        ''' <summary>
        ''' Its result type, sp_GenCashProjectionSummaryTotalSumSameDateDataTable, differs from that
        ''' of the other summary operations. A caller switching between the three summary methods
        ''' must change the receiving variable's type as well as the method name.
        ''' </summary>
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateRequest = New PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryTotalSumSameDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashProjectionSummaryTotalSumSameDate(inValue)
            Return retVal.GetCashProjectionSummaryTotalSumSameDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.GetCashProjectionSummarywithGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' This summary variant returns sp_GenCashProjectionSummarywithGLBankBalanceDataTable. It
        ''' asks for no bank balance date or currency separately; the client sends only the four
        ''' shared arguments.
        ''' </summary>
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceRequest = New PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashProjectionSummarywithGLBankBalanceResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashProjectionSummarywithGLBankBalance(inValue)
            Return retVal.GetCashProjectionSummarywithGLBankBalanceResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagRequest) As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.GetCashProjectionSummaryByTodaySettFlag(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other three summary methods, this one takes v_iCycle and v_sCurrency instead
        ''' of v_iForeignFlag, giving five arguments. The date pair is still not checked for order
        ''' by the client.
        ''' </summary>
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagRequest = New PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashProjectionSummaryByTodaySettFlagResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashProjectionSummaryByTodaySettFlag(inValue)
            Return retVal.GetCashProjectionSummaryByTodaySettFlagResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateRequest) As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetDataByFundAndValuedDate
            Return MyBase.Channel.GetDataByFundAndValuedDate(request)
        End Function
        
        ''' <summary>
        ''' Returns FoCshProposeTrnDataTable, the type that UpdateFoCshProposeTrn, UploadProposeTrn
        ''' and DeleteFoCshProposeDeal accept. A table read here can be passed to those directly.
        ''' </summary>
        Public Function GetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateRequest = New PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_CompanyID = v_CompanyID
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetDataByFundAndValuedDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetDataByFundAndValuedDate(inValue)
            Return retVal.GetDataByFundAndValuedDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDRequest) As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.GetFoCshProposeTrnByCshTrnID(request)
        End Function
        
        ''' <summary>
        ''' v_ID is a String, so numeric identifiers must be converted by the caller, for example
        ''' 42.ToString() giving "42". The result is a table, which may hold zero rows when nothing
        ''' matches, rather than a single row.
        ''' </summary>
        Public Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDRequest = New PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshProposeTrnByCshTrnIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetFoCshProposeTrnByCshTrnID(inValue)
            Return retVal.GetFoCshProposeTrnByCshTrnIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_DeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealRequest) As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.DeleteFoCshProposeDeal
            Return MyBase.Channel.DeleteFoCshProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' r_DTProposeTrn is ByRef because the operation both sends the table and returns one.
        ''' After a normal return, the caller's variable refers to the table from the response, a
        ''' different object. Any other variable that held the original still sees the rows that
        ''' were sent. Example: with a = t, after DeleteFoCshProposeDeal(t) a still holds the sent
        ''' table and t holds the returned one.
        ''' </summary>
        Public Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealRequest = New PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealRequest()
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_RadarDerivative.DeleteFoCshProposeDealResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).DeleteFoCshProposeDeal(inValue)
            ' The variable is replaced only after the service has answered. If the call throws,
            ' the caller's variable keeps the table it passed in. If the response carries Nothing,
            ' the caller's variable becomes Nothing.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            ' The Boolean result is separate from the returned table, so a caller should check
            ' both rather than infer success from the table's contents.
            Return retVal.DeleteFoCshProposeDealResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_AddTBFundBankDetails(ByVal request As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsRequest) As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.AddTBFundBankDetails
            Return MyBase.Channel.AddTBFundBankDetails(request)
        End Function
        
        ''' <summary>
        ''' The input is a DsProGenBo trial-balance table rather than a DsProCshFo one. A False
        ''' result arrives as a normal return, not as an exception, so callers must test it;
        ''' transport failures and service faults still throw.
        ''' </summary>
        Public Function AddTBFundBankDetails(ByVal DT As PelnoVik.RS_RadarDerivative.DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsRequest = New PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_RadarDerivative.AddTBFundBankDetailsResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).AddTBFundBankDetails(inValue)
            Return retVal.AddTBFundBankDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_UploadCashPlacement(ByVal request As PelnoVik.RS_RadarDerivative.UploadCashPlacementRequest) As PelnoVik.RS_RadarDerivative.UploadCashPlacementResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UploadCashPlacement
            Return MyBase.Channel.UploadCashPlacement(request)
        End Function
        
        ''' <summary>
        ''' Sends a FoCshPositionTrnDataTable and returns the service's Boolean. As with every
        ''' upload here, the caller's table is serialized and left unchanged by this method.
        ''' </summary>
        Public Function UploadCashPlacement(ByVal DT As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UploadCashPlacementRequest = New PelnoVik.RS_RadarDerivative.UploadCashPlacementRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_RadarDerivative.UploadCashPlacementResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UploadCashPlacement(inValue)
            Return retVal.UploadCashPlacementResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_UploadProposeTrn(ByVal request As PelnoVik.RS_RadarDerivative.UploadProposeTrnRequest) As PelnoVik.RS_RadarDerivative.UploadProposeTrnResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UploadProposeTrn
            Return MyBase.Channel.UploadProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' It accepts the same table type as UpdateFoCshProposeTrn, but this operation returns a
        ''' Boolean while the update is a Sub. Only this one gives the caller a result to test
        ''' besides an exception.
        ''' </summary>
        Public Function UploadProposeTrn(ByVal DT As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UploadProposeTrnRequest = New PelnoVik.RS_RadarDerivative.UploadProposeTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_RadarDerivative.UploadProposeTrnResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UploadProposeTrn(inValue)
            Return retVal.UploadProposeTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDRequest) As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.UpdatePostionTrnTranIncomeByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_TranIncome and v_Proceed are Decimal, which holds values like 0.1 exactly. This
        ''' differs from UploadCashPoolFund and UpdateBufferSetting, which take Double. Converting a
        ''' Double to pass here can carry its binary rounding into the Decimal.
        ''' </summary>
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDRequest = New PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_TranIncome = v_TranIncome
            inValue.v_Proceed = v_Proceed
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdatePostionTrnTranIncomeByEventIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UpdatePostionTrnTranIncomeByEventID(inValue)
            Return retVal.UpdatePostionTrnTranIncomeByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDRequest) As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.UpdatePostionTrnCashRollOverFlagByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_RollFlag is an Integer passed unchecked. v_KeyInBy is a String sent as given, so
        ''' Nothing or an empty string reaches the service unchanged.
        ''' </summary>
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDRequest = New PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_RollFlag = v_RollFlag
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As PelnoVik.RS_RadarDerivative.UpdatePostionTrnCashRollOverFlagByEventIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UpdatePostionTrnCashRollOverFlagByEventID(inValue)
            Return retVal.UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateRequest) As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashTrnListingByFundAndDate
            Return MyBase.Channel.GetCashTrnListingByFundAndDate(request)
        End Function
        
        ''' <summary>
        ''' Shares LorvoVexPositionTrnDataTable with GetCashTrnListingByFundGrpTradeDate. This one
        ''' takes a fund code and the other a fund group code, both with a trade date.
        ''' </summary>
        Public Function GetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_RadarDerivative.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateRequest = New PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundAndDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashTrnListingByFundAndDate(inValue)
            Return retVal.GetCashTrnListingByFundAndDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundGrpTradeDate(ByVal request As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateRequest) As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashTrnListingByFundGrpTradeDate
            Return MyBase.Channel.GetCashTrnListingByFundGrpTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Takes a fund group code where GetCashTrnListingByFundAndDate takes a fund code. Both
        ''' send the trade date as a Date value with no check in the client.
        ''' </summary>
        Public Function GetCashTrnListingByFundGrpTradeDate(ByVal v_sFundGrpCode As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_RadarDerivative.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateRequest = New PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashTrnListingByFundGrpTradeDateResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashTrnListingByFundGrpTradeDate(inValue)
            Return retVal.GetCashTrnListingByFundGrpTradeDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashLimitEngine(ByVal request As PelnoVik.RS_RadarDerivative.GetCashLimitEngineRequest) As PelnoVik.RS_RadarDerivative.GetCashLimitEngineResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashLimitEngine
            Return MyBase.Channel.GetCashLimitEngine(request)
        End Function
        
        ''' <summary>
        ''' This is the only operation here whose result is an untyped System.Data.DataTable, so
        ''' there are no typed column accessors. Read columns by name and check that they exist,
        ''' because their set is whatever the service sends. The input, by contrast, is the typed
        ''' BreachDTDataTable, sent with the v_Edit Boolean.
        ''' </summary>
        Public Function GetCashLimitEngine(ByVal v_DT As PelnoVik.RS_RadarDerivative.DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashLimitEngineRequest = New PelnoVik.RS_RadarDerivative.GetCashLimitEngineRequest()
            inValue.v_DT = v_DT
            inValue.v_Edit = v_Edit
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashLimitEngineResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashLimitEngine(inValue)
            Return retVal.GetCashLimitEngineResult
        End Function
        
        ''' <summary>
        ''' There is no message contract, so the Integer flag goes straight to the channel. As a Sub
        ''' with no response object, the caller has nothing to check; only the absence of an
        ''' exception suggests the call went through.
        ''' </summary>
        Public Sub ClearPlacements(ByVal flag As Integer) Implements PelnoVik.RS_RadarDerivative.ISysaVelService.ClearPlacements
            MyBase.Channel.ClearPlacements(flag)
        End Sub
        
        ''' <summary>
        ''' No argument reaches the service, so a call from here cannot be limited by fund, date or
        ''' flag. Whatever the operation does is decided entirely by the service.
        ''' </summary>
        Public Sub DeleteAllFoCshPositionTrn() Implements PelnoVik.RS_RadarDerivative.ISysaVelService.DeleteAllFoCshPositionTrn
            MyBase.Channel.DeleteAllFoCshPositionTrn
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipRequest) As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.getDataForRptCshPlacementSlip
            Return MyBase.Channel.getDataForRptCshPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' v_sPrintPage is a String, while GetRptCashFlowDetails and GetCashPoolFundComponent take
        ''' their page flag as an Integer and GetMaxPrintPage returns an Integer. Convert
        ''' explicitly, for example n.ToString() with n = 3 giving "3".
        ''' </summary>
        Public Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipRequest = New PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipRequest()
            inValue.v_sTrustee = v_sTrustee
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPrintPage = v_sPrintPage
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.getDataForRptCshPlacementSlipResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).getDataForRptCshPlacementSlip(inValue)
            Return retVal.getDataForRptCshPlacementSlipResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshHolding(ByVal request As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingRequest) As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.getDataForRptCshHolding
            Return MyBase.Channel.getDataForRptCshHolding(request)
        End Function
        
        ''' <summary>
        ''' v_iUTFlag is a String despite its prefix, as is v_sUTFlag in
        ''' getDataForRptCshPlacementSlip. The two Date arguments are sent as given, with no check
        ''' of their relation in the client.
        ''' </summary>
        Public Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.sp_RptCshHoldingDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingRequest = New PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iUTFlag = v_iUTFlag
            Dim retVal As PelnoVik.RS_RadarDerivative.getDataForRptCshHoldingResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).getDataForRptCshHolding(inValue)
            Return retVal.getDataForRptCshHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetGlobalLimit(ByVal request As PelnoVik.RS_RadarDerivative.GetGlobalLimitRequest) As PelnoVik.RS_RadarDerivative.GetGlobalLimitResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetGlobalLimit
            Return MyBase.Channel.GetGlobalLimit(request)
        End Function
        
        ''' <summary>
        ''' The single Date argument travels in a GetGlobalLimitRequest. The result is a DsProCshBo
        ''' table, so it is typed against a different dataset from most reads here.
        ''' </summary>
        Public Function GetGlobalLimit(ByVal v_dtBizDate As Date) As PelnoVik.RS_RadarDerivative.DsProCshBo.sp_GenGlobalLimitDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetGlobalLimitRequest = New PelnoVik.RS_RadarDerivative.GetGlobalLimitRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetGlobalLimitResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetGlobalLimit(inValue)
            Return retVal.GetGlobalLimitResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityRequest) As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetRepoMaturityByPaymentEntity
            Return MyBase.Channel.GetRepoMaturityByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' v_PaymentEntity is a String the client does not validate. The result is a DsProCshBo
        ''' table, like GetGlobalLimit's.
        ''' </summary>
        Public Function GetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String) As PelnoVik.RS_RadarDerivative.DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityRequest = New PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_PaymentEntity = v_PaymentEntity
            Dim retVal As PelnoVik.RS_RadarDerivative.GetRepoMaturityByPaymentEntityResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetRepoMaturityByPaymentEntity(inValue)
            Return retVal.GetRepoMaturityByPaymentEntityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckCashFlowExists(ByVal request As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsRequest) As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.CheckCashFlowExists
            Return MyBase.Channel.CheckCashFlowExists(request)
        End Function
        
        ''' <summary>
        ''' Each call is a full round trip that returns one Boolean. Checking many fund and currency
        ''' pairs in a loop costs one service call per pair.
        ''' </summary>
        Public Function CheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsRequest = New PelnoVik.RS_RadarDerivative.CheckCashFlowExistsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_RadarDerivative.CheckCashFlowExistsResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).CheckCashFlowExists(inValue)
            Return retVal.CheckCashFlowExistsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetAll_FoCshBankDetail
            Return MyBase.Channel.GetAll_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' The leading underscore is part of the table type's name. The same
        ''' _FoCshBankDetailDataTable type comes back from the two Get_FoCshBankDetailByFund methods
        ''' and is what Update_FoCshBankDetail takes.
        ''' </summary>
        Public Function GetAll_FoCshBankDetail() As PelnoVik.RS_RadarDerivative.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailRequest = New PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailRequest()
            Dim retVal As PelnoVik.RS_RadarDerivative.GetAll_FoCshBankDetailResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetAll_FoCshBankDetail(inValue)
            Return retVal.GetAll_FoCshBankDetailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyRequest) As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.Get_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_Currency(request)
        End Function
        
        ''' <summary>
        ''' Same two String arguments as Get_FoCshBankDetailByFund_NonSelectedCurrency. Only the
        ''' method name picks which rows the service is asked for.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyRequest = New PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_CurrencyResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).Get_FoCshBankDetailByFund_Currency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_CurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.Get_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as the currency-matched read above. Results from the two can
        ''' be handled by one piece of typed code, but they are separate service operations.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest = New PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_RadarDerivative.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).Get_FoCshBankDetailByFund_NonSelectedCurrency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_Update_FoCshBankDetail(ByVal request As PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailRequest) As PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.Update_FoCshBankDetail
            Return MyBase.Channel.Update_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub: the interface call's response is discarded, so the caller cannot tell
        ''' from a return value whether anything was stored. Exceptions are the only failure signal,
        ''' and the caller's table is left as it was.
        ''' </summary>
        Public Sub Update_FoCshBankDetail(ByVal v_DT As PelnoVik.RS_RadarDerivative.DsProCshFo._FoCshBankDetailDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailRequest = New PelnoVik.RS_RadarDerivative.Update_FoCshBankDetailRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).Update_FoCshBankDetail(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeRequest) As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCshFlowByIDDateFundNType
            Return MyBase.Channel.GetCshFlowByIDDateFundNType(request)
        End Function
        
        ''' <summary>
        ''' Returns aaDORDAVIOCashFlowTrnDataTable, the same DsProCshBo type as
        ''' GetCashFlowBySettlementLegFlagCurr. All four arguments go unchecked, and v_dtSetDate
        ''' cannot be Nothing.
        ''' </summary>
        Public Function GetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String) As PelnoVik.RS_RadarDerivative.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeRequest = New PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeRequest()
            inValue.v_sID = v_sID
            inValue.v_dtSetDate = v_dtSetDate
            inValue.v_sFund = v_sFund
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCshFlowByIDDateFundNTypeResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCshFlowByIDDateFundNType(inValue)
            Return retVal.GetCshFlowByIDDateFundNTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetFoCshTranByBreachID(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDRequest) As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetFoCshTranByBreachID
            Return MyBase.Channel.GetFoCshTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' The breach identifier is a String. The result has the FoCshPositionTrnDataTable type
        ''' shared with GetCashByFundCode and the placement methods, so rows found here can be sent
        ''' to UpdateFoCshPositionTrn.
        ''' </summary>
        Public Function GetFoCshTranByBreachID(ByVal v_sBreachID As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDRequest = New PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshTranByBreachIDResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetFoCshTranByBreachID(inValue)
            Return retVal.GetFoCshTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_UpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnRequest) As PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UpdateFoCshPositionTrn
            Return MyBase.Channel.UpdateFoCshPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub like Update_FoCshBankDetail: the response is dropped, and only an
        ''' exception reports failure. EditPlacementOmnibus takes the same table type but returns a
        ''' Boolean.
        ''' </summary>
        Public Sub UpdateFoCshPositionTrn(ByVal v_DT As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnRequest = New PelnoVik.RS_RadarDerivative.UpdateFoCshPositionTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UpdateFoCshPositionTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalRequest) As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetFoCshPositionTrnTranApproval
            Return MyBase.Channel.GetFoCshPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' v_sCAClass is a String sent as given. The trade date is a required Date; there is no
        ''' form that omits it.
        ''' </summary>
        Public Function GetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalRequest = New PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetFoCshPositionTrnTranApproval(inValue)
            Return retVal.GetFoCshPositionTrnTranApprovalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_EditPlacementOmnibus(ByVal request As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusRequest) As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.EditPlacementOmnibus
            Return MyBase.Channel.EditPlacementOmnibus(request)
        End Function
        
        ''' <summary>
        ''' It accepts the same FoCshPositionTrnDataTable as UpdateFoCshPositionTrn, but returns the
        ''' service's Boolean. A False result is a normal return, not an exception.
        ''' </summary>
        Public Function EditPlacementOmnibus(ByVal DT As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusRequest = New PelnoVik.RS_RadarDerivative.EditPlacementOmnibusRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_RadarDerivative.EditPlacementOmnibusResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).EditPlacementOmnibus(inValue)
            Return retVal.EditPlacementOmnibusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCashPoolFund(ByVal request As PelnoVik.RS_RadarDerivative.UploadCashPoolFundRequest) As PelnoVik.RS_RadarDerivative.UploadCashPoolFundResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UploadCashPoolFund
            Return MyBase.Channel.UploadCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' The totals and price are Double, a binary floating-point type, so a value such as 0.1 is
        ''' sent as its nearest binary approximation rather than exactly. v_DT is an untyped
        ''' DataTable whose columns the client does not check.
        ''' </summary>
        Public Function UploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UploadCashPoolFundRequest = New PelnoVik.RS_RadarDerivative.UploadCashPoolFundRequest()
            inValue.v_totalCashAvailable = v_totalCashAvailable
            inValue.v_totalUnit = v_totalUnit
            inValue.v_poolFundCode = v_poolFundCode
            inValue.v_FundPrice = v_FundPrice
            inValue.v_PricingCurrency = v_PricingCurrency
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_RadarDerivative.UploadCashPoolFundResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UploadCashPoolFund(inValue)
            Return retVal.UploadCashPoolFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeRequest) As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetAllPlacementExceptCbyFundGrpCode
            Return MyBase.Channel.GetAllPlacementExceptCbyFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' Takes only a fund group code. The result uses the FoCshPositionTrnDataTable type, so
        ''' rows can go back through the placement update methods.
        ''' </summary>
        Public Function GetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeRequest = New PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetAllPlacementExceptCbyFundGrpCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetAllPlacementExceptCbyFundGrpCode(inValue)
            Return retVal.GetAllPlacementExceptCbyFundGrpCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetFoCshBufferSetting
            Return MyBase.Channel.GetFoCshBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' Like GetCashPoolFund, this sends a request with no fields set, because the operation is
        ''' defined on messages. The result type is shared with GetFoCshBufferSettingByFundCode.
        ''' </summary>
        Public Function GetFoCshBufferSetting() As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingRequest = New PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingRequest()
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetFoCshBufferSetting(inValue)
            Return retVal.GetFoCshBufferSettingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_DeleteBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.DeleteBufferSettingRequest) As PelnoVik.RS_RadarDerivative.DeleteBufferSettingResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.DeleteBufferSetting
            Return MyBase.Channel.DeleteBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub with a discarded response, so the caller cannot learn from a return value
        ''' whether a setting existed for the code. An exception is the only failure signal.
        ''' </summary>
        Public Sub DeleteBufferSetting(ByVal v_sqFundCode As String)
            Dim inValue As PelnoVik.RS_RadarDerivative.DeleteBufferSettingRequest = New PelnoVik.RS_RadarDerivative.DeleteBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).DeleteBufferSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBufferSetting(ByVal request As PelnoVik.RS_RadarDerivative.UpdateBufferSettingRequest) As PelnoVik.RS_RadarDerivative.UpdateBufferSettingResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UpdateBufferSetting
            Return MyBase.Channel.UpdateBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' v_sBufferPert and v_sBufferAbso are Double despite their prefix, so a caller must pass
        ''' numbers, not text. The response is discarded, as in DeleteBufferSetting.
        ''' </summary>
        Public Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
            Dim inValue As PelnoVik.RS_RadarDerivative.UpdateBufferSettingRequest = New PelnoVik.RS_RadarDerivative.UpdateBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sBufferPert = v_sBufferPert
            inValue.v_sBufferAbso = v_sBufferAbso
            CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UpdateBufferSetting(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_GetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeRequest) As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetFoCshBufferSettingByFundCode
            Return MyBase.Channel.GetFoCshBufferSettingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same FoCshBufferSettingCalsavoDataTable type as GetFoCshBufferSetting. A
        ''' code with no setting comes back as whatever the service sends, such as a table with no
        ''' rows.
        ''' </summary>
        Public Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As PelnoVik.RS_RadarDerivative.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeRequest = New PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeRequest()
            inValue.v_sqFundCode = v_sqFundCode
            Dim retVal As PelnoVik.RS_RadarDerivative.GetFoCshBufferSettingByFundCodeResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetFoCshBufferSettingByFundCode(inValue)
            Return retVal.GetFoCshBufferSettingByFundCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarDerivative_ISysaVelService_UploadNorrotorCashFlow(ByVal request As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowRequest) As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.UploadNorrotorCashFlow
            Return MyBase.Channel.UploadNorrotorCashFlow(request)
        End Function
        
        ''' <summary>
        ''' v_sDT is an untyped System.Data.DataTable despite its prefix. Its columns are not
        ''' checked here, so any schema mismatch is found only by the service.
        ''' </summary>
        Public Function UploadNorrotorCashFlow(ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowRequest = New PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_RadarDerivative.UploadNorrotorCashFlowResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).UploadNorrotorCashFlow(inValue)
            Return retVal.UploadNorrotorCashFlowResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EmailPlacementSlip(ByVal request As PelnoVik.RS_RadarDerivative.EmailPlacementSlipRequest) As PelnoVik.RS_RadarDerivative.EmailPlacementSlipResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.EmailPlacementSlip
            Return MyBase.Channel.EmailPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' This method takes ten String arguments in a row, so a swapped pair compiles and is sent
        ''' unnoticed. Named arguments such as v_sCC:=list guard against that. The String returned
        ''' is the service's answer, passed back unchanged.
        ''' </summary>
        Public Function EmailPlacementSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String) As String
            Dim inValue As PelnoVik.RS_RadarDerivative.EmailPlacementSlipRequest = New PelnoVik.RS_RadarDerivative.EmailPlacementSlipRequest()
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
            Dim retVal As PelnoVik.RS_RadarDerivative.EmailPlacementSlipResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).EmailPlacementSlip(inValue)
            Return retVal.EmailPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' There is no message contract, so the three Booleans go straight to the channel.
        ''' Positional Boolean arguments are easy to transpose; named arguments, for example
        ''' v_bExcludeUnsettle:=True, make the intent checkable.
        ''' </summary>
        Public Function FENNODEXCashFlowInsertDeleteCCCBRPFP(ByVal v_bRPFP As Boolean, ByVal v_bCCCB As Boolean, ByVal v_bExcludeUnsettle As Boolean) As Boolean Implements PelnoVik.RS_RadarDerivative.ISysaVelService.FENNODEXCashFlowInsertDeleteCCCBRPFP
            Return MyBase.Channel.FENNODEXCashFlowInsertDeleteCCCBRPFP(v_bRPFP, v_bCCCB, v_bExcludeUnsettle)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashFlowBySettlementLegFlagCurr(ByVal request As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrRequest) As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrResponse Implements PelnoVik.RS_RadarDerivative.ISysaVelService.GetCashFlowBySettlementLegFlagCurr
            Return MyBase.Channel.GetCashFlowBySettlementLegFlagCurr(request)
        End Function
        
        ''' <summary>
        ''' v_sSettLegFlag is an Integer despite its prefix. The result shares the
        ''' aaDORDAVIOCashFlowTrnDataTable type with GetCshFlowByIDDateFundNType, so rows from both
        ''' can be handled by the same typed code.
        ''' </summary>
        Public Function GetCashFlowBySettlementLegFlagCurr(ByVal v_sSettLegFlag As Integer, ByVal v_sCurr As String) As PelnoVik.RS_RadarDerivative.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrRequest = New PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrRequest()
            inValue.v_sSettLegFlag = v_sSettLegFlag
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_RadarDerivative.GetCashFlowBySettlementLegFlagCurrResponse = CType(Me,PelnoVik.RS_RadarDerivative.ISysaVelService).GetCashFlowBySettlementLegFlagCurr(inValue)
            Return retVal.GetCashFlowBySettlementLegFlagCurrResult
        End Function
    End Class
End Namespace
