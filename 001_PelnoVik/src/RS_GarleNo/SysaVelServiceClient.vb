' Gives client code typed, synchronous access to a remote service contract, ISysaVelService, whose
' operations read and write typed DataSet tables, Booleans and a few scalars. Apart from what
' ClientBase holds, the class keeps no state of its own: every member uses the single channel
' ClientBase keeps for the instance, so the endpoint chosen at construction serves every later
' call. A typical call runs from a plain-value member into a new request object, across the
' interface cast into the request-form member, out through Channel, and back as a response whose
' result field is handed to the caller. Three operations, GetMaxPrintPage, ClearPlacements and
' DeleteAllFoCshPositionTrn, skip the wrapper and call the channel directly. Option Strict On
' makes callers convert arguments explicitly, so a Long or Boolean passed to an Integer parameter
' is a compile error rather than a silent conversion.
Option Strict On
Option Explicit On

Namespace RS_GarleNo
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SysaVelServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_GarleNo.ISysaVelService)
        Implements PelnoVik.RS_GarleNo.ISysaVelService
        
        ''' <summary>
        ''' Every service operation appears twice in this class. The overload taking a ...Request
        ''' object implements ISysaVelService. The overload taking plain values fills a request,
        ''' calls through the interface and returns the one result member. Each call is a remote WCF
        ''' call on ClientBase.Channel, so communication, timeout and fault exceptions reach the
        ''' caller unwrapped. Once the channel has faulted, this instance cannot make further calls
        ''' and has to be aborted and replaced. No argument is checked on this side: empty strings,
        ''' Nothing tables and default dates go to the service as they are. This constructor reads
        ''' the client endpoint for the contract from configuration, so that section has to name
        ''' exactly one endpoint for ISysaVelService.
        ''' </summary>
        Public Sub New()
            ' Construction alone opens no connection; ClientBase opens the channel on the first
            ' call, so an unreachable service is reported by that call and not here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName picks one named client endpoint, which is how a configuration
        ''' holding several endpoints for this contract chooses among them; binding, address and
        ''' behaviors all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string is turned into an EndpointAddress that replaces only the configured address;
        ''' binding and behaviors still come from the named endpoint, so one configuration can be
        ''' pointed at another host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller builds the EndpointAddress, so it can also carry
        ''' an identity or address headers for the endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration section: binding and address both come from code, and timeouts,
        ''' security and message size limits are whatever the Binding object passed in sets. Large
        ''' tables may need raised size quotas on that binding.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends a caller-built GetRptCashFlowDetailsRequest untouched and returns the whole
        ''' response; the plain overload below reaches this member as well. EditorBrowsable Advanced
        ''' keeps it out of default IntelliSense lists, so most callers see only the plain form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRptCashFlowDetails(ByVal request As PelnoVik.RS_GarleNo.GetRptCashFlowDetailsRequest) As PelnoVik.RS_GarleNo.GetRptCashFlowDetailsResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetRptCashFlowDetails
            ' Channel is the ClientBase channel for this instance; this line is the round trip to
            ' the service, and whatever it raises passes straight up.
            Return MyBase.Channel.GetRptCashFlowDetails(request)
        End Function
        
        ''' <summary>
        ''' Copies the four arguments into the request field by field with no mapping, so
        ''' v_iPrintPageFlag = 2 arrives as 2. Under Option Strict a Long such as 2L has to be
        ''' passed as CInt(2L), or the call does not compile.
        ''' </summary>
        Public Function GetRptCashFlowDetails(ByVal v_sPlaceFlag As String, ByVal v_sFundCode As String, ByVal v_dtBizDate As Date, ByVal v_iPrintPageFlag As Integer) As Global.Fendaren.DsProCshFo.sp_RptRCCashFlowDetailsDataTable
            ' A new request object is built on every call, so two calls never share argument
            ' fields.
            Dim inValue As PelnoVik.RS_GarleNo.GetRptCashFlowDetailsRequest = New PelnoVik.RS_GarleNo.GetRptCashFlowDetailsRequest()
            inValue.v_sPlaceFlag = v_sPlaceFlag
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            ' The interface cast dispatches to the request-form member above; for this operation
            ' Me.GetRptCashFlowDetails(inValue) would bind to the same member, and the same cast
            ' form is what the prefixed operations need.
            Dim retVal As PelnoVik.RS_GarleNo.GetRptCashFlowDetailsResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetRptCashFlowDetails(inValue)
            ' Only the result table leaves this method; the response object is not kept.
            Return retVal.GetRptCashFlowDetailsResult
        End Function
        
        ''' <summary>
        ''' Has a single form: the contract operation takes nothing and returns an Integer, so there
        ''' is no request or response wrapper and the value goes straight from Channel to the
        ''' caller, unchecked.
        ''' </summary>
        Public Function GetMaxPrintPage() As Integer Implements PelnoVik.RS_GarleNo.ISysaVelService.GetMaxPrintPage
            Return MyBase.Channel.GetMaxPrintPage
        End Function
        
        ''' <summary>
        ''' Forwards a prepared GetRCBankDetailsRequest as is; a caller using this form reads the
        ''' table from GetRCBankDetailsResult on the response itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCBankDetails(ByVal request As PelnoVik.RS_GarleNo.GetRCBankDetailsRequest) As PelnoVik.RS_GarleNo.GetRCBankDetailsResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetRCBankDetails
            Return MyBase.Channel.GetRCBankDetails(request)
        End Function
        
        ''' <summary>
        ''' Maps seven arguments one to one onto request fields of the same names. Two Dates and
        ''' then Strings sit side by side, so swapping v_dtBizDate and v_dtLastBizDate, or
        ''' v_sFundCode and v_sTrustee, still compiles and sends a different query. v_iPlaceFlag is
        ''' typed String and travels as text; v_iCycle is the only Integer.
        ''' </summary>
        Public Function GetRCBankDetails(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As Global.Fendaren.DsProCshFo.sp_GenRCBankDetailDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetRCBankDetailsRequest = New PelnoVik.RS_GarleNo.GetRCBankDetailsRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetRCBankDetailsResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetRCBankDetails(inValue)
            Return retVal.GetRCBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Request form for an operation with no inputs; this class sets no fields on the request
        ''' it is given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFund(ByVal request As PelnoVik.RS_GarleNo.GetCashPoolFundRequest) As PelnoVik.RS_GarleNo.GetCashPoolFundResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashPoolFund
            Return MyBase.Channel.GetCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' With no arguments, every call sends a freshly constructed, empty GetCashPoolFundRequest,
        ''' so the returned CashPoolFundDataTable depends only on the service side at the moment of
        ''' the call.
        ''' </summary>
        Public Function GetCashPoolFund() As Global.Fendaren.DsProCshFo.CashPoolFundDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashPoolFundRequest = New PelnoVik.RS_GarleNo.GetCashPoolFundRequest()
            Dim retVal As PelnoVik.RS_GarleNo.GetCashPoolFundResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashPoolFund(inValue)
            Return retVal.GetCashPoolFundResult
        End Function
        
        ''' <summary>
        ''' Forwards a GetCashPoolFundComponentRequest with all nine fields as the caller set them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashPoolFundComponent(ByVal request As PelnoVik.RS_GarleNo.GetCashPoolFundComponentRequest) As PelnoVik.RS_GarleNo.GetCashPoolFundComponentResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashPoolFundComponent
            Return MyBase.Channel.GetCashPoolFundComponent(request)
        End Function
        
        ''' <summary>
        ''' Takes the same first five parameters, in the same order, as GetRCBankDetails, then
        ''' inserts v_iPrintPageFlag before v_iCycle. A call copied from GetRCBankDetails with only
        ''' v_sStockCode appended shifts every later argument one place: the currency String lands
        ''' in Integer v_iCycle, which Option Strict rejects, and the argument count is one short,
        ''' so the mistake fails to compile.
        ''' </summary>
        Public Function GetCashPoolFundComponent(ByVal v_dtBizDate As Date, ByVal v_dtLastBizDate As Date, ByVal v_sFundCode As String, ByVal v_sTrustee As String, ByVal v_iPlaceFlag As String, ByVal v_iPrintPageFlag As Integer, ByVal v_iCycle As Integer, ByVal v_sCurrency As String, ByVal v_sStockCode As String) As Global.Fendaren.DsProCshFo.sp_GenCashPoolFundComponentDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashPoolFundComponentRequest = New PelnoVik.RS_GarleNo.GetCashPoolFundComponentRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dtLastBizDate = v_dtLastBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sTrustee = v_sTrustee
            inValue.v_iPlaceFlag = v_iPlaceFlag
            inValue.v_iPrintPageFlag = v_iPrintPageFlag
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_GarleNo.GetCashPoolFundComponentResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashPoolFundComponent(inValue)
            ' Returns the sp_GenCashPoolFundComponentDataTable from the response and nothing else.
            Return retVal.GetCashPoolFundComponentResult
        End Function
        
        ''' <summary>
        ''' Request form of the GL bank balance read; the response's GetGLBankBalanceResult holds
        ''' the sp_GetGLBankBalanceDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance(ByVal request As PelnoVik.RS_GarleNo.GetGLBankBalanceRequest) As PelnoVik.RS_GarleNo.GetGLBankBalanceResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetGLBankBalance
            Return MyBase.Channel.GetGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Three arguments into three request fields; the returned table type is shared with
        ''' GetGLBankBalance_NonSelectedCurrency, so code that consumes one result can consume the
        ''' other.
        ''' </summary>
        Public Function GetGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As Global.Fendaren.DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetGLBankBalanceRequest = New PelnoVik.RS_GarleNo.GetGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetGLBankBalanceResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetGLBankBalance(inValue)
            Return retVal.GetGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Same shape as GetGLBankBalance's request form but a separate contract operation with its
        ''' own request and response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal request As PelnoVik.RS_GarleNo.GetGLBankBalance_NonSelectedCurrencyRequest) As PelnoVik.RS_GarleNo.GetGLBankBalance_NonSelectedCurrencyResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetGLBankBalance_NonSelectedCurrency
            Return MyBase.Channel.GetGLBankBalance_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Identical parameters and return type to GetGLBankBalance; the two differ only in which
        ''' service operation receives the request. Calling the wrong one compiles and returns a
        ''' table of the same shape, so only the rows show the mix-up.
        ''' </summary>
        Public Function GetGLBankBalance_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_dtTBDate As Date, ByVal v_sCurrency As String) As Global.Fendaren.DsProCshFo.sp_GetGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetGLBankBalance_NonSelectedCurrencyRequest = New PelnoVik.RS_GarleNo.GetGLBankBalance_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTBDate = v_dtTBDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetGLBankBalance_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetGLBankBalance_NonSelectedCurrency(inValue)
            Return retVal.GetGLBankBalance_NonSelectedCurrencyResult
        End Function
        
        ''' <summary>
        ''' The interface member UpdateFoCshProposeTrn is implemented under this prefixed name. On
        ''' the class itself, UpdateFoCshProposeTrn therefore resolves to the plain overload below.
        ''' The request form is reachable only by this name or through ISysaVelService. The other
        ''' prefixed members follow the same rule.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_UpdateFoCshProposeTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateFoCshProposeTrnRequest) As PelnoVik.RS_GarleNo.UpdateFoCshProposeTrnResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UpdateFoCshProposeTrn
            ' Returns the whole UpdateFoCshProposeTrnResponse; the plain overload below does not
            ' read it.
            Return MyBase.Channel.UpdateFoCshProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' A Sub: the call returns when the service replies, and success shows only as the absence
        ''' of an exception. DT goes into the request as is, and because the response is not read,
        ''' nothing from the service is written back into the caller's DT.
        ''' </summary>
        Public Sub UpdateFoCshProposeTrn(ByVal DT As Global.Fendaren.DsProCshFo.FoCshProposeTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoCshProposeTrnRequest = New PelnoVik.RS_GarleNo.UpdateFoCshProposeTrnRequest()
            inValue.DT = DT
            ' Without the cast, Me.UpdateFoCshProposeTrn(inValue) would bind to this Sub, and
            ' Option Strict rejects a request object where a FoCshProposeTrnDataTable is expected,
            ' so the interface is the route from inside the class to the prefixed implementation.
            Dim retVal As PelnoVik.RS_GarleNo.UpdateFoCshProposeTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UpdateFoCshProposeTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Sends a ready GetRCashSODCashAvailableRequest and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRCashSODCashAvailable(ByVal request As PelnoVik.RS_GarleNo.GetRCashSODCashAvailableRequest) As PelnoVik.RS_GarleNo.GetRCashSODCashAvailableResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetRCashSODCashAvailable
            Return MyBase.Channel.GetRCashSODCashAvailable(request)
        End Function
        
        ''' <summary>
        ''' v_iFOIncludeFlag is an Integer sent unchanged. Option Strict refuses a Boolean here, and
        ''' CInt(True) would send -1, not 1, so callers pass the intended number explicitly.
        ''' </summary>
        Public Function GetRCashSODCashAvailable(ByVal v_sCPCode As String, ByVal v_iFOIncludeFlag As Integer, ByVal v_dtBizDate As Date, ByVal v_sCurrency As String) As Global.Fendaren.DsProCshFo.sp_GenRCSODCashAvailableDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetRCashSODCashAvailableRequest = New PelnoVik.RS_GarleNo.GetRCashSODCashAvailableRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_iFOIncludeFlag = v_iFOIncludeFlag
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetRCashSODCashAvailableResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetRCashSODCashAvailable(inValue)
            Return retVal.GetRCashSODCashAvailableResult
        End Function
        
        ''' <summary>
        ''' The response's GetCashByFundCodeResult is the FoCshPositionTrnDataTable that the String
        ''' overload below hands back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetCashByFundCode(ByVal request As PelnoVik.RS_GarleNo.GetCashByFundCodeRequest) As PelnoVik.RS_GarleNo.GetCashByFundCodeResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashByFundCode
            Return MyBase.Channel.GetCashByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a FoCshPositionTrnDataTable, the type also returned by GetFoCshTranByBreachID,
        ''' GetFoCshPositionTrnTranApproval and GetAllPlacementExceptCbyFundGrpCode and accepted by
        ''' UploadCashPlacement, EditPlacementOmnibus and UpdateFoCshPositionTrn, so a table read
        ''' here fits those write calls without conversion.
        ''' </summary>
        Public Function GetCashByFundCode(ByVal v_strFundCode As String) As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashByFundCodeRequest = New PelnoVik.RS_GarleNo.GetCashByFundCodeRequest()
            inValue.v_strFundCode = v_strFundCode
            ' Cast needed for the same reason as in UpdateFoCshProposeTrn: on the class this name
            ' binds to the String overload, which does not take a request object.
            Dim retVal As PelnoVik.RS_GarleNo.GetCashByFundCodeResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashByFundCode(inValue)
            Return retVal.GetCashByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards a GetCshMstFundViewRequest and returns its response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshMstFundView(ByVal request As PelnoVik.RS_GarleNo.GetCshMstFundViewRequest) As PelnoVik.RS_GarleNo.GetCshMstFundViewResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCshMstFundView
            Return MyBase.Channel.GetCshMstFundView(request)
        End Function
        
        ''' <summary>
        ''' Takes a fund-group code and a history date and returns GetCshMstFundViewDataTable, a
        ''' different declared type from the FoCshFundViewDataTable that GetCashByFundGrp returns
        ''' for a group code, so the two results are not interchangeable as typed tables.
        ''' </summary>
        Public Function GetCshMstFundView(ByVal v_sFundGrpCode As String, ByVal v_dtHistoryDate As Date) As Global.Fendaren.DsProCshFo.GetCshMstFundViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCshMstFundViewRequest = New PelnoVik.RS_GarleNo.GetCshMstFundViewRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_GarleNo.GetCshMstFundViewResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCshMstFundView(inValue)
            Return retVal.GetCshMstFundViewResult
        End Function
        
        ''' <summary>
        ''' Request form behind GetCashByFundGrp; its response carries a FoCshFundViewDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetCashByFundGrp(ByVal request As PelnoVik.RS_GarleNo.GetCashByFundGrpRequest) As PelnoVik.RS_GarleNo.GetCashByFundGrpResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashByFundGrp
            Return MyBase.Channel.GetCashByFundGrp(request)
        End Function
        
        ''' <summary>
        ''' One String argument into v_sFundGrp; the cast below is again the only route from here to
        ''' the prefixed implementation.
        ''' </summary>
        Public Function GetCashByFundGrp(ByVal v_sFundGrp As String) As Global.Fendaren.DsProCshFo.FoCshFundViewDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashByFundGrpRequest = New PelnoVik.RS_GarleNo.GetCashByFundGrpRequest()
            inValue.v_sFundGrp = v_sFundGrp
            Dim retVal As PelnoVik.RS_GarleNo.GetCashByFundGrpResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashByFundGrp(inValue)
            Return retVal.GetCashByFundGrpResult
        End Function
        
        ''' <summary>
        ''' Sends a GetCshProposeDealMatureTodayRequest as the caller built it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshProposeDealMatureToday(ByVal request As PelnoVik.RS_GarleNo.GetCshProposeDealMatureTodayRequest) As PelnoVik.RS_GarleNo.GetCshProposeDealMatureTodayResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCshProposeDealMatureToday
            Return MyBase.Channel.GetCshProposeDealMatureToday(request)
        End Function
        
        ''' <summary>
        ''' Returns a table from the DsProGenBo dataset, LorvoVexPositionMstHstDataTable, not from
        ''' DsProCshFo like most reads here, so the result does not fit the DsProCshFo update
        ''' members. The two Dates come first, and v_dtBizDate and v_dHistoryDate can be swapped
        ''' without a compile error.
        ''' </summary>
        Public Function GetCshProposeDealMatureToday(ByVal v_dtBizDate As Date, ByVal v_dHistoryDate As Date, ByVal v_sCurrency As String) As Global.Fendaren.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCshProposeDealMatureTodayRequest = New PelnoVik.RS_GarleNo.GetCshProposeDealMatureTodayRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_dHistoryDate = v_dHistoryDate
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetCshProposeDealMatureTodayResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCshProposeDealMatureToday(inValue)
            Return retVal.GetCshProposeDealMatureTodayResult
        End Function
        
        ''' <summary>
        ''' Request form for the projection read; the response holds GetCashProjectionResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjection(ByVal request As PelnoVik.RS_GarleNo.GetCashProjectionRequest) As PelnoVik.RS_GarleNo.GetCashProjectionResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashProjection
            Return MyBase.Channel.GetCashProjection(request)
        End Function
        
        ''' <summary>
        ''' Three values into the request. v_iCycle is an Integer, so under Option Strict a Long or
        ''' Double count needs CInt first, and CInt(2.5) rounds to 2 by banker's rounding before it
        ''' is sent.
        ''' </summary>
        Public Function GetCashProjection(ByVal v_dtBizDate As Date, ByVal v_sFundCode As String, ByVal v_iCycle As Integer) As Global.Fendaren.DsProCshFo.sp_GenCashProjectionDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashProjectionRequest = New PelnoVik.RS_GarleNo.GetCashProjectionRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_GarleNo.GetCashProjectionResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashProjection(inValue)
            Return retVal.GetCashProjectionResult
        End Function
        
        ''' <summary>
        ''' Request form of the summary read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummary(ByVal request As PelnoVik.RS_GarleNo.GetCashProjectionSummaryRequest) As PelnoVik.RS_GarleNo.GetCashProjectionSummaryResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashProjectionSummary
            Return MyBase.Channel.GetCashProjectionSummary(request)
        End Function
        
        ''' <summary>
        ''' One of three operations taking the same four parameters, fund code, start date, end date
        ''' and v_iForeignFlag, each returning its own table type; the others are
        ''' GetCashProjectionSummaryTotalSumSameDate and GetCashProjectionSummarywithGLBankBalance.
        ''' Mixing them up shows at compile time when the result goes into a typed variable, but not
        ''' when it is used only as a plain DataTable.
        ''' </summary>
        Public Function GetCashProjectionSummary(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As Global.Fendaren.DsProCshFo.sp_GenCashProjectionSummaryDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashProjectionSummaryRequest = New PelnoVik.RS_GarleNo.GetCashProjectionSummaryRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_GarleNo.GetCashProjectionSummaryResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashProjectionSummary(inValue)
            Return retVal.GetCashProjectionSummaryResult
        End Function
        
        ''' <summary>
        ''' Request form for the same-date total variant.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal request As PelnoVik.RS_GarleNo.GetCashProjectionSummaryTotalSumSameDateRequest) As PelnoVik.RS_GarleNo.GetCashProjectionSummaryTotalSumSameDateResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashProjectionSummaryTotalSumSameDate
            Return MyBase.Channel.GetCashProjectionSummaryTotalSumSameDate(request)
        End Function
        
        ''' <summary>
        ''' Same four parameters in the same order as GetCashProjectionSummary; only the operation
        ''' and the returned table type differ.
        ''' </summary>
        Public Function GetCashProjectionSummaryTotalSumSameDate(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As Global.Fendaren.DsProCshFo.sp_GenCashProjectionSummaryTotalSumSameDateDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashProjectionSummaryTotalSumSameDateRequest = New PelnoVik.RS_GarleNo.GetCashProjectionSummaryTotalSumSameDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_GarleNo.GetCashProjectionSummaryTotalSumSameDateResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashProjectionSummaryTotalSumSameDate(inValue)
            Return retVal.GetCashProjectionSummaryTotalSumSameDateResult
        End Function
        
        ''' <summary>
        ''' Request form for the variant whose result type is
        ''' sp_GenCashProjectionSummarywithGLBankBalanceDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal request As PelnoVik.RS_GarleNo.GetCashProjectionSummarywithGLBankBalanceRequest) As PelnoVik.RS_GarleNo.GetCashProjectionSummarywithGLBankBalanceResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashProjectionSummarywithGLBankBalance
            Return MyBase.Channel.GetCashProjectionSummarywithGLBankBalance(request)
        End Function
        
        ''' <summary>
        ''' Same four parameters as GetCashProjectionSummary, copied in the same order; only the
        ''' operation name and returned table type set it apart.
        ''' </summary>
        Public Function GetCashProjectionSummarywithGLBankBalance(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iForeignFlag As Integer) As Global.Fendaren.DsProCshFo.sp_GenCashProjectionSummarywithGLBankBalanceDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashProjectionSummarywithGLBankBalanceRequest = New PelnoVik.RS_GarleNo.GetCashProjectionSummarywithGLBankBalanceRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iForeignFlag = v_iForeignFlag
            Dim retVal As PelnoVik.RS_GarleNo.GetCashProjectionSummarywithGLBankBalanceResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashProjectionSummarywithGLBankBalance(inValue)
            Return retVal.GetCashProjectionSummarywithGLBankBalanceResult
        End Function
        
        ''' <summary>
        ''' Request form of the variant that takes a cycle and a currency in place of the foreign
        ''' flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal request As PelnoVik.RS_GarleNo.GetCashProjectionSummaryByTodaySettFlagRequest) As PelnoVik.RS_GarleNo.GetCashProjectionSummaryByTodaySettFlagResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashProjectionSummaryByTodaySettFlag
            Return MyBase.Channel.GetCashProjectionSummaryByTodaySettFlag(request)
        End Function
        
        ''' <summary>
        ''' Shares fund code, start and end dates with the other summary reads but replaces
        ''' v_iForeignFlag with v_iCycle and adds v_sCurrency, five parameters in all. A
        ''' four-argument call copied from GetCashProjectionSummary fails to compile here because no
        ''' parameter is optional.
        ''' </summary>
        Public Function GetCashProjectionSummaryByTodaySettFlag(ByVal v_sFundCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_iCycle As Integer, ByVal v_sCurrency As String) As Global.Fendaren.DsProCshFo.sp_GenCashProjectionSummaryTodaySettFlagDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashProjectionSummaryByTodaySettFlagRequest = New PelnoVik.RS_GarleNo.GetCashProjectionSummaryByTodaySettFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_iCycle = v_iCycle
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_GarleNo.GetCashProjectionSummaryByTodaySettFlagResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashProjectionSummaryByTodaySettFlag(inValue)
            Return retVal.GetCashProjectionSummaryByTodaySettFlagResult
        End Function
        
        ''' <summary>
        ''' Request form; its response carries a FoCshProposeTrnDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByFundAndValuedDate(ByVal request As PelnoVik.RS_GarleNo.GetDataByFundAndValuedDateRequest) As PelnoVik.RS_GarleNo.GetDataByFundAndValuedDateResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetDataByFundAndValuedDate
            Return MyBase.Channel.GetDataByFundAndValuedDate(request)
        End Function
        
        ''' <summary>
        ''' Returns FoCshProposeTrnDataTable, the type that UpdateFoCshProposeTrn, UploadProposeTrn
        ''' and DeleteFoCshProposeDeal accept, so rows read here can be passed straight to those
        ''' calls. v_sFundCode and v_CompanyID are both Strings and can be swapped without a compile
        ''' error.
        ''' </summary>
        Public Function GetDataByFundAndValuedDate(ByVal v_sFundCode As String, ByVal v_CompanyID As String, ByVal v_dtValueDate As Date) As Global.Fendaren.DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetDataByFundAndValuedDateRequest = New PelnoVik.RS_GarleNo.GetDataByFundAndValuedDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_CompanyID = v_CompanyID
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_GarleNo.GetDataByFundAndValuedDateResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetDataByFundAndValuedDate(inValue)
            Return retVal.GetDataByFundAndValuedDateResult
        End Function
        
        ''' <summary>
        ''' Forwards to Channel.GetFoCshProposeTrnByCshTrnID; the result member holds the same
        ''' FoCshProposeTrnDataTable type as GetDataByFundAndValuedDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetFoCshProposeTrnByCshTrnID(ByVal request As PelnoVik.RS_GarleNo.GetFoCshProposeTrnByCshTrnIDRequest) As PelnoVik.RS_GarleNo.GetFoCshProposeTrnByCshTrnIDResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetFoCshProposeTrnByCshTrnID
            Return MyBase.Channel.GetFoCshProposeTrnByCshTrnID(request)
        End Function
        
        ''' <summary>
        ''' v_ID is a String, and Option Strict does not convert an Integer to String implicitly, so
        ''' an identifier held as a number has to be converted first, for example CStr(42) sends
        ''' "42".
        ''' </summary>
        Public Function GetFoCshProposeTrnByCshTrnID(ByVal v_ID As String) As Global.Fendaren.DsProCshFo.FoCshProposeTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshProposeTrnByCshTrnIDRequest = New PelnoVik.RS_GarleNo.GetFoCshProposeTrnByCshTrnIDRequest()
            inValue.v_ID = v_ID
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshProposeTrnByCshTrnIDResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetFoCshProposeTrnByCshTrnID(inValue)
            Return retVal.GetFoCshProposeTrnByCshTrnIDResult
        End Function
        
        ''' <summary>
        ''' Unlike most response types here, DeleteFoCshProposeDealResponse carries the table back
        ''' as well as the Boolean result, so a caller of this form reads r_DTProposeTrn from the
        ''' response to see the table the service returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_DeleteFoCshProposeDeal(ByVal request As PelnoVik.RS_GarleNo.DeleteFoCshProposeDealRequest) As PelnoVik.RS_GarleNo.DeleteFoCshProposeDealResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.DeleteFoCshProposeDeal
            Return MyBase.Channel.DeleteFoCshProposeDeal(request)
        End Function
        
        ''' <summary>
        ''' ByRef: the caller's table variable is both sent and replaced. When the argument is a
        ''' property, VB passes a temporary and writes it back to the property after the call.
        ''' </summary>
        Public Function DeleteFoCshProposeDeal(ByRef r_DTProposeTrn As Global.Fendaren.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.DeleteFoCshProposeDealRequest = New PelnoVik.RS_GarleNo.DeleteFoCshProposeDealRequest()
            ' The table the caller passed is what goes out in the request.
            inValue.r_DTProposeTrn = r_DTProposeTrn
            Dim retVal As PelnoVik.RS_GarleNo.DeleteFoCshProposeDealResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).DeleteFoCshProposeDeal(inValue)
            ' Overwrites the caller's variable with the response's table. Any other reference the
            ' caller kept to the table passed in still points at that earlier object and is not
            ' updated, and a Nothing in the response leaves the caller holding Nothing.
            r_DTProposeTrn = retVal.r_DTProposeTrn
            ' The write-back above happens before this return, so the caller's variable has been
            ' replaced whichever Boolean comes back.
            Return retVal.DeleteFoCshProposeDealResult
        End Function
        
        ''' <summary>
        ''' Forwards an AddTBFundBankDetailsRequest; the response's AddTBFundBankDetailsResult is a
        ''' Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_AddTBFundBankDetails(ByVal request As PelnoVik.RS_GarleNo.AddTBFundBankDetailsRequest) As PelnoVik.RS_GarleNo.AddTBFundBankDetailsResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.AddTBFundBankDetails
            Return MyBase.Channel.AddTBFundBankDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes a DsProGenBo LorvoVexDailyTrialBalanceMstDataTable, the only write here that takes
        ''' a DsProGenBo table. Failure can show as False from the service or as an exception from
        ''' the channel, so callers handle both.
        ''' </summary>
        Public Function AddTBFundBankDetails(ByVal DT As Global.Fendaren.DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.AddTBFundBankDetailsRequest = New PelnoVik.RS_GarleNo.AddTBFundBankDetailsRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_GarleNo.AddTBFundBankDetailsResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).AddTBFundBankDetails(inValue)
            Return retVal.AddTBFundBankDetailsResult
        End Function
        
        ''' <summary>
        ''' Request form for the position upload; the response holds the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_UploadCashPlacement(ByVal request As PelnoVik.RS_GarleNo.UploadCashPlacementRequest) As PelnoVik.RS_GarleNo.UploadCashPlacementResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UploadCashPlacement
            Return MyBase.Channel.UploadCashPlacement(request)
        End Function
        
        ''' <summary>
        ''' Sends DT, a FoCshPositionTrnDataTable, and returns the service's Boolean. A False return
        ''' and an exception are separate outcomes; nothing here turns one into the other.
        ''' </summary>
        Public Function UploadCashPlacement(ByVal DT As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UploadCashPlacementRequest = New PelnoVik.RS_GarleNo.UploadCashPlacementRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_GarleNo.UploadCashPlacementResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UploadCashPlacement(inValue)
            Return retVal.UploadCashPlacementResult
        End Function
        
        ''' <summary>
        ''' Request form; the response holds the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_UploadProposeTrn(ByVal request As PelnoVik.RS_GarleNo.UploadProposeTrnRequest) As PelnoVik.RS_GarleNo.UploadProposeTrnResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UploadProposeTrn
            Return MyBase.Channel.UploadProposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as UploadCashPlacement but for FoCshProposeTrnDataTable, the type returned
        ''' by GetDataByFundAndValuedDate and GetFoCshProposeTrnByCshTrnID.
        ''' </summary>
        Public Function UploadProposeTrn(ByVal DT As Global.Fendaren.DsProCshFo.FoCshProposeTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UploadProposeTrnRequest = New PelnoVik.RS_GarleNo.UploadProposeTrnRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_GarleNo.UploadProposeTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UploadProposeTrn(inValue)
            Return retVal.UploadProposeTrnResult
        End Function
        
        ''' <summary>
        ''' Request form of the income update; carries the two Decimal amounts unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal request As PelnoVik.RS_GarleNo.UpdatePostionTrnTranIncomeByEventIDRequest) As PelnoVik.RS_GarleNo.UpdatePostionTrnTranIncomeByEventIDResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UpdatePostionTrnTranIncomeByEventID
            Return MyBase.Channel.UpdatePostionTrnTranIncomeByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_TranIncome and v_Proceed are Decimal, so an amount such as 1234.56 is held exactly,
        ''' unlike the Double values of UploadCashPoolFund. Under Option Strict a Double argument
        ''' needs CDec first. The two Decimals sit next to each other and can be swapped without a
        ''' compile error.
        ''' </summary>
        Public Function UpdatePostionTrnTranIncomeByEventID(ByVal v_EventID As String, ByVal v_TranIncome As Decimal, ByVal v_Proceed As Decimal, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UpdatePostionTrnTranIncomeByEventIDRequest = New PelnoVik.RS_GarleNo.UpdatePostionTrnTranIncomeByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_TranIncome = v_TranIncome
            inValue.v_Proceed = v_Proceed
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As PelnoVik.RS_GarleNo.UpdatePostionTrnTranIncomeByEventIDResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UpdatePostionTrnTranIncomeByEventID(inValue)
            Return retVal.UpdatePostionTrnTranIncomeByEventIDResult
        End Function
        
        ''' <summary>
        ''' Request form for the roll-over flag update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal request As PelnoVik.RS_GarleNo.UpdatePostionTrnCashRollOverFlagByEventIDRequest) As PelnoVik.RS_GarleNo.UpdatePostionTrnCashRollOverFlagByEventIDResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UpdatePostionTrnCashRollOverFlagByEventID
            Return MyBase.Channel.UpdatePostionTrnCashRollOverFlagByEventID(request)
        End Function
        
        ''' <summary>
        ''' v_RollFlag is an Integer sent as given. v_EventID and v_KeyInBy sit in the same first
        ''' and last positions as in UpdatePostionTrnTranIncomeByEventID.
        ''' </summary>
        Public Function UpdatePostionTrnCashRollOverFlagByEventID(ByVal v_EventID As String, ByVal v_RollFlag As Integer, ByVal v_KeyInBy As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UpdatePostionTrnCashRollOverFlagByEventIDRequest = New PelnoVik.RS_GarleNo.UpdatePostionTrnCashRollOverFlagByEventIDRequest()
            inValue.v_EventID = v_EventID
            inValue.v_RollFlag = v_RollFlag
            inValue.v_KeyInBy = v_KeyInBy
            Dim retVal As PelnoVik.RS_GarleNo.UpdatePostionTrnCashRollOverFlagByEventIDResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UpdatePostionTrnCashRollOverFlagByEventID(inValue)
            Return retVal.UpdatePostionTrnCashRollOverFlagByEventIDResult
        End Function
        
        ''' <summary>
        ''' Request form; the response carries a DsProGenBo LorvoVexPositionTrnDataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashTrnListingByFundAndDate(ByVal request As PelnoVik.RS_GarleNo.GetCashTrnListingByFundAndDateRequest) As PelnoVik.RS_GarleNo.GetCashTrnListingByFundAndDateResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashTrnListingByFundAndDate
            Return MyBase.Channel.GetCashTrnListingByFundAndDate(request)
        End Function
        
        ''' <summary>
        ''' Fund code and trade date go into the request; the result is a DsProGenBo table, so it
        ''' does not match the DsProCshFo FoCshPositionTrnDataTable taken by the upload and update
        ''' members.
        ''' </summary>
        Public Function GetCashTrnListingByFundAndDate(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As Global.Fendaren.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashTrnListingByFundAndDateRequest = New PelnoVik.RS_GarleNo.GetCashTrnListingByFundAndDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetCashTrnListingByFundAndDateResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashTrnListingByFundAndDate(inValue)
            Return retVal.GetCashTrnListingByFundAndDateResult
        End Function
        
        ''' <summary>
        ''' Request form; both the table and the v_Edit flag travel in the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCashLimitEngine(ByVal request As PelnoVik.RS_GarleNo.GetCashLimitEngineRequest) As PelnoVik.RS_GarleNo.GetCashLimitEngineResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCashLimitEngine
            Return MyBase.Channel.GetCashLimitEngine(request)
        End Function
        
        ''' <summary>
        ''' Sends a typed BreachDTDataTable but gets back an untyped System.Data.DataTable, so
        ''' callers read result columns by name, and a wrong column name fails only at run time, not
        ''' at compile time.
        ''' </summary>
        Public Function GetCashLimitEngine(ByVal v_DT As Global.Fendaren.DsProCshFo.BreachDTDataTable, ByVal v_Edit As Boolean) As System.Data.DataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCashLimitEngineRequest = New PelnoVik.RS_GarleNo.GetCashLimitEngineRequest()
            inValue.v_DT = v_DT
            inValue.v_Edit = v_Edit
            Dim retVal As PelnoVik.RS_GarleNo.GetCashLimitEngineResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCashLimitEngine(inValue)
            Return retVal.GetCashLimitEngineResult
        End Function
        
        ''' <summary>
        ''' Single form: the interface member already takes an Integer, so the value goes directly
        ''' to Channel with no request object, and nothing comes back but completion or an
        ''' exception.
        ''' </summary>
        Public Sub ClearPlacements(ByVal flag As Integer) Implements PelnoVik.RS_GarleNo.ISysaVelService.ClearPlacements
            MyBase.Channel.ClearPlacements(flag)
        End Sub
        
        ''' <summary>
        ''' Takes no argument and returns nothing; like ClearPlacements it calls Channel directly,
        ''' so completion is the only result.
        ''' </summary>
        Public Sub DeleteAllFoCshPositionTrn() Implements PelnoVik.RS_GarleNo.ISysaVelService.DeleteAllFoCshPositionTrn
            MyBase.Channel.DeleteAllFoCshPositionTrn
        End Sub
        
        ''' <summary>
        ''' Request form of the placement-slip data read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshPlacementSlip(ByVal request As PelnoVik.RS_GarleNo.getDataForRptCshPlacementSlipRequest) As PelnoVik.RS_GarleNo.getDataForRptCshPlacementSlipResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.getDataForRptCshPlacementSlip
            Return MyBase.Channel.getDataForRptCshPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' Four Strings in a row. v_sPrintPage is a String here, unlike the Integer print-page
        ''' flags of GetRptCashFlowDetails and GetCashPoolFundComponent, so a page number has to be
        ''' converted, for example CStr(3) gives "3". Any two of the four can be swapped without a
        ''' compile error.
        ''' </summary>
        Public Function getDataForRptCshPlacementSlip(ByVal v_sTrustee As String, ByVal v_sCPCode As String, ByVal v_sPrintPage As String, ByVal v_sUTFlag As String) As Global.Fendaren.DsProCshFo.rptCshPlacementSlipToTrusteeDataTable
            Dim inValue As PelnoVik.RS_GarleNo.getDataForRptCshPlacementSlipRequest = New PelnoVik.RS_GarleNo.getDataForRptCshPlacementSlipRequest()
            inValue.v_sTrustee = v_sTrustee
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sPrintPage = v_sPrintPage
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As PelnoVik.RS_GarleNo.getDataForRptCshPlacementSlipResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).getDataForRptCshPlacementSlip(inValue)
            Return retVal.getDataForRptCshPlacementSlipResult
        End Function
        
        ''' <summary>
        ''' Request form of the holding report read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getDataForRptCshHolding(ByVal request As PelnoVik.RS_GarleNo.getDataForRptCshHoldingRequest) As PelnoVik.RS_GarleNo.getDataForRptCshHoldingResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.getDataForRptCshHolding
            Return MyBase.Channel.getDataForRptCshHolding(request)
        End Function
        
        ''' <summary>
        ''' Two Dates first, then two Strings; v_iUTFlag is declared String and travels as text.
        ''' </summary>
        Public Function getDataForRptCshHolding(ByVal v_dtHistoryDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sFundCode As String, ByVal v_iUTFlag As String) As Global.Fendaren.DsProCshFo.sp_RptCshHoldingDataTable
            Dim inValue As PelnoVik.RS_GarleNo.getDataForRptCshHoldingRequest = New PelnoVik.RS_GarleNo.getDataForRptCshHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iUTFlag = v_iUTFlag
            Dim retVal As PelnoVik.RS_GarleNo.getDataForRptCshHoldingResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).getDataForRptCshHolding(inValue)
            Return retVal.getDataForRptCshHoldingResult
        End Function
        
        ''' <summary>
        ''' Forwards to Channel.GetGlobalLimit; the result is a DsProCshBo table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetGlobalLimit(ByVal request As PelnoVik.RS_GarleNo.GetGlobalLimitRequest) As PelnoVik.RS_GarleNo.GetGlobalLimitResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetGlobalLimit
            Return MyBase.Channel.GetGlobalLimit(request)
        End Function
        
        ''' <summary>
        ''' The Date argument is the only input, and the result comes from the DsProCshBo dataset,
        ''' not DsProCshFo.
        ''' </summary>
        Public Function GetGlobalLimit(ByVal v_dtBizDate As Date) As Global.Fendaren.DsProCshBo.sp_GenGlobalLimitDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetGlobalLimitRequest = New PelnoVik.RS_GarleNo.GetGlobalLimitRequest()
            inValue.v_dtBizDate = v_dtBizDate
            Dim retVal As PelnoVik.RS_GarleNo.GetGlobalLimitResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetGlobalLimit(inValue)
            Return retVal.GetGlobalLimitResult
        End Function
        
        ''' <summary>
        ''' Request form of the repo maturity read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRepoMaturityByPaymentEntity(ByVal request As PelnoVik.RS_GarleNo.GetRepoMaturityByPaymentEntityRequest) As PelnoVik.RS_GarleNo.GetRepoMaturityByPaymentEntityResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetRepoMaturityByPaymentEntity
            Return MyBase.Channel.GetRepoMaturityByPaymentEntity(request)
        End Function
        
        ''' <summary>
        ''' A Date and a String go in; the result is a DsProCshBo table.
        ''' </summary>
        Public Function GetRepoMaturityByPaymentEntity(ByVal v_dtBizDate As Date, ByVal v_PaymentEntity As String) As Global.Fendaren.DsProCshBo.pCshGetRepoMaturityByPaymentEntityDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetRepoMaturityByPaymentEntityRequest = New PelnoVik.RS_GarleNo.GetRepoMaturityByPaymentEntityRequest()
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_PaymentEntity = v_PaymentEntity
            Dim retVal As PelnoVik.RS_GarleNo.GetRepoMaturityByPaymentEntityResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetRepoMaturityByPaymentEntity(inValue)
            Return retVal.GetRepoMaturityByPaymentEntityResult
        End Function
        
        ''' <summary>
        ''' Request form; the Boolean answer is in CheckCashFlowExistsResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckCashFlowExists(ByVal request As PelnoVik.RS_GarleNo.CheckCashFlowExistsRequest) As PelnoVik.RS_GarleNo.CheckCashFlowExistsResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.CheckCashFlowExists
            Return MyBase.Channel.CheckCashFlowExists(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean directly. False is an answer from the service; a failed
        ''' call never reaches this return and raises instead, so False cannot stand for a
        ''' communication failure.
        ''' </summary>
        Public Function CheckCashFlowExists(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.CheckCashFlowExistsRequest = New PelnoVik.RS_GarleNo.CheckCashFlowExistsRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_GarleNo.CheckCashFlowExistsResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).CheckCashFlowExists(inValue)
            Return retVal.CheckCashFlowExistsResult
        End Function
        
        ''' <summary>
        ''' Request form for the full bank detail read; the request carries no caller values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAll_FoCshBankDetail(ByVal request As PelnoVik.RS_GarleNo.GetAll_FoCshBankDetailRequest) As PelnoVik.RS_GarleNo.GetAll_FoCshBankDetailResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetAll_FoCshBankDetail
            Return MyBase.Channel.GetAll_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns _FoCshBankDetailDataTable, the type the two filtered reads also
        ''' return and Update_FoCshBankDetail accepts, so rows read here can be edited and sent back
        ''' through that Sub.
        ''' </summary>
        Public Function GetAll_FoCshBankDetail() As Global.Fendaren.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetAll_FoCshBankDetailRequest = New PelnoVik.RS_GarleNo.GetAll_FoCshBankDetailRequest()
            Dim retVal As PelnoVik.RS_GarleNo.GetAll_FoCshBankDetailResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetAll_FoCshBankDetail(inValue)
            Return retVal.GetAll_FoCshBankDetailResult
        End Function
        
        ''' <summary>
        ''' Request form of the read filtered by fund and currency.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal request As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_CurrencyRequest) As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_CurrencyResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.Get_FoCshBankDetailByFund_Currency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_Currency(request)
        End Function
        
        ''' <summary>
        ''' Two Strings, fund code then currency code; passing them in the other order compiles and
        ''' sends a different filter.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_Currency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Global.Fendaren.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_CurrencyRequest = New PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_CurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_CurrencyResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).Get_FoCshBankDetailByFund_Currency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_CurrencyResult
        End Function
        
        ''' <summary>
        ''' Request form of the non-selected-currency variant.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal request As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest) As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.Get_FoCshBankDetailByFund_NonSelectedCurrency
            Return MyBase.Channel.Get_FoCshBankDetailByFund_NonSelectedCurrency(request)
        End Function
        
        ''' <summary>
        ''' Same parameters and result type as Get_FoCshBankDetailByFund_Currency, mirroring how
        ''' GetGLBankBalance_NonSelectedCurrency matches GetGLBankBalance; only the operation
        ''' invoked differs.
        ''' </summary>
        Public Function Get_FoCshBankDetailByFund_NonSelectedCurrency(ByVal v_sFundCode As String, ByVal v_sCurrencyCode As String) As Global.Fendaren.DsProCshFo._FoCshBankDetailDataTable
            Dim inValue As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest = New PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_NonSelectedCurrencyRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCurrencyCode = v_sCurrencyCode
            Dim retVal As PelnoVik.RS_GarleNo.Get_FoCshBankDetailByFund_NonSelectedCurrencyResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).Get_FoCshBankDetailByFund_NonSelectedCurrency(inValue)
            Return retVal.Get_FoCshBankDetailByFund_NonSelectedCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_Update_FoCshBankDetail(ByVal request As PelnoVik.RS_GarleNo.Update_FoCshBankDetailRequest) As PelnoVik.RS_GarleNo.Update_FoCshBankDetailResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.Update_FoCshBankDetail
            ' Returns the response, which the Sub below does not read.
            Return MyBase.Channel.Update_FoCshBankDetail(request)
        End Function
        
        ''' <summary>
        ''' Sub: the caller learns of success only because no exception is raised, and nothing from
        ''' the response is written back into v_DT.
        ''' </summary>
        Public Sub Update_FoCshBankDetail(ByVal v_DT As Global.Fendaren.DsProCshFo._FoCshBankDetailDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.Update_FoCshBankDetailRequest = New PelnoVik.RS_GarleNo.Update_FoCshBankDetailRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_GarleNo.Update_FoCshBankDetailResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).Update_FoCshBankDetail(inValue)
        End Sub
        
        ''' <summary>
        ''' Request form; the response holds a DsProCshBo table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshFlowByIDDateFundNType(ByVal request As PelnoVik.RS_GarleNo.GetCshFlowByIDDateFundNTypeRequest) As PelnoVik.RS_GarleNo.GetCshFlowByIDDateFundNTypeResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetCshFlowByIDDateFundNType
            Return MyBase.Channel.GetCshFlowByIDDateFundNType(request)
        End Function
        
        ''' <summary>
        ''' Three Strings and a Date, with the Date in second place; v_sID, v_sFund and v_sType are
        ''' all Strings, so the compiler does not check their order.
        ''' </summary>
        Public Function GetCshFlowByIDDateFundNType(ByVal v_sID As String, ByVal v_dtSetDate As Date, ByVal v_sFund As String, ByVal v_sType As String) As Global.Fendaren.DsProCshBo.aaDORDAVIOCashFlowTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetCshFlowByIDDateFundNTypeRequest = New PelnoVik.RS_GarleNo.GetCshFlowByIDDateFundNTypeRequest()
            inValue.v_sID = v_sID
            inValue.v_dtSetDate = v_dtSetDate
            inValue.v_sFund = v_sFund
            inValue.v_sType = v_sType
            Dim retVal As PelnoVik.RS_GarleNo.GetCshFlowByIDDateFundNTypeResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetCshFlowByIDDateFundNType(inValue)
            Return retVal.GetCshFlowByIDDateFundNTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards to Channel.GetFoCshTranByBreachID and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetFoCshTranByBreachID(ByVal request As PelnoVik.RS_GarleNo.GetFoCshTranByBreachIDRequest) As PelnoVik.RS_GarleNo.GetFoCshTranByBreachIDResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetFoCshTranByBreachID
            Return MyBase.Channel.GetFoCshTranByBreachID(request)
        End Function
        
        ''' <summary>
        ''' One String into v_sBreachID; returns FoCshPositionTrnDataTable, the same type as
        ''' GetCashByFundCode.
        ''' </summary>
        Public Function GetFoCshTranByBreachID(ByVal v_sBreachID As String) As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshTranByBreachIDRequest = New PelnoVik.RS_GarleNo.GetFoCshTranByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshTranByBreachIDResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetFoCshTranByBreachID(inValue)
            Return retVal.GetFoCshTranByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_UpdateFoCshPositionTrn(ByVal request As PelnoVik.RS_GarleNo.UpdateFoCshPositionTrnRequest) As PelnoVik.RS_GarleNo.UpdateFoCshPositionTrnResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UpdateFoCshPositionTrn
            ' Returns the full response, which the Sub below does not read.
            Return MyBase.Channel.UpdateFoCshPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sub that sends v_DT and returns on reply; nothing from the response is copied back into
        ''' v_DT. Its table type matches what GetFoCshTranByBreachID and the other position reads
        ''' return.
        ''' </summary>
        Public Sub UpdateFoCshPositionTrn(ByVal v_DT As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateFoCshPositionTrnRequest = New PelnoVik.RS_GarleNo.UpdateFoCshPositionTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_GarleNo.UpdateFoCshPositionTrnResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UpdateFoCshPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Request form of the approval read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshPositionTrnTranApproval(ByVal request As PelnoVik.RS_GarleNo.GetFoCshPositionTrnTranApprovalRequest) As PelnoVik.RS_GarleNo.GetFoCshPositionTrnTranApprovalResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetFoCshPositionTrnTranApproval
            Return MyBase.Channel.GetFoCshPositionTrnTranApproval(request)
        End Function
        
        ''' <summary>
        ''' A String class code and a trade date go into the request; the result is a
        ''' FoCshPositionTrnDataTable.
        ''' </summary>
        Public Function GetFoCshPositionTrnTranApproval(ByVal v_sCAClass As String, ByVal v_dtTradeDate As Date) As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshPositionTrnTranApprovalRequest = New PelnoVik.RS_GarleNo.GetFoCshPositionTrnTranApprovalRequest()
            inValue.v_sCAClass = v_sCAClass
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshPositionTrnTranApprovalResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetFoCshPositionTrnTranApproval(inValue)
            Return retVal.GetFoCshPositionTrnTranApprovalResult
        End Function
        
        ''' <summary>
        ''' Forwards the EditPlacementOmnibusRequest; the Boolean result is in the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_EditPlacementOmnibus(ByVal request As PelnoVik.RS_GarleNo.EditPlacementOmnibusRequest) As PelnoVik.RS_GarleNo.EditPlacementOmnibusResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.EditPlacementOmnibus
            Return MyBase.Channel.EditPlacementOmnibus(request)
        End Function
        
        ''' <summary>
        ''' Takes a FoCshPositionTrnDataTable like UploadCashPlacement and returns the service's
        ''' Boolean; the two share argument and return types and differ only in the operation
        ''' called, so calling one in place of the other compiles.
        ''' </summary>
        Public Function EditPlacementOmnibus(ByVal DT As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.EditPlacementOmnibusRequest = New PelnoVik.RS_GarleNo.EditPlacementOmnibusRequest()
            inValue.DT = DT
            Dim retVal As PelnoVik.RS_GarleNo.EditPlacementOmnibusResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).EditPlacementOmnibus(inValue)
            Return retVal.EditPlacementOmnibusResult
        End Function
        
        ''' <summary>
        ''' Request form carrying the three Doubles, two Strings and the untyped table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCashPoolFund(ByVal request As PelnoVik.RS_GarleNo.UploadCashPoolFundRequest) As PelnoVik.RS_GarleNo.UploadCashPoolFundResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UploadCashPoolFund
            Return MyBase.Channel.UploadCashPoolFund(request)
        End Function
        
        ''' <summary>
        ''' Six arguments, three of them Doubles in positions one, two and four. Doubles hold binary
        ''' fractions, so 0.1 arrives as the nearest representable value rather than exactly 0.1,
        ''' and the untyped v_DT gets no compile-time check on its columns. Swapping
        ''' v_totalCashAvailable and v_totalUnit compiles.
        ''' </summary>
        Public Function UploadCashPoolFund(ByVal v_totalCashAvailable As Double, ByVal v_totalUnit As Double, ByVal v_poolFundCode As String, ByVal v_FundPrice As Double, ByVal v_PricingCurrency As String, ByVal v_DT As Global.System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UploadCashPoolFundRequest = New PelnoVik.RS_GarleNo.UploadCashPoolFundRequest()
            inValue.v_totalCashAvailable = v_totalCashAvailable
            inValue.v_totalUnit = v_totalUnit
            inValue.v_poolFundCode = v_poolFundCode
            inValue.v_FundPrice = v_FundPrice
            inValue.v_PricingCurrency = v_PricingCurrency
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_GarleNo.UploadCashPoolFundResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UploadCashPoolFund(inValue)
            Return retVal.UploadCashPoolFundResult
        End Function
        
        ''' <summary>
        ''' Forwards to Channel.GetAllPlacementExceptCbyFundGrpCode and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetAllPlacementExceptCbyFundGrpCode(ByVal request As PelnoVik.RS_GarleNo.GetAllPlacementExceptCbyFundGrpCodeRequest) As PelnoVik.RS_GarleNo.GetAllPlacementExceptCbyFundGrpCodeResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetAllPlacementExceptCbyFundGrpCode
            Return MyBase.Channel.GetAllPlacementExceptCbyFundGrpCode(request)
        End Function
        
        ''' <summary>
        ''' One String fund-group code; returns FoCshPositionTrnDataTable, the type
        ''' EditPlacementOmnibus and UploadCashPlacement accept.
        ''' </summary>
        Public Function GetAllPlacementExceptCbyFundGrpCode(ByVal v_sFundGrpCode As String) As Global.Fendaren.DsProCshFo.FoCshPositionTrnDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetAllPlacementExceptCbyFundGrpCodeRequest = New PelnoVik.RS_GarleNo.GetAllPlacementExceptCbyFundGrpCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            Dim retVal As PelnoVik.RS_GarleNo.GetAllPlacementExceptCbyFundGrpCodeResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetAllPlacementExceptCbyFundGrpCode(inValue)
            Return retVal.GetAllPlacementExceptCbyFundGrpCodeResult
        End Function
        
        ''' <summary>
        ''' Request form for the unfiltered buffer setting read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoCshBufferSetting(ByVal request As PelnoVik.RS_GarleNo.GetFoCshBufferSettingRequest) As PelnoVik.RS_GarleNo.GetFoCshBufferSettingResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetFoCshBufferSetting
            Return MyBase.Channel.GetFoCshBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the same FoCshBufferSettingCalsavoDataTable type as
        ''' GetFoCshBufferSettingByFundCode, which reads by v_sqFundCode.
        ''' </summary>
        Public Function GetFoCshBufferSetting() As Global.Fendaren.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshBufferSettingRequest = New PelnoVik.RS_GarleNo.GetFoCshBufferSettingRequest()
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshBufferSettingResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetFoCshBufferSetting(inValue)
            Return retVal.GetFoCshBufferSettingResult
        End Function
        
        ''' <summary>
        ''' Returns the response, which DeleteBufferSetting below does not read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_DeleteBufferSetting(ByVal request As PelnoVik.RS_GarleNo.DeleteBufferSettingRequest) As PelnoVik.RS_GarleNo.DeleteBufferSettingResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.DeleteBufferSetting
            Return MyBase.Channel.DeleteBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' Sub taking only v_sqFundCode; the caller gets no count or flag back, only completion or
        ''' an exception.
        ''' </summary>
        Public Sub DeleteBufferSetting(ByVal v_sqFundCode As String)
            Dim inValue As PelnoVik.RS_GarleNo.DeleteBufferSettingRequest = New PelnoVik.RS_GarleNo.DeleteBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            Dim retVal As PelnoVik.RS_GarleNo.DeleteBufferSettingResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).DeleteBufferSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Request form of the buffer update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBufferSetting(ByVal request As PelnoVik.RS_GarleNo.UpdateBufferSettingRequest) As PelnoVik.RS_GarleNo.UpdateBufferSettingResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UpdateBufferSetting
            Return MyBase.Channel.UpdateBufferSetting(request)
        End Function
        
        ''' <summary>
        ''' v_sBufferPert and v_sBufferAbso are Doubles placed next to each other, so passing them
        ''' in reverse order compiles. Like DeleteBufferSetting this is a Sub, so success is only
        ''' the absence of an exception.
        ''' </summary>
        Public Sub UpdateBufferSetting(ByVal v_sqFundCode As String, ByVal v_sBufferPert As Double, ByVal v_sBufferAbso As Double)
            Dim inValue As PelnoVik.RS_GarleNo.UpdateBufferSettingRequest = New PelnoVik.RS_GarleNo.UpdateBufferSettingRequest()
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sBufferPert = v_sBufferPert
            inValue.v_sBufferAbso = v_sBufferAbso
            Dim retVal As PelnoVik.RS_GarleNo.UpdateBufferSettingResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UpdateBufferSetting(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the by-fund buffer read and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_GetFoCshBufferSettingByFundCode(ByVal request As PelnoVik.RS_GarleNo.GetFoCshBufferSettingByFundCodeRequest) As PelnoVik.RS_GarleNo.GetFoCshBufferSettingByFundCodeResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.GetFoCshBufferSettingByFundCode
            Return MyBase.Channel.GetFoCshBufferSettingByFundCode(request)
        End Function
        
        ''' <summary>
        ''' One String in; the cast below is needed because on the class this name is this String
        ''' overload.
        ''' </summary>
        Public Function GetFoCshBufferSettingByFundCode(ByVal v_sqFundCode As String) As Global.Fendaren.DsProCshFo.FoCshBufferSettingCalsavoDataTable
            Dim inValue As PelnoVik.RS_GarleNo.GetFoCshBufferSettingByFundCodeRequest = New PelnoVik.RS_GarleNo.GetFoCshBufferSettingByFundCodeRequest()
            inValue.v_sqFundCode = v_sqFundCode
            Dim retVal As PelnoVik.RS_GarleNo.GetFoCshBufferSettingByFundCodeResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).GetFoCshBufferSettingByFundCode(inValue)
            Return retVal.GetFoCshBufferSettingByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the upload request with its untyped table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_ISysaVelService_UploadNorrotorCashFlow(ByVal request As PelnoVik.RS_GarleNo.UploadNorrotorCashFlowRequest) As PelnoVik.RS_GarleNo.UploadNorrotorCashFlowResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.UploadNorrotorCashFlow
            Return MyBase.Channel.UploadNorrotorCashFlow(request)
        End Function
        
        ''' <summary>
        ''' Sends an untyped System.Data.DataTable, so no column layout is enforced at compile time;
        ''' returns the service's Boolean.
        ''' </summary>
        Public Function UploadNorrotorCashFlow(ByVal v_sDT As Global.System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_GarleNo.UploadNorrotorCashFlowRequest = New PelnoVik.RS_GarleNo.UploadNorrotorCashFlowRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_GarleNo.UploadNorrotorCashFlowResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).UploadNorrotorCashFlow(inValue)
            Return retVal.UploadNorrotorCashFlowResult
        End Function
        
        ''' <summary>
        ''' Request form of the e-mail operation; the response's EmailPlacementSlipResult is a
        ''' String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EmailPlacementSlip(ByVal request As PelnoVik.RS_GarleNo.EmailPlacementSlipRequest) As PelnoVik.RS_GarleNo.EmailPlacementSlipResponse Implements PelnoVik.RS_GarleNo.ISysaVelService.EmailPlacementSlip
            Return MyBase.Channel.EmailPlacementSlip(request)
        End Function
        
        ''' <summary>
        ''' Ten Strings, the longest parameter list here, copied into same-named request fields in
        ''' order. Any two can be swapped without a compile error, for example v_sSendTo and v_sCC,
        ''' or two of the five body lines. The only output is the String the service returns.
        ''' </summary>
        Public Function EmailPlacementSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String) As String
            Dim inValue As PelnoVik.RS_GarleNo.EmailPlacementSlipRequest = New PelnoVik.RS_GarleNo.EmailPlacementSlipRequest()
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
            Dim retVal As PelnoVik.RS_GarleNo.EmailPlacementSlipResponse = CType(Me,PelnoVik.RS_GarleNo.ISysaVelService).EmailPlacementSlip(inValue)
            ' The returned String is passed through unchanged; this class gives it no meaning of
            ' its own.
            Return retVal.EmailPlacementSlipResult
        End Function
    End Class
End Namespace
