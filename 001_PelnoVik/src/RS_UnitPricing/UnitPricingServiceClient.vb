' Exposes the remote unit-pricing service contract as a client class whose calls look like local
' method calls. Nearly every operation has two members: one takes the contract's request message
' and hands it straight to the channel, and a public overload takes plain arguments, copies them
' into a new request, calls the first member through the interface, and unpacks the response into
' a return value or ByRef arguments. UPSeniorManager and DeleteMultipleOpenStateUnitPricing skip
' the message objects and call the channel directly. Every call goes out over the one channel held
' by the ClientBase base class, so all members share its connection state and any fault it enters.
Option Strict On
Option Explicit On


Namespace RS_UnitPricing
    
    ''' <summary>
    ''' Client proxy for IUnitPricingService built on ClientBase, which owns the channel factory and
    ''' the channel and supplies Open, Close, Abort and State. The class declares no fields of its
    ''' own, so its only state is what ClientBase keeps. One instance can serve many calls until its
    ''' channel faults; after that, WCF requires Abort and a fresh instance. DebuggerStepThrough
    ''' makes the debugger step over these forwarding bodies instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UnitPricingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_UnitPricing.IUnitPricingService)
        Implements PelnoVik.RS_UnitPricing.IUnitPricingService
        
        ''' <summary>
        ''' Builds the client from the application's configuration file, which must define an
        ''' endpoint for this contract. ClientBase reads that section while this constructor runs,
        ''' so a missing or ambiguous entry shows up here rather than at the first operation call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses one named endpoint element from the configuration file. This is how a caller
        ''' picks between several endpoints configured for the same contract; binding, address and
        ''' behaviors all come from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration element but replaces its
        ''' address with the given string. ClientBase turns the string into an EndpointAddress, and
        ''' a malformed URI is rejected at that point.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress that is already built. Such an
        ''' object can also carry identity or headers that a plain address string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies both binding and address in code.
        ''' Settings such as timeouts or message size limits must therefore be set on the binding
        ''' object before it is passed in, because this constructor copies nothing from
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface member for UpdateBoAAAUPricingInputTrnLimit. Its Implements clause binds it to
        ''' the contract even though its name here carries a prefix, so it is reached through an
        ''' IUnitPricingService reference or the CType cast used below. It returns the channel's
        ''' response unchanged. EditorBrowsable Advanced hides it from default member lists, so
        ''' callers see the plain-parameter overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateBoAAAUPricingInputTrnLimit(ByVal request As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnLimitRequest) As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnLimitResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateBoAAAUPricingInputTrnLimit
            Return MyBase.Channel.UpdateBoAAAUPricingInputTrnLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingInputTrnLimit data table to the service inside a new request
        ''' message. The table goes out as it stands: nothing here checks for Nothing or filters
        ''' rows, so the caller decides what the table holds before calling.
        ''' </summary>
        Public Sub UpdateBoAAAUPricingInputTrnLimit(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnLimitRequest = New PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnLimitRequest()
            inValue.v_DT = v_DT
            ' Casting Me to the interface routes the call through the Implements-bound member
            ' above, whatever that member is named in this class. The response is captured but
            ' never read, so this Sub reports nothing back. A fault from the service still
            ' surfaces here as an exception thrown by the channel.
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnLimitResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateBoAAAUPricingInputTrnLimit(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards a ProcessUnitPricingRequest unchanged to the channel and returns the raw
        ''' response. That response carries both the Boolean result and the two message strings that
        ''' the overload below unpacks.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessUnitPricing(ByVal request As PelnoVik.RS_UnitPricing.ProcessUnitPricingRequest) As PelnoVik.RS_UnitPricing.ProcessUnitPricingResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.ProcessUnitPricing
            Return MyBase.Channel.ProcessUnitPricing(request)
        End Function
        
        ''' <summary>
        ''' Runs the service's unit-pricing process for a fund list starting at a date, with flags
        ''' for multi-class pricing and for generating new transactions. The fund list and the start
        ''' date are both Strings and are sent exactly as given. This wrapper neither splits the
        ''' list nor parses the date, so their format is whatever the service accepts.
        ''' </summary>
        Public Function ProcessUnitPricing(ByVal v_sFundList As String, ByVal v_dtStartDate As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String, ByVal v_bMultiClassUP As Boolean, ByVal v_bGenNewTrn As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.ProcessUnitPricingRequest = New PelnoVik.RS_UnitPricing.ProcessUnitPricingRequest()
            inValue.v_sFundList = v_sFundList
            inValue.v_dtStartDate = v_dtStartDate
            ' The ByRef message strings are sent in the request as well as read back afterwards.
            ' Whatever the caller holds in them therefore reaches the service before the response
            ' values replace it.
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_bMultiClassUP = v_bMultiClassUP
            inValue.v_bGenNewTrn = v_bGenNewTrn
            ' If the channel throws here, the assignments below never run, and the caller's
            ' r_sMesg and r_sErrMesg keep their earlier values. These strings alone therefore
            ' cannot show whether the call got through.
            Dim retVal As PelnoVik.RS_UnitPricing.ProcessUnitPricingResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).ProcessUnitPricing(inValue)
            ' Copies the response's strings over the caller's variables with no merging. For
            ' example, a caller passing r_sErrMesg with old text gets exactly what the response
            ' carries, which may be Nothing.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            ' The Boolean comes from ProcessUnitPricingResult and is returned only after both
            ' strings are copied. A caller that tests the result can read the updated messages
            ' straight away.
            Return retVal.ProcessUnitPricingResult
        End Function
        
        ''' <summary>
        ''' Pass-through to the channel for UpdDormantUnitPricing. The request already holds every
        ''' value, including the two ByRef message strings set by the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdDormantUnitPricing(ByVal request As PelnoVik.RS_UnitPricing.UpdDormantUnitPricingRequest) As PelnoVik.RS_UnitPricing.UpdDormantUnitPricingResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdDormantUnitPricing
            Return MyBase.Channel.UpdDormantUnitPricing(request)
        End Function
        
        ''' <summary>
        ''' Updates pricing for a single fund on one value date from a price, NAV, last price, units
        ''' in circulation and a distribution status. The four Double arguments are positional and
        ''' of the same type, so swapping two of them at a call site compiles cleanly and lands in
        ''' the wrong request members. Named arguments at the call site guard against that.
        ''' </summary>
        Public Function UpdDormantUnitPricing(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_dPrice As Double, ByVal v_dNAV As Double, ByVal v_dLstPrice As Double, ByVal v_dUnitInCir As Double, ByVal v_sDistStatus As String, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.UpdDormantUnitPricingRequest = New PelnoVik.RS_UnitPricing.UpdDormantUnitPricingRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dNAV = v_dNAV
            inValue.v_dLstPrice = v_dLstPrice
            inValue.v_dUnitInCir = v_dUnitInCir
            inValue.v_sDistStatus = v_sDistStatus
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            ' As in ProcessUnitPricing, the two ByRef strings go out with the request and come
            ' back in the response. If this line throws, the caller's strings are left untouched.
            Dim retVal As PelnoVik.RS_UnitPricing.UpdDormantUnitPricingResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdDormantUnitPricing(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            ' The Boolean result is returned only after both message strings have been overwritten
            ' from the response.
            Return retVal.UpdDormantUnitPricingResult
        End Function
        
        ''' <summary>
        ''' Forwards the ReOpenUnitPricing request message to the channel as is and returns the
        ''' response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReOpenUnitPricing(ByVal request As PelnoVik.RS_UnitPricing.ReOpenUnitPricingRequest) As PelnoVik.RS_UnitPricing.ReOpenUnitPricingResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.ReOpenUnitPricing
            Return MyBase.Channel.ReOpenUnitPricing(request)
        End Function
        
        ''' <summary>
        ''' Asks the service to reopen pricing for a fund list on a value date; both go as Strings
        ''' with no conversion. This is a Sub, so the only feedback the caller gets is r_sMesg,
        ''' which is sent in and then replaced by the response's copy.
        ''' </summary>
        Public Sub ReOpenUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundList As String, ByRef r_sMesg As String)
            Dim inValue As PelnoVik.RS_UnitPricing.ReOpenUnitPricingRequest = New PelnoVik.RS_UnitPricing.ReOpenUnitPricingRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundList = v_sFundList
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_UnitPricing.ReOpenUnitPricingResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).ReOpenUnitPricing(inValue)
            ' Only this one ByRef value is copied back, and it overwrites the caller's variable on
            ' every successful call. A caller that needs its earlier text must save it first.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' The operation takes no arguments and yields a bare Boolean, and this member calls the
        ''' channel directly with no request or response wrapper. Being Public and bound by
        ''' Implements, it is both the interface member and the method callers use; there is no
        ''' second overload.
        ''' </summary>
        Public Function UPSeniorManager() As Boolean Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UPSeniorManager
            Return MyBase.Channel.UPSeniorManager
        End Function
        
        ''' <summary>
        ''' Sends a GetUnitPricingTrnRequest through the channel and returns the response message
        ''' whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingTrn(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingTrnRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingTrn
            Return MyBase.Channel.GetUnitPricingTrn(request)
        End Function
        
        ''' <summary>
        ''' Fetches BoAAAUPricingTrn rows with no filter arguments. The request object is created
        ''' only because the contract operation takes one; no members are set on it here.
        ''' </summary>
        Public Function GetUnitPricingTrn() As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingTrnRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingTrnRequest()
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingTrn(inValue)
            ' Returns the table held in the response. An empty table and Nothing are both passed
            ' on as received, so callers should be ready for either.
            Return retVal.GetUnitPricingTrnResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-and-date lookup request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingTrnByDateByFund(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByDateByFundRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByDateByFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingTrnByDateByFund
            Return MyBase.Channel.GetUnitPricingTrnByDateByFund(request)
        End Function
        
        ''' <summary>
        ''' Reads pricing transaction rows for one fund code on one value date. The Date travels as
        ''' a Date, so any time-of-day part goes with it; how that part is matched is up to the
        ''' service.
        ''' </summary>
        Public Function GetUnitPricingTrnByDateByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByDateByFundRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingTrnByDateByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByDateByFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingTrnByDateByFund(inValue)
            Return retVal.GetUnitPricingTrnByDateByFundResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the investment detail request message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingInvDetail(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInvDetail
            Return MyBase.Channel.GetUnitPricingInvDetail(request)
        End Function
        
        ''' <summary>
        ''' Returns position rows for one fund on a value date, narrowed to one asset class. The
        ''' result is a DsProGenBo table, not a DsProGenUp one, so it does not share a type with the
        ''' pricing-transaction reads. All three arguments go into the request unchanged.
        ''' </summary>
        Public Function GetUnitPricingInvDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAssetClass = v_sAssetClass
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInvDetail(inValue)
            Return retVal.GetUnitPricingInvDetailResult
        End Function
        
        ''' <summary>
        ''' Forwards the multi-class investment detail request without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingInvDetailMC(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailMCRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailMCResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInvDetailMC
            Return MyBase.Channel.GetUnitPricingInvDetailMC(request)
        End Function
        
        ''' <summary>
        ''' Same lookup as GetUnitPricingInvDetail with two more keys, the fund currency and the
        ''' multi-class fund code, and returns the MC variant of the position table. Each argument
        ''' maps one-to-one onto a request member of the same name.
        ''' </summary>
        Public Function GetUnitPricingInvDetailMC(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sAssetClass As String, ByVal v_sFundCurr As String, ByVal v_sMCFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailMCRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailMCRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sFundCurr = v_sFundCurr
            inValue.v_sMCFundCode = v_sMCFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInvDetailMCResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInvDetailMC(inValue)
            Return retVal.GetUnitPricingInvDetailMCResult
        End Function
        
        ''' <summary>
        ''' Sends the trial balance request to the channel and hands back the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDailyTBByRptGrp2(ByVal request As PelnoVik.RS_UnitPricing.GetDailyTBByRptGrp2Request) As PelnoVik.RS_UnitPricing.GetDailyTBByRptGrp2Response Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetDailyTBByRptGrp2
            Return MyBase.Channel.GetDailyTBByRptGrp2(request)
        End Function
        
        ''' <summary>
        ''' Returns daily trial balance rows for one fund and value date, filtered by a report group
        ''' string. The result is a DsProGenBo table.
        ''' </summary>
        Public Function GetDailyTBByRptGrp2(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sRptGrp As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByRptGrp2IDDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetDailyTBByRptGrp2Request = New PelnoVik.RS_UnitPricing.GetDailyTBByRptGrp2Request()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sRptGrp = v_sRptGrp
            Dim retVal As PelnoVik.RS_UnitPricing.GetDailyTBByRptGrp2Response = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetDailyTBByRptGrp2(inValue)
            Return retVal.GetDailyTBByRptGrp2Result
        End Function
        
        ''' <summary>
        ''' Forwards the fee formula read request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFeeFormula(ByVal request As PelnoVik.RS_UnitPricing.GetFeeFormulaRequest) As PelnoVik.RS_UnitPricing.GetFeeFormulaResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetFeeFormula
            Return MyBase.Channel.GetFeeFormula(request)
        End Function
        
        ''' <summary>
        ''' Reads the fee formula for one fund and date. The result has the same BoAAAUPricingTrn
        ''' table type as GetUnitPricingTrn, so code reading it uses the same column names as the
        ''' other pricing-transaction reads.
        ''' </summary>
        Public Function GetFeeFormula(ByVal v_sFundCode As String, ByVal v_dtDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFeeFormulaRequest = New PelnoVik.RS_UnitPricing.GetFeeFormulaRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetFeeFormulaResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetFeeFormula(inValue)
            Return retVal.GetFeeFormulaResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for closing pricing by fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CloseUnitPricingByFund(ByVal request As PelnoVik.RS_UnitPricing.CloseUnitPricingByFundRequest) As PelnoVik.RS_UnitPricing.CloseUnitPricingByFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.CloseUnitPricingByFund
            Return MyBase.Channel.CloseUnitPricingByFund(request)
        End Function
        
        ''' <summary>
        ''' Closes pricing for one fund on a value date given as text. It returns a String from the
        ''' service rather than a Boolean. This wrapper passes that string back without examining
        ''' it, so callers must read it themselves.
        ''' </summary>
        Public Function CloseUnitPricingByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As String) As String
            Dim inValue As PelnoVik.RS_UnitPricing.CloseUnitPricingByFundRequest = New PelnoVik.RS_UnitPricing.CloseUnitPricingByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.CloseUnitPricingByFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).CloseUnitPricingByFund(inValue)
            Return retVal.CloseUnitPricingByFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-list-by-date request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingFundByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingFundByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingFundByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingFundByDate
            Return MyBase.Channel.GetUnitPricingFundByDate(request)
        End Function
        
        ''' <summary>
        ''' Lists funds priced on a value date, filtered by v_sFundGroup, v_iFundCycle,
        ''' v_sCloseFlag, v_iGreaterFlag, v_sForeignFlag and v_sUTFlag. The flags are a mix of
        ''' String and Integer exactly as the contract declares them, and no conversion between them
        ''' happens here.
        ''' </summary>
        Public Function GetUnitPricingFundByDate(ByVal v_dtValDate As Date, ByVal v_sFundGroup As String, ByVal v_iFundCycle As Integer, ByVal v_sCloseFlag As String, ByVal v_iGreaterFlag As Integer, ByVal v_sForeignFlag As String, ByVal v_sUTFlag As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectFundUPListByDateDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingFundByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingFundByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundGroup = v_sFundGroup
            inValue.v_iFundCycle = v_iFundCycle
            inValue.v_sCloseFlag = v_sCloseFlag
            inValue.v_iGreaterFlag = v_iGreaterFlag
            inValue.v_sForeignFlag = v_sForeignFlag
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingFundByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingFundByDate(inValue)
            Return retVal.GetUnitPricingFundByDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member with the same role as the others: it forwards the
        ''' by-value-date request to the channel and returns the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingTrnByValDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingTrnByValDate
            Return MyBase.Channel.GetUnitPricingTrnByValDate(request)
        End Function
        
        ''' <summary>
        ''' Reads pricing transaction rows for a value date. The parameter is named v_qValDate and
        ''' fills the request member of the same name.
        ''' </summary>
        Public Function GetUnitPricingTrnByValDate(ByVal v_qValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateRequest()
            inValue.v_qValDate = v_qValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingTrnByValDate(inValue)
            Return retVal.GetUnitPricingTrnByValDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the WithFund request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingTrnByValDateWithFund(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateWithFundRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateWithFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingTrnByValDateWithFund
            Return MyBase.Channel.GetUnitPricingTrnByValDateWithFund(request)
        End Function
        
        ''' <summary>
        ''' Returns spRptPriceStandee rows for a value date. Despite WithFund in the operation name,
        ''' the only argument sent is the date.
        ''' </summary>
        Public Function GetUnitPricingTrnByValDateWithFund(ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.spRptPriceStandeeDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateWithFundRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateWithFundRequest()
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByValDateWithFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingTrnByValDateWithFund(inValue)
            Return retVal.GetUnitPricingTrnByValDateWithFundResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the by-company-by-state request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingTrnByCompanyByState(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByCompanyByStateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByCompanyByStateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingTrnByCompanyByState
            Return MyBase.Channel.GetUnitPricingTrnByCompanyByState(request)
        End Function
        
        ''' <summary>
        ''' Copies eight filter values into the request, including a Boolean v_bByDate next to the
        ''' date v_pDate. The date is always sent, even when v_bByDate is False, because a Date is a
        ''' value type and cannot be left empty; whether it is used is up to the service.
        ''' </summary>
        Public Function GetUnitPricingTrnByCompanyByState(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String, ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer, ByVal v_sForeignFlag As String, ByVal v_sMultiClassType As String, ByVal v_sUTFlag As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectByCompanyByStateDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByCompanyByStateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingTrnByCompanyByStateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sClosesFlag = v_sClosesFlag
            inValue.v_bByDate = v_bByDate
            inValue.v_pDate = v_pDate
            inValue.v_iFundCycle = v_iFundCycle
            inValue.v_sForeignFlag = v_sForeignFlag
            inValue.v_sMultiClassType = v_sMultiClassType
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingTrnByCompanyByStateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingTrnByCompanyByState(inValue)
            Return retVal.GetUnitPricingTrnByCompanyByStateResult
        End Function
        
        ''' <summary>
        ''' Forwards the open-state list request, including its ByRef flag, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetMultipleOpenStateUnitPricingList(ByVal request As PelnoVik.RS_UnitPricing.GetMultipleOpenStateUnitPricingListRequest) As PelnoVik.RS_UnitPricing.GetMultipleOpenStateUnitPricingListResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMultipleOpenStateUnitPricingList
            Return MyBase.Channel.GetMultipleOpenStateUnitPricingList(request)
        End Function
        
        ''' <summary>
        ''' Returns the open-state pricing rows together with a ByRef flag. r_bMultipleOpen is sent
        ''' with the request and then replaced by the response's value. For example, a caller
        ''' passing False receives True if the response says so; if the call throws, the caller's
        ''' False stays.
        ''' </summary>
        Public Function GetMultipleOpenStateUnitPricingList(ByRef r_bMultipleOpen As Boolean) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectOpenStateCountDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMultipleOpenStateUnitPricingListRequest = New PelnoVik.RS_UnitPricing.GetMultipleOpenStateUnitPricingListRequest()
            inValue.r_bMultipleOpen = r_bMultipleOpen
            Dim retVal As PelnoVik.RS_UnitPricing.GetMultipleOpenStateUnitPricingListResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMultipleOpenStateUnitPricingList(inValue)
            ' The flag is copied back before the table is returned, so it is current when the
            ' caller looks at the result.
            r_bMultipleOpen = retVal.r_bMultipleOpen
            Return retVal.GetMultipleOpenStateUnitPricingListResult
        End Function
        
        ''' <summary>
        ''' The second operation called straight on the channel, with no message wrapper: no
        ''' arguments, and the service's Boolean is returned as is. This class imposes no order
        ''' between it and GetMultipleOpenStateUnitPricingList; any sequence between them is up to
        ''' the caller.
        ''' </summary>
        Public Function DeleteMultipleOpenStateUnitPricing() As Boolean Implements PelnoVik.RS_UnitPricing.IUnitPricingService.DeleteMultipleOpenStateUnitPricing
            Return MyBase.Channel.DeleteMultipleOpenStateUnitPricing
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member that forwards the by-date request. It is spelled with a
        ''' lower-case trn, as in the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingtrnByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingtrnByDate
            Return MyBase.Channel.GetUnitPricingtrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Reads pricing transaction rows for a value date into a BoAAAUPricingTrn table. It takes
        ''' the same single Date and returns the same table type as GetUnitPricingTrnByValDate, but
        ''' calls a different contract operation.
        ''' </summary>
        Public Function GetUnitPricingtrnByDate(ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingtrnByDate(inValue)
            Return retVal.GetUnitPricingtrnByDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the by-date-and-file request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingtrnByDateNFile(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateNFileRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateNFileResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingtrnByDateNFile
            Return MyBase.Channel.GetUnitPricingtrnByDateNFile(request)
        End Function
        
        ''' <summary>
        ''' Reads sp_RptUPricingTrnSelectByDate rows for a value date and a file argument. The file
        ''' argument is a String sent as given.
        ''' </summary>
        Public Function GetUnitPricingtrnByDateNFile(ByVal v_dtValDate As Date, ByVal v_sFile As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_RptUPricingTrnSelectByDateDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateNFileRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateNFileRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFile = v_sFile
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingtrnByDateNFileResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingtrnByDateNFile(inValue)
            Return retVal.GetUnitPricingtrnByDateNFileResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the cash-flow detail request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingCFDetail(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingCFDetailRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingCFDetailResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingCFDetail
            Return MyBase.Channel.GetUnitPricingCFDetail(request)
        End Function
        
        ''' <summary>
        ''' Cash-flow detail for one fund and date, selected by a cash flag string and a Boolean
        ''' local flag. The result is a trial-balance table from DsProGenBo.
        ''' </summary>
        Public Function GetUnitPricingCFDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean) As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingCFDetailRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingCFDetailRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCashFlag = v_sCashFlag
            inValue.v_bLocalFlag = v_bLocalFlag
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingCFDetailResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingCFDetail(inValue)
            Return retVal.GetUnitPricingCFDetailResult
        End Function
        
        ''' <summary>
        ''' Forwards the multi-class cash-flow detail request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingMCCFDetail(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingMCCFDetailRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingMCCFDetailResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingMCCFDetail
            Return MyBase.Channel.GetUnitPricingMCCFDetail(request)
        End Function
        
        ''' <summary>
        ''' Same as GetUnitPricingCFDetail, plus v_sMCFundCode, and returns the MC variant of the
        ''' trial-balance table. Each argument fills the request member of the same name.
        ''' </summary>
        Public Function GetUnitPricingMCCFDetail(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_sCashFlag As String, ByVal v_bLocalFlag As Boolean, ByVal v_sMCFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenBo.pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingMCCFDetailRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingMCCFDetailRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCashFlag = v_sCashFlag
            inValue.v_bLocalFlag = v_bLocalFlag
            inValue.v_sMCFundCode = v_sMCFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingMCCFDetailResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingMCCFDetail(inValue)
            Return retVal.GetUnitPricingMCCFDetailResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the rebate list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRebateList(ByVal request As PelnoVik.RS_UnitPricing.GetRebateListRequest) As PelnoVik.RS_UnitPricing.GetRebateListResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetRebateList
            Return MyBase.Channel.GetRebateList(request)
        End Function
        
        ''' <summary>
        ''' Returns sp_GetRebateAmtList rows for one fund code and value date, as a DsProGenBo
        ''' table.
        ''' </summary>
        Public Function GetRebateList(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenBo.sp_GetRebateAmtListDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetRebateListRequest = New PelnoVik.RS_UnitPricing.GetRebateListRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetRebateListResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetRebateList(inValue)
            Return retVal.GetRebateListResult
        End Function
        
        ''' <summary>
        ''' Forwards the unit creation request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitCreationMultipler(ByVal request As PelnoVik.RS_UnitPricing.GetUnitCreationMultiplerRequest) As PelnoVik.RS_UnitPricing.GetUnitCreationMultiplerResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitCreationMultipler
            Return MyBase.Channel.GetUnitCreationMultipler(request)
        End Function
        
        ''' <summary>
        ''' Returns one Double from the service for a fund, date, pricing mode and pricing type. The
        ''' two Integer codes are sent as given, so their valid values are set by the service, not
        ''' checked here. The result comes back unwrapped, with no message strings beside it.
        ''' </summary>
        Public Function GetUnitCreationMultipler(ByVal v_dtValDate As Date, ByVal v_sFundCode As String, ByVal v_iPricingMode As Integer, ByVal v_iPricingType As Integer) As Double
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitCreationMultiplerRequest = New PelnoVik.RS_UnitPricing.GetUnitCreationMultiplerRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_iPricingMode = v_iPricingMode
            inValue.v_iPricingType = v_iPricingType
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitCreationMultiplerResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitCreationMultipler(inValue)
            Return retVal.GetUnitCreationMultiplerResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the input-transaction-by-date request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingInputTrnByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInputTrnByDate
            Return MyBase.Channel.GetUnitPricingInputTrnByDate(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingInputTrn rows for one value date across all funds.
        ''' GetUnitPricingInputTrnByFundByDate adds a fund filter on top of this.
        ''' </summary>
        Public Function GetUnitPricingInputTrnByDate(ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInputTrnByDate(inValue)
            Return retVal.GetUnitPricingInputTrnByDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund, value-date and settle-date request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingInputTrnByFundValNSettleDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundValNSettleDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundValNSettleDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInputTrnByFundValNSettleDate
            Return MyBase.Channel.GetUnitPricingInputTrnByFundValNSettleDate(request)
        End Function
        
        ''' <summary>
        ''' Reads input transaction rows for one fund by value date and settle date. Both dates are
        ''' Date values sent as given; only the parameter names tell them apart, so their order at
        ''' the call site matters.
        ''' </summary>
        Public Function GetUnitPricingInputTrnByFundValNSettleDate(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dSettleDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundValNSettleDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundValNSettleDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dSettleDate = v_dSettleDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundValNSettleDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInputTrnByFundValNSettleDate(inValue)
            Return retVal.GetUnitPricingInputTrnByFundValNSettleDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the input-limit-by-date request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingInputTrnLimitByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInputTrnLimitByDate
            Return MyBase.Channel.GetUnitPricingInputTrnLimitByDate(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingInputTrnLimit rows for one value date. The table type matches what
        ''' UpdateUnitPricingInputTrnLimit and UpdateBoAAAUPricingInputTrnLimit accept.
        ''' </summary>
        Public Function GetUnitPricingInputTrnLimitByDate(ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInputTrnLimitByDate(inValue)
            Return retVal.GetUnitPricingInputTrnLimitByDateResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for input transactions by fund and date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingInputTrnByFundByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInputTrnByFundByDate
            Return MyBase.Channel.GetUnitPricingInputTrnByFundByDate(request)
        End Function
        
        ''' <summary>
        ''' Reads input transaction rows for one fund on one value date. Note the argument order:
        ''' date first, then fund code.
        ''' </summary>
        Public Function GetUnitPricingInputTrnByFundByDate(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnByFundByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInputTrnByFundByDate(inValue)
            Return retVal.GetUnitPricingInputTrnByFundByDateResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for input limits by fund and date.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricingInputTrnLimitByFundByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByFundByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByFundByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingInputTrnLimitByFundByDate
            Return MyBase.Channel.GetUnitPricingInputTrnLimitByFundByDate(request)
        End Function
        
        ''' <summary>
        ''' Reads input limit rows for one fund on one value date, again with the date first and the
        ''' fund code second.
        ''' </summary>
        Public Function GetUnitPricingInputTrnLimitByFundByDate(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByFundByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByFundByDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingInputTrnLimitByFundByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingInputTrnLimitByFundByDate(inValue)
            Return retVal.GetUnitPricingInputTrnLimitByFundByDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the input-transaction update request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateUnitPricingInputTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnRequest) As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUnitPricingInputTrn
            Return MyBase.Channel.UpdateUnitPricingInputTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingInputTrn table and returns a String from the service. The wrapper
        ''' neither reads nor acts on that string, so the caller must check it.
        ''' </summary>
        Public Function UpdateUnitPricingInputTrn(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable) As String
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnRequest = New PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnRequest()
            inValue.v_DTUPricingInput = v_DTUPricingInput
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUnitPricingInputTrn(inValue)
            Return retVal.UpdateUnitPricingInputTrnResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the input-limit update request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateUnitPricingInputTrnLimit(ByVal request As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnLimitRequest) As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnLimitResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUnitPricingInputTrnLimit
            Return MyBase.Channel.UpdateUnitPricingInputTrnLimit(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingInputTrnLimit table and returns the service's String. The parameter
        ''' has the same name as in UpdateUnitPricingInputTrn but the Limit table type, so the
        ''' compiler rejects passing one table type where the other is expected.
        ''' </summary>
        Public Function UpdateUnitPricingInputTrnLimit(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnLimitDataTable) As String
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnLimitRequest = New PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnLimitRequest()
            inValue.v_DTUPricingInput = v_DTUPricingInput
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUnitPricingInputTrnLimitResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUnitPricingInputTrnLimit(inValue)
            Return retVal.UpdateUnitPricingInputTrnLimitResult
        End Function
        
        ''' <summary>
        ''' Forwards the fee formula update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFeeFormula(ByVal request As PelnoVik.RS_UnitPricing.UpdateFeeFormulaRequest) As PelnoVik.RS_UnitPricing.UpdateFeeFormulaResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateFeeFormula
            Return MyBase.Channel.UpdateFeeFormula(request)
        End Function
        
        ''' <summary>
        ''' Sends ten values to update the fee formula for one fund and date. The eight rates are
        ''' Strings, not numbers, so the text reaches the service unparsed; for example, "0.015" and
        ''' "0,015" both go out exactly as typed.
        ''' </summary>
        Public Sub UpdateFeeFormula(ByVal v_sFundCode As String, ByVal v_dtDate As Date, ByVal v_MngFeeRate As String, ByVal v_TrusteeFeeRate As String, ByVal v_CustodianFeeRate As String, ByVal v_BrokerageFeeRate As String, ByVal v_OthCharges1Rate As String, ByVal v_LicenseFeeRate As String, ByVal v_AUMCharges1Rate As String, ByVal v_AUMCharges2Rate As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateFeeFormulaRequest = New PelnoVik.RS_UnitPricing.UpdateFeeFormulaRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDate = v_dtDate
            inValue.v_MngFeeRate = v_MngFeeRate
            inValue.v_TrusteeFeeRate = v_TrusteeFeeRate
            inValue.v_CustodianFeeRate = v_CustodianFeeRate
            inValue.v_BrokerageFeeRate = v_BrokerageFeeRate
            inValue.v_OthCharges1Rate = v_OthCharges1Rate
            inValue.v_LicenseFeeRate = v_LicenseFeeRate
            inValue.v_AUMCharges1Rate = v_AUMCharges1Rate
            inValue.v_AUMCharges2Rate = v_AUMCharges2Rate
            ' The response is assigned but never read, so no result of the update comes back to
            ' the caller.
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateFeeFormulaResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateFeeFormula(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the full per-fund pricing update request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUnitPricingTrnByDateByFund(ByVal request As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundRequest) As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUnitPricingTrnByDateByFund
            Return MyBase.Channel.UpdateUnitPricingTrnByDateByFund(request)
        End Function
        
        ''' <summary>
        ''' Updates one fund's pricing transaction for a value date with 22 values. The first 15
        ''' fill request members that have no v_ prefix; then come the fund code, value date,
        ''' distribution status and four more rates. The rates and amounts here are Decimal, unlike
        ''' UpdateFeeFormula's String rates, so moving values between the two needs explicit
        ''' conversion under Option Strict.
        ''' </summary>
        Public Sub UpdateUnitPricingTrnByDateByFund(ByVal UnitCreationMethod As String, ByVal BuySellDiff As Decimal, ByVal CloseFlag As String, ByVal MinFeeRate As Decimal, ByVal OtherFeeAmt As Decimal, ByVal FeeCalcMethod As String, ByVal BenchmarkIndex As String, ByVal TaxCalcMethod As String, ByVal RebateMethod As String, ByVal CustodianFeeRate As Decimal, ByVal AuditorFeeAmt As Decimal, ByVal TrusteeFeeRate As Decimal, ByVal MngFeeRate As Decimal, ByVal TaxRate As Decimal, ByVal BrokerageFeeAmt As Decimal, ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sDistriStatus As String, ByVal v_dOthCharges1Rate As Decimal, ByVal v_dOthCharges2Rate As Decimal, ByVal v_dLicenseFeeRate As Decimal, ByVal v_dGSTFeeRate As Decimal)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundRequest = New PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundRequest()
            inValue.UnitCreationMethod = UnitCreationMethod
            inValue.BuySellDiff = BuySellDiff
            inValue.CloseFlag = CloseFlag
            inValue.MinFeeRate = MinFeeRate
            inValue.OtherFeeAmt = OtherFeeAmt
            inValue.FeeCalcMethod = FeeCalcMethod
            inValue.BenchmarkIndex = BenchmarkIndex
            inValue.TaxCalcMethod = TaxCalcMethod
            inValue.RebateMethod = RebateMethod
            inValue.CustodianFeeRate = CustodianFeeRate
            inValue.AuditorFeeAmt = AuditorFeeAmt
            inValue.TrusteeFeeRate = TrusteeFeeRate
            inValue.MngFeeRate = MngFeeRate
            inValue.TaxRate = TaxRate
            inValue.BrokerageFeeAmt = BrokerageFeeAmt
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sDistriStatus = v_sDistriStatus
            inValue.v_dOthCharges1Rate = v_dOthCharges1Rate
            inValue.v_dOthCharges2Rate = v_dOthCharges2Rate
            inValue.v_dLicenseFeeRate = v_dLicenseFeeRate
            inValue.v_dGSTFeeRate = v_dGSTFeeRate
            ' Nothing is read from the response, so this Sub gives the caller no result beyond the
            ' absence of an exception.
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUnitPricingTrnByDateByFund(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the value-date change request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ChangeUnitPricingValDate(ByVal request As PelnoVik.RS_UnitPricing.ChangeUnitPricingValDateRequest) As PelnoVik.RS_UnitPricing.ChangeUnitPricingValDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.ChangeUnitPricingValDate
            Return MyBase.Channel.ChangeUnitPricingValDate(request)
        End Function
        
        ''' <summary>
        ''' Moves a fund's pricing from one value date to another and returns the service's Boolean.
        ''' The current and new dates are adjacent Date parameters, so swapping them at a call site
        ''' compiles without complaint.
        ''' </summary>
        Public Function ChangeUnitPricingValDate(ByVal v_sFundCode As String, ByVal v_dtCurValDate As Date, ByVal v_dtNewValDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.ChangeUnitPricingValDateRequest = New PelnoVik.RS_UnitPricing.ChangeUnitPricingValDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtCurValDate = v_dtCurValDate
            inValue.v_dtNewValDate = v_dtNewValDate
            Dim retVal As PelnoVik.RS_UnitPricing.ChangeUnitPricingValDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).ChangeUnitPricingValDate(inValue)
            Return retVal.ChangeUnitPricingValDateResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the unsettled-transaction lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnSettleByFundCode(ByVal request As PelnoVik.RS_UnitPricing.GetUnSettleByFundCodeRequest) As PelnoVik.RS_UnitPricing.GetUnSettleByFundCodeResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnSettleByFundCode
            Return MyBase.Channel.GetUnSettleByFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns unsettled position transactions for one fund on a value date, as a DsProGenUp
        ''' table; the date comes first and the fund code second.
        ''' </summary>
        Public Function GetUnSettleByFundCode(ByVal v_dtValDate As Date, ByVal v_sFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.pLorvoVexPositionTrnSelectUnsettleTrnByFundCodeDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnSettleByFundCodeRequest = New PelnoVik.RS_UnitPricing.GetUnSettleByFundCodeRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnSettleByFundCodeResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnSettleByFundCode(inValue)
            Return retVal.GetUnSettleByFundCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the single-column update request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUnitPricingTrnByDateByFundDynamic(ByVal request As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundDynamicRequest) As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundDynamicResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUnitPricingTrnByDateByFundDynamic
            Return MyBase.Channel.UpdateUnitPricingTrnByDateByFundDynamic(request)
        End Function
        
        ''' <summary>
        ''' Sets one column, named by the caller, to a value given as text for a fund and value
        ''' date, with a v_bDirect flag and an extra condition string. Column, Value and
        ''' v_sExtraCondition are free-form Strings, and this wrapper passes all three through
        ''' without checking them.
        ''' </summary>
        Public Sub UpdateUnitPricingTrnByDateByFundDynamic(ByVal Column As String, ByVal Value As String, ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_bDirect As Boolean, ByVal v_sExtraCondition As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundDynamicRequest = New PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundDynamicRequest()
            inValue.Column = Column
            inValue.Value = Value
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_bDirect = v_bDirect
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUnitPricingTrnByDateByFundDynamicResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUnitPricingTrnByDateByFundDynamic(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the payment journal request, with its many amounts, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreatePaymentJournal(ByVal request As PelnoVik.RS_UnitPricing.CreatePaymentJournalRequest) As PelnoVik.RS_UnitPricing.CreatePaymentJournalResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.CreatePaymentJournal
            Return MyBase.Channel.CreatePaymentJournal(request)
        End Function
        
        ''' <summary>
        ''' Creates a payment journal for one fund and accounting date from fee, tax, charge and GST
        ''' amounts, a UT flag, a currency code, and performance and AUM charges. Only r_sJournalID
        ''' is ByRef: it is sent with the request and overwritten by the response, so after a
        ''' successful call it holds the ID the service returned.
        ''' </summary>
        Public Function CreatePaymentJournal(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_dManagerFee As Double, ByVal v_dManagerRebate As Double, ByVal v_dTrusteeFee As Double, ByVal v_dTaxation As Double, ByVal v_dAuditorFee As Double, ByVal v_dCustodianFee As Double, ByVal v_dBrokerageFee As Double, ByVal v_dDistriInc As Double, ByVal v_dBankCharges As Double, ByVal v_dCDSTransfer As Double, ByVal v_dOthCharges1 As Double, ByVal v_dOthCharges2 As Double, ByVal v_dLicenseFee As Double, ByVal v_dGSTManagerFee As Double, ByVal v_dGSTTrusteeFee As Double, ByVal v_dGSTAuditorFee As Double, ByVal v_dGSTCustodianFee As Double, ByVal v_dGSTBrokerageFee As Double, ByVal v_GSTBankCharges As Double, ByVal v_dGSTOthCharges1 As Double, ByVal v_dGSTOthCharges2 As Double, ByVal v_dGSTLicenseFee As Double, ByVal v_iUTFlag As Integer, ByRef r_sJournalID As String, ByVal v_dPeformanceFee As Double, ByVal v_dGSTPeformanceFee As Double, ByVal v_sCurrencyCode As String, ByVal v_dOthCharges3 As Double, ByVal v_dAUMCharges1 As Double, ByVal v_dAUMCharges2 As Double, ByVal v_dGSTOthCharges3 As Double, ByVal v_dGSTAUMCharges1 As Double, ByVal v_dGSTAUMCharges2 As Double) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.CreatePaymentJournalRequest = New PelnoVik.RS_UnitPricing.CreatePaymentJournalRequest()
            ' The assignments follow the parameter list one to one. Most values are Double and
            ' passed by position, so two adjacent ones swapped at a call site compile cleanly and
            ' land in the wrong request members; named arguments avoid that.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dManagerFee = v_dManagerFee
            inValue.v_dManagerRebate = v_dManagerRebate
            inValue.v_dTrusteeFee = v_dTrusteeFee
            inValue.v_dTaxation = v_dTaxation
            inValue.v_dAuditorFee = v_dAuditorFee
            inValue.v_dCustodianFee = v_dCustodianFee
            inValue.v_dBrokerageFee = v_dBrokerageFee
            inValue.v_dDistriInc = v_dDistriInc
            inValue.v_dBankCharges = v_dBankCharges
            inValue.v_dCDSTransfer = v_dCDSTransfer
            inValue.v_dOthCharges1 = v_dOthCharges1
            inValue.v_dOthCharges2 = v_dOthCharges2
            inValue.v_dLicenseFee = v_dLicenseFee
            inValue.v_dGSTManagerFee = v_dGSTManagerFee
            inValue.v_dGSTTrusteeFee = v_dGSTTrusteeFee
            inValue.v_dGSTAuditorFee = v_dGSTAuditorFee
            inValue.v_dGSTCustodianFee = v_dGSTCustodianFee
            inValue.v_dGSTBrokerageFee = v_dGSTBrokerageFee
            inValue.v_GSTBankCharges = v_GSTBankCharges
            inValue.v_dGSTOthCharges1 = v_dGSTOthCharges1
            inValue.v_dGSTOthCharges2 = v_dGSTOthCharges2
            inValue.v_dGSTLicenseFee = v_dGSTLicenseFee
            inValue.v_iUTFlag = v_iUTFlag
            ' The caller's current journal ID is sent as well, not just read back.
            inValue.r_sJournalID = r_sJournalID
            inValue.v_dPeformanceFee = v_dPeformanceFee
            inValue.v_dGSTPeformanceFee = v_dGSTPeformanceFee
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_dOthCharges3 = v_dOthCharges3
            inValue.v_dAUMCharges1 = v_dAUMCharges1
            inValue.v_dAUMCharges2 = v_dAUMCharges2
            inValue.v_dGSTOthCharges3 = v_dGSTOthCharges3
            inValue.v_dGSTAUMCharges1 = v_dGSTAUMCharges1
            inValue.v_dGSTAUMCharges2 = v_dGSTAUMCharges2
            Dim retVal As PelnoVik.RS_UnitPricing.CreatePaymentJournalResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).CreatePaymentJournal(inValue)
            ' Copied back before the Boolean is returned. On an exception the caller's
            ' r_sJournalID keeps its earlier value.
            r_sJournalID = retVal.r_sJournalID
            Return retVal.CreatePaymentJournalResult
        End Function
        
        ''' <summary>
        ''' Forwards the rebate calculation request, including all its ByRef values, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSpecialRebateCalculator(ByVal request As PelnoVik.RS_UnitPricing.GetSpecialRebateCalculatorRequest) As PelnoVik.RS_UnitPricing.GetSpecialRebateCalculatorResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetSpecialRebateCalculator
            Return MyBase.Channel.GetSpecialRebateCalculator(request)
        End Function
        
        ''' <summary>
        ''' Computes rebate figures for one fund and date from one input, v_dOvrMngFeeAccrSC, and
        ''' returns them through eight ByRef Doubles: the MngFeeAccr, TodayReb and CFReb values in
        ''' FC and SC forms, plus two exchange rates. Each ByRef value is also sent in the request,
        ''' so the service sees the caller's current numbers too.
        ''' </summary>
        Public Sub GetSpecialRebateCalculator(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_dOvrMngFeeAccrSC As Double, ByRef r_dMngFeeAccrFC As Double, ByRef r_dMngFeeAccrSC As Double, ByRef r_dTodayRebFC As Double, ByRef r_dTodayRebSC As Double, ByRef r_dCFRebFC As Double, ByRef r_dCFRebSC As Double, ByRef r_dTExRate As Double, ByRef r_dLstExRate As Double)
            Dim inValue As PelnoVik.RS_UnitPricing.GetSpecialRebateCalculatorRequest = New PelnoVik.RS_UnitPricing.GetSpecialRebateCalculatorRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dOvrMngFeeAccrSC = v_dOvrMngFeeAccrSC
            inValue.r_dMngFeeAccrFC = r_dMngFeeAccrFC
            inValue.r_dMngFeeAccrSC = r_dMngFeeAccrSC
            inValue.r_dTodayRebFC = r_dTodayRebFC
            inValue.r_dTodayRebSC = r_dTodayRebSC
            inValue.r_dCFRebFC = r_dCFRebFC
            inValue.r_dCFRebSC = r_dCFRebSC
            inValue.r_dTExRate = r_dTExRate
            inValue.r_dLstExRate = r_dLstExRate
            ' If this call throws, none of the eight outputs change. They are replaced only after
            ' a response arrives.
            Dim retVal As PelnoVik.RS_UnitPricing.GetSpecialRebateCalculatorResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetSpecialRebateCalculator(inValue)
            ' Each output is overwritten from the response in turn. For example, a caller holding
            ' r_dTExRate = 1.0 and r_dLstExRate = 1.0 gets whatever two rates the response
            ' carries, say 3.9 and 4.1; these plain Double copies cannot fail partway through.
            r_dMngFeeAccrFC = retVal.r_dMngFeeAccrFC
            r_dMngFeeAccrSC = retVal.r_dMngFeeAccrSC
            r_dTodayRebFC = retVal.r_dTodayRebFC
            r_dTodayRebSC = retVal.r_dTodayRebSC
            r_dCFRebFC = retVal.r_dCFRebFC
            r_dCFRebSC = retVal.r_dCFRebSC
            r_dTExRate = retVal.r_dTExRate
            r_dLstExRate = retVal.r_dLstExRate
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for pricing transactions by date and fund.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPricingTrnByDateFund(ByVal request As PelnoVik.RS_UnitPricing.GetPricingTrnByDateFundRequest) As PelnoVik.RS_UnitPricing.GetPricingTrnByDateFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetPricingTrnByDateFund
            Return MyBase.Channel.GetPricingTrnByDateFund(request)
        End Function
        
        ''' <summary>
        ''' Reads LorvoVexUnitPricingTrn rows for a date and a fund argument named v_sFund. This
        ''' table type differs from the BoAAAUPricingTrn tables returned by the other transaction
        ''' reads, so code written for one cannot take the other.
        ''' </summary>
        Public Function GetPricingTrnByDateFund(ByVal v_dtValDate As Date, ByVal v_sFund As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.LorvoVexUnitPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetPricingTrnByDateFundRequest = New PelnoVik.RS_UnitPricing.GetPricingTrnByDateFundRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_UnitPricing.GetPricingTrnByDateFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetPricingTrnByDateFund(inValue)
            Return retVal.GetPricingTrnByDateFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the settlement lookup request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettlementTrnByFundNDate(ByVal request As PelnoVik.RS_UnitPricing.GetSettlementTrnByFundNDateRequest) As PelnoVik.RS_UnitPricing.GetSettlementTrnByFundNDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetSettlementTrnByFundNDate
            Return MyBase.Channel.GetSettlementTrnByFundNDate(request)
        End Function
        
        ''' <summary>
        ''' Returns spChangeSettlementDate rows for one fund and settle date, filtered by a Boolean
        ''' settled flag.
        ''' </summary>
        Public Function GetSettlementTrnByFundNDate(ByVal v_sFundCode As String, ByVal v_dtSettleDate As Date, ByVal v_bSettled As Boolean) As PelnoVik.RS_JALVIVIK.DsProGenUp.spChangeSettlementDateDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetSettlementTrnByFundNDateRequest = New PelnoVik.RS_UnitPricing.GetSettlementTrnByFundNDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_bSettled = v_bSettled
            Dim retVal As PelnoVik.RS_UnitPricing.GetSettlementTrnByFundNDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetSettlementTrnByFundNDate(inValue)
            Return retVal.GetSettlementTrnByFundNDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the pay-date position update request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdatePositionTrnByPayDate(ByVal request As PelnoVik.RS_UnitPricing.UpdatePositionTrnByPayDateRequest) As PelnoVik.RS_UnitPricing.UpdatePositionTrnByPayDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdatePositionTrnByPayDate
            Return MyBase.Channel.UpdatePositionTrnByPayDate(request)
        End Function
        
        ''' <summary>
        ''' Updates position transactions for a pay date, recording a key-in user, a key-in date and
        ''' an event transaction ID. Here the user comes before the date;
        ''' UpdateSettlementTrnBySettleDate takes them the other way round. Under Option Strict a
        ''' String and a Date cannot be swapped silently, so a mix-up fails to compile.
        ''' </summary>
        Public Sub UpdatePositionTrnByPayDate(ByVal v_PayDate As Date, ByVal v_keyInBy As String, ByVal v_keyInDate As Date, ByVal v_eventTrxID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdatePositionTrnByPayDateRequest = New PelnoVik.RS_UnitPricing.UpdatePositionTrnByPayDateRequest()
            inValue.v_PayDate = v_PayDate
            inValue.v_keyInBy = v_keyInBy
            inValue.v_keyInDate = v_keyInDate
            inValue.v_eventTrxID = v_eventTrxID
            Dim retVal As PelnoVik.RS_UnitPricing.UpdatePositionTrnByPayDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdatePositionTrnByPayDate(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the settle-date settlement update request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettlementTrnBySettleDate(ByVal request As PelnoVik.RS_UnitPricing.UpdateSettlementTrnBySettleDateRequest) As PelnoVik.RS_UnitPricing.UpdateSettlementTrnBySettleDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateSettlementTrnBySettleDate
            Return MyBase.Channel.UpdateSettlementTrnBySettleDate(request)
        End Function
        
        ''' <summary>
        ''' Counterpart to UpdatePositionTrnByPayDate with the key-in date before the key-in user.
        ''' The response is discarded, so the caller learns of failure only through an exception.
        ''' </summary>
        Public Sub UpdateSettlementTrnBySettleDate(ByVal v_PayDate As Date, ByVal v_keyInDate As Date, ByVal v_keyInBy As String, ByVal v_eventTrxID As String)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateSettlementTrnBySettleDateRequest = New PelnoVik.RS_UnitPricing.UpdateSettlementTrnBySettleDateRequest()
            inValue.v_PayDate = v_PayDate
            inValue.v_keyInDate = v_keyInDate
            inValue.v_keyInBy = v_keyInBy
            inValue.v_eventTrxID = v_eventTrxID
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateSettlementTrnBySettleDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateSettlementTrnBySettleDate(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for adding a multi-class link.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddMultiClass(ByVal request As PelnoVik.RS_UnitPricing.AddMultiClassRequest) As PelnoVik.RS_UnitPricing.AddMultiClassResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.AddMultiClass
            Return MyBase.Channel.AddMultiClass(request)
        End Function
        
        ''' <summary>
        ''' Sends a fund and a base fund code to add a multi-class entry. The response is not read,
        ''' so nothing comes back to the caller.
        ''' </summary>
        Public Sub AddMultiClass(ByVal v_sFund As String, ByVal v_sBaseFund As String)
            Dim inValue As PelnoVik.RS_UnitPricing.AddMultiClassRequest = New PelnoVik.RS_UnitPricing.AddMultiClassRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sBaseFund = v_sBaseFund
            Dim retVal As PelnoVik.RS_UnitPricing.AddMultiClassResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).AddMultiClass(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the add-input request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_AddUnitPricingInput(ByVal request As PelnoVik.RS_UnitPricing.AddUnitPricingInputRequest) As PelnoVik.RS_UnitPricing.AddUnitPricingInputResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.AddUnitPricingInput
            Return MyBase.Channel.AddUnitPricingInput(request)
        End Function
        
        ''' <summary>
        ''' Sends the same BoAAAUPricingInputTrn table type that UpdateUnitPricingInputTrn and
        ''' UpdateBoAAAUPricingInputTrn accept. This one returns nothing, while
        ''' UpdateUnitPricingInputTrn returns a String.
        ''' </summary>
        Public Sub AddUnitPricingInput(ByVal v_DTUPricingInput As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.AddUnitPricingInputRequest = New PelnoVik.RS_UnitPricing.AddUnitPricingInputRequest()
            inValue.v_DTUPricingInput = v_DTUPricingInput
            Dim retVal As PelnoVik.RS_UnitPricing.AddUnitPricingInputResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).AddUnitPricingInput(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the price-check request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPriceCheckByDate(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPriceCheckByDateRequest) As PelnoVik.RS_UnitPricing.GetUnitPriceCheckByDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPriceCheckByDate
            Return MyBase.Channel.GetUnitPriceCheckByDate(request)
        End Function
        
        ''' <summary>
        ''' Returns sp_UnitPriceCheck rows for one pricing date.
        ''' </summary>
        Public Function GetUnitPriceCheckByDate(ByVal v_PricingDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.sp_UnitPriceCheckDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPriceCheckByDateRequest = New PelnoVik.RS_UnitPricing.GetUnitPriceCheckByDateRequest()
            inValue.v_PricingDate = v_PricingDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPriceCheckByDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPriceCheckByDate(inValue)
            Return retVal.GetUnitPriceCheckByDateResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the extended pricing transaction read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUPricingTrnExtByDateByFund(ByVal request As PelnoVik.RS_UnitPricing.GetUPricingTrnExtByDateByFundRequest) As PelnoVik.RS_UnitPricing.GetUPricingTrnExtByDateByFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPricingTrnExtByDateByFund
            Return MyBase.Channel.GetUPricingTrnExtByDateByFund(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingTrnExt rows for one fund and value date, a separate table type from
        ''' BoAAAUPricingTrn.
        ''' </summary>
        Public Function GetUPricingTrnExtByDateByFund(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnExtDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPricingTrnExtByDateByFundRequest = New PelnoVik.RS_UnitPricing.GetUPricingTrnExtByDateByFundRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPricingTrnExtByDateByFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPricingTrnExtByDateByFund(inValue)
            Return retVal.GetUPricingTrnExtByDateByFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund and base fund lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMCSDFByFundNBaseFund(ByVal request As PelnoVik.RS_UnitPricing.GetMCSDFByFundNBaseFundRequest) As PelnoVik.RS_UnitPricing.GetMCSDFByFundNBaseFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMCSDFByFundNBaseFund
            Return MyBase.Channel.GetMCSDFByFundNBaseFund(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingMultiClassCalsavo rows for one fund paired with one base fund. This
        ''' is the narrowest of the three GetMCSDF reads.
        ''' </summary>
        Public Function GetMCSDFByFundNBaseFund(ByVal v_sFund As String, ByVal v_sBaseFund As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMCSDFByFundNBaseFundRequest = New PelnoVik.RS_UnitPricing.GetMCSDFByFundNBaseFundRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sBaseFund = v_sBaseFund
            Dim retVal As PelnoVik.RS_UnitPricing.GetMCSDFByFundNBaseFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMCSDFByFundNBaseFund(inValue)
            Return retVal.GetMCSDFByFundNBaseFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the by-base-fund lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMCSDFByBaseFund(ByVal request As PelnoVik.RS_UnitPricing.GetMCSDFByBaseFundRequest) As PelnoVik.RS_UnitPricing.GetMCSDFByBaseFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMCSDFByBaseFund
            Return MyBase.Channel.GetMCSDFByBaseFund(request)
        End Function
        
        ''' <summary>
        ''' Reads the same table type keyed by base fund, with a second String argument named
        ''' v_sExBaseFund sent alongside it unchanged.
        ''' </summary>
        Public Function GetMCSDFByBaseFund(ByVal v_sBaseFund As String, ByVal v_sExBaseFund As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMCSDFByBaseFundRequest = New PelnoVik.RS_UnitPricing.GetMCSDFByBaseFundRequest()
            inValue.v_sBaseFund = v_sBaseFund
            inValue.v_sExBaseFund = v_sExBaseFund
            Dim retVal As PelnoVik.RS_UnitPricing.GetMCSDFByBaseFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMCSDFByBaseFund(inValue)
            Return retVal.GetMCSDFByBaseFundResult
        End Function
        
        ''' <summary>
        ''' Forwards the by-multi-class-fund lookup request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMCSDFByMultiClassFund(ByVal request As PelnoVik.RS_UnitPricing.GetMCSDFByMultiClassFundRequest) As PelnoVik.RS_UnitPricing.GetMCSDFByMultiClassFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMCSDFByMultiClassFund
            Return MyBase.Channel.GetMCSDFByMultiClassFund(request)
        End Function
        
        ''' <summary>
        ''' Reads the same table type keyed by multi-class fund, with a second String argument named
        ''' v_sExMultiClassFund.
        ''' </summary>
        Public Function GetMCSDFByMultiClassFund(ByVal v_sMultiClassFund As String, ByVal v_sExMultiClassFund As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMCSDFByMultiClassFundRequest = New PelnoVik.RS_UnitPricing.GetMCSDFByMultiClassFundRequest()
            inValue.v_sMultiClassFund = v_sMultiClassFund
            inValue.v_sExMultiClassFund = v_sExMultiClassFund
            Dim retVal As PelnoVik.RS_UnitPricing.GetMCSDFByMultiClassFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMCSDFByMultiClassFund(inValue)
            Return retVal.GetMCSDFByMultiClassFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the input transaction table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateBoAAAUPricingInputTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnRequest) As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateBoAAAUPricingInputTrn
            Return MyBase.Channel.UpdateBoAAAUPricingInputTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingInputTrn table and discards the response. The same table type also
        ''' goes to UpdateUnitPricingInputTrn, which returns a String, and to AddUnitPricingInput.
        ''' </summary>
        Public Sub UpdateBoAAAUPricingInputTrn(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingInputTrnDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnRequest = New PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateBoAAAUPricingInputTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateBoAAAUPricingInputTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the multi-class table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateMultiClassCALSAVO(ByVal request As PelnoVik.RS_UnitPricing.UpdateMultiClassCALSAVORequest) As PelnoVik.RS_UnitPricing.UpdateMultiClassCALSAVOResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateMultiClassCALSAVO
            Return MyBase.Channel.UpdateMultiClassCALSAVO(request)
        End Function
        
        ''' <summary>
        ''' Takes the same BoAAAUPricingMultiClassCalsavo table type that the three GetMCSDF reads
        ''' return, so a table read from them can be passed back here after editing. Nothing is
        ''' returned.
        ''' </summary>
        Public Sub UpdateMultiClassCALSAVO(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingMultiClassCalsavoDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateMultiClassCALSAVORequest = New PelnoVik.RS_UnitPricing.UpdateMultiClassCALSAVORequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateMultiClassCALSAVOResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateMultiClassCALSAVO(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the multi-class pricing list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMultiClassUnitPricingTrn(ByVal request As PelnoVik.RS_UnitPricing.GetMultiClassUnitPricingTrnRequest) As PelnoVik.RS_UnitPricing.GetMultiClassUnitPricingTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMultiClassUnitPricingTrn
            Return MyBase.Channel.GetMultiClassUnitPricingTrn(request)
        End Function
        
        ''' <summary>
        ''' Copies nine filters into the request, two of them Short multi-class types for the base
        ''' fund and the MC fund. As in GetUnitPricingTrnByCompanyByState, v_pDate is always sent
        ''' whatever v_bByDate says.
        ''' </summary>
        Public Function GetMultiClassUnitPricingTrn(ByVal v_sFundCode As String, ByVal v_sClosesFlag As String, ByVal v_bByDate As Boolean, ByVal v_pDate As Date, ByVal v_iFundCycle As Integer, ByVal v_sForeignFlag As String, ByVal v_iGreaterFlag As Integer, ByVal v_iBaseFundMCType As Short, ByVal v_iMCFundMCType As Short) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnSelectMultiClassUPDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMultiClassUnitPricingTrnRequest = New PelnoVik.RS_UnitPricing.GetMultiClassUnitPricingTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sClosesFlag = v_sClosesFlag
            inValue.v_bByDate = v_bByDate
            inValue.v_pDate = v_pDate
            inValue.v_iFundCycle = v_iFundCycle
            inValue.v_sForeignFlag = v_sForeignFlag
            inValue.v_iGreaterFlag = v_iGreaterFlag
            inValue.v_iBaseFundMCType = v_iBaseFundMCType
            inValue.v_iMCFundMCType = v_iMCFundMCType
            Dim retVal As PelnoVik.RS_UnitPricing.GetMultiClassUnitPricingTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMultiClassUnitPricingTrn(inValue)
            Return retVal.GetMultiClassUnitPricingTrnResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the by-base-fund delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_DeleteMCSDFByBaseFund(ByVal request As PelnoVik.RS_UnitPricing.DeleteMCSDFByBaseFundRequest) As PelnoVik.RS_UnitPricing.DeleteMCSDFByBaseFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.DeleteMCSDFByBaseFund
            Return MyBase.Channel.DeleteMCSDFByBaseFund(request)
        End Function
        
        ''' <summary>
        ''' Deletes by base fund code and returns the service's Boolean. Any cascade to related rows
        ''' is the service's concern, not this wrapper's.
        ''' </summary>
        Public Function DeleteMCSDFByBaseFund(ByVal v_sBaseFundCode As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.DeleteMCSDFByBaseFundRequest = New PelnoVik.RS_UnitPricing.DeleteMCSDFByBaseFundRequest()
            inValue.v_sBaseFundCode = v_sBaseFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.DeleteMCSDFByBaseFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).DeleteMCSDFByBaseFund(inValue)
            Return retVal.DeleteMCSDFByBaseFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the by-multi-class-fund delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_DeleteMCSDFByMultiClassFund(ByVal request As PelnoVik.RS_UnitPricing.DeleteMCSDFByMultiClassFundRequest) As PelnoVik.RS_UnitPricing.DeleteMCSDFByMultiClassFundResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.DeleteMCSDFByMultiClassFund
            Return MyBase.Channel.DeleteMCSDFByMultiClassFund(request)
        End Function
        
        ''' <summary>
        ''' Deletes by multi-class fund code and returns the service's Boolean; the code string is
        ''' sent unchecked.
        ''' </summary>
        Public Function DeleteMCSDFByMultiClassFund(ByVal v_sMultiClassFund As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.DeleteMCSDFByMultiClassFundRequest = New PelnoVik.RS_UnitPricing.DeleteMCSDFByMultiClassFundRequest()
            inValue.v_sMultiClassFund = v_sMultiClassFund
            Dim retVal As PelnoVik.RS_UnitPricing.DeleteMCSDFByMultiClassFundResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).DeleteMCSDFByMultiClassFund(inValue)
            Return retVal.DeleteMCSDFByMultiClassFundResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the journal group lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUPJournalCalsavoByJournalGrp(ByVal request As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpRequest) As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPJournalCalsavoByJournalGrp
            Return MyBase.Channel.GetUPJournalCalsavoByJournalGrp(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingJournalCalsavo rows for one journal group. The type matches what
        ''' UpdateUPJournal accepts.
        ''' </summary>
        Public Function GetUPJournalCalsavoByJournalGrp(ByVal v_sJournalGrp As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpRequest = New PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpRequest()
            inValue.v_sJournalGrp = v_sJournalGrp
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPJournalCalsavoByJournalGrp(inValue)
            Return retVal.GetUPJournalCalsavoByJournalGrpResult
        End Function
        
        ''' <summary>
        ''' Forwards the journal group and column name lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUPJournalCalsavoByJournalGrpNUPricingColName(ByVal request As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpNUPricingColNameRequest) As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPJournalCalsavoByJournalGrpNUPricingColName
            Return MyBase.Channel.GetUPJournalCalsavoByJournalGrpNUPricingColName(request)
        End Function
        
        ''' <summary>
        ''' Same read as GetUPJournalCalsavoByJournalGrp, narrowed by a column-name string, which is
        ''' sent as given.
        ''' </summary>
        Public Function GetUPJournalCalsavoByJournalGrpNUPricingColName(ByVal v_sJournalGrp As String, ByVal v_sUPricingColName As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpNUPricingColNameRequest = New PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpNUPricingColNameRequest()
            inValue.v_sJournalGrp = v_sJournalGrp
            inValue.v_sUPricingColName = v_sUPricingColName
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPJournalCalsavoByJournalGrpNUPricingColNameResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPJournalCalsavoByJournalGrpNUPricingColName(inValue)
            Return retVal.GetUPJournalCalsavoByJournalGrpNUPricingColNameResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the journal table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateUPJournal(ByVal request As PelnoVik.RS_UnitPricing.UpdateUPJournalRequest) As PelnoVik.RS_UnitPricing.UpdateUPJournalResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUPJournal
            Return MyBase.Channel.UpdateUPJournal(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingJournalCalsavo table back to the service and returns its Boolean.
        ''' </summary>
        Public Function UpdateUPJournal(ByVal v_DT As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingJournalCalsavoDataTable) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUPJournalRequest = New PelnoVik.RS_UnitPricing.UpdateUPJournalRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUPJournalResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUPJournal(inValue)
            Return retVal.UpdateUPJournalResult
        End Function
        
        ''' <summary>
        ''' Forwards the currency pricing transaction create request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateMCCurUPTrn(ByVal request As PelnoVik.RS_UnitPricing.CreateMCCurUPTrnRequest) As PelnoVik.RS_UnitPricing.CreateMCCurUPTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.CreateMCCurUPTrn
            Return MyBase.Channel.CreateMCCurUPTrn(request)
        End Function
        
        ''' <summary>
        ''' Creates a currency pricing transaction for a fund and value date from a currency code
        ''' and a unit ratio. The ByRef strings are named r_sMsg and r_sErrMesg here, and they
        ''' round-trip the same way as in ProcessUnitPricing.
        ''' </summary>
        Public Function CreateMCCurUPTrn(ByVal v_sFundCode As String, ByVal v_dtValDate As Date, ByVal v_sCurrCode As String, ByVal v_dUnitRatio As Double, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.CreateMCCurUPTrnRequest = New PelnoVik.RS_UnitPricing.CreateMCCurUPTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sCurrCode = v_sCurrCode
            inValue.v_dUnitRatio = v_dUnitRatio
            inValue.r_sMsg = r_sMsg
            inValue.r_sErrMesg = r_sErrMesg
            ' Both strings travel in the request; on an exception they keep the caller's values.
            Dim retVal As PelnoVik.RS_UnitPricing.CreateMCCurUPTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).CreateMCCurUPTrn(inValue)
            r_sMsg = retVal.r_sMsg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.CreateMCCurUPTrnResult
        End Function
        
        ''' <summary>
        ''' Forwards the currency pricing transaction delete request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteMCCurUPTrn(ByVal request As PelnoVik.RS_UnitPricing.DeleteMCCurUPTrnRequest) As PelnoVik.RS_UnitPricing.DeleteMCCurUPTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.DeleteMCCurUPTrn
            Return MyBase.Channel.DeleteMCCurUPTrn(request)
        End Function
        
        ''' <summary>
        ''' Deletes the fund's currency pricing transaction for a value date (parameter v_dtvaldate)
        ''' and returns a Boolean, with the same two ByRef message strings as CreateMCCurUPTrn.
        ''' </summary>
        Public Function DeleteMCCurUPTrn(ByVal v_sFundCode As String, ByVal v_dtvaldate As Date, ByRef r_sMsg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.DeleteMCCurUPTrnRequest = New PelnoVik.RS_UnitPricing.DeleteMCCurUPTrnRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtvaldate = v_dtvaldate
            inValue.r_sMsg = r_sMsg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_UnitPricing.DeleteMCCurUPTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).DeleteMCCurUPTrn(inValue)
            r_sMsg = retVal.r_sMsg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.DeleteMCCurUPTrnResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the currency pricing transaction read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMCCurUPTrn(ByVal request As PelnoVik.RS_UnitPricing.GetMCCurUPTrnRequest) As PelnoVik.RS_UnitPricing.GetMCCurUPTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMCCurUPTrn
            Return MyBase.Channel.GetMCCurUPTrn(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingTrn rows by a reference fund code and value date, so the result
        ''' shares its type with the other pricing-transaction reads.
        ''' </summary>
        Public Function GetMCCurUPTrn(ByVal v_sRefFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMCCurUPTrnRequest = New PelnoVik.RS_UnitPricing.GetMCCurUPTrnRequest()
            inValue.v_sRefFundCode = v_sRefFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetMCCurUPTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMCCurUPTrn(inValue)
            Return retVal.GetMCCurUPTrnResult
        End Function
        
        ''' <summary>
        ''' Forwards the settle-date change request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UPChangeSettleDate(ByVal request As PelnoVik.RS_UnitPricing.UPChangeSettleDateRequest) As PelnoVik.RS_UnitPricing.UPChangeSettleDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UPChangeSettleDate
            Return MyBase.Channel.UPChangeSettleDate(request)
        End Function
        
        ''' <summary>
        ''' The only operation here that takes an untyped System.Data.DataTable instead of a typed
        ''' table. The compiler cannot check its columns, so the caller must build what the service
        ''' expects. v_dtBulkSettleDate is sent even when v_bBulkChange is False.
        ''' </summary>
        Public Function UPChangeSettleDate(ByVal v_DT As System.Data.DataTable, ByVal v_bSettled As Boolean, ByVal v_bBulkChange As Boolean, ByVal v_dtBulkSettleDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.UPChangeSettleDateRequest = New PelnoVik.RS_UnitPricing.UPChangeSettleDateRequest()
            inValue.v_DT = v_DT
            inValue.v_bSettled = v_bSettled
            inValue.v_bBulkChange = v_bBulkChange
            inValue.v_dtBulkSettleDate = v_dtBulkSettleDate
            Dim retVal As PelnoVik.RS_UnitPricing.UPChangeSettleDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UPChangeSettleDate(inValue)
            Return retVal.UPChangeSettleDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the fund price lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUPFundPrices(ByVal request As PelnoVik.RS_UnitPricing.GetUPFundPricesRequest) As PelnoVik.RS_UnitPricing.GetUPFundPricesResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPFundPrices
            Return MyBase.Channel.GetUPFundPrices(request)
        End Function
        
        ''' <summary>
        ''' Returns pBoAAAUPricingTrnGetFundPrices rows for one fund code, with no date argument.
        ''' </summary>
        Public Function GetUPFundPrices(ByVal v_sFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetFundPricesDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPFundPricesRequest = New PelnoVik.RS_UnitPricing.GetUPFundPricesRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPFundPricesResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPFundPrices(inValue)
            Return retVal.GetUPFundPricesResult
        End Function
        
        ''' <summary>
        ''' Channel pass-through for the forward master list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurHedgeFWDMstList(ByVal request As PelnoVik.RS_UnitPricing.GetCurHedgeFWDMstListRequest) As PelnoVik.RS_UnitPricing.GetCurHedgeFWDMstListResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetCurHedgeFWDMstList
            Return MyBase.Channel.GetCurHedgeFWDMstList(request)
        End Function
        
        ''' <summary>
        ''' Returns pGetMultiClassFWDMstHst rows for one fund and value date.
        ''' </summary>
        Public Function GetCurHedgeFWDMstList(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.pGetMultiClassFWDMstHstDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetCurHedgeFWDMstListRequest = New PelnoVik.RS_UnitPricing.GetCurHedgeFWDMstListRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetCurHedgeFWDMstListResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetCurHedgeFWDMstList(inValue)
            Return retVal.GetCurHedgeFWDMstListResult
        End Function
        
        ''' <summary>
        ''' Forwards the MCR sum request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMultiClassFundMCRSum(ByVal request As PelnoVik.RS_UnitPricing.GetMultiClassFundMCRSumRequest) As PelnoVik.RS_UnitPricing.GetMultiClassFundMCRSumResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetMultiClassFundMCRSum
            Return MyBase.Channel.GetMultiClassFundMCRSum(request)
        End Function
        
        ''' <summary>
        ''' Returns pBoAAAUPricingTrnGetMCRSum rows for one fund and value date.
        ''' </summary>
        Public Function GetMultiClassFundMCRSum(ByVal v_sFundCode As String, ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.pBoAAAUPricingTrnGetMCRSumDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetMultiClassFundMCRSumRequest = New PelnoVik.RS_UnitPricing.GetMultiClassFundMCRSumRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetMultiClassFundMCRSumResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetMultiClassFundMCRSum(inValue)
            Return retVal.GetMultiClassFundMCRSumResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the switch transaction read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUPSwitchTrn(ByVal request As PelnoVik.RS_UnitPricing.GetUPSwitchTrnRequest) As PelnoVik.RS_UnitPricing.GetUPSwitchTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPSwitchTrn
            Return MyBase.Channel.GetUPSwitchTrn(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingSwitchTrn rows for one value date across all funds.
        ''' </summary>
        Public Function GetUPSwitchTrn(ByVal v_dtValDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPSwitchTrnRequest = New PelnoVik.RS_UnitPricing.GetUPSwitchTrnRequest()
            inValue.v_dtValDate = v_dtValDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPSwitchTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPSwitchTrn(inValue)
            Return retVal.GetUPSwitchTrnResult
        End Function
        
        ''' <summary>
        ''' Forwards the switch-by-fund request; the name is spelled Swithc, as in the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUPSwithcTrnByFundNDate(ByVal request As PelnoVik.RS_UnitPricing.GetUPSwithcTrnByFundNDateRequest) As PelnoVik.RS_UnitPricing.GetUPSwithcTrnByFundNDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUPSwithcTrnByFundNDate
            Return MyBase.Channel.GetUPSwithcTrnByFundNDate(request)
        End Function
        
        ''' <summary>
        ''' Narrows the switch read by a from-fund, a to-fund and a base fund code. All three are
        ''' Strings, so their order at the call site is not checked.
        ''' </summary>
        Public Function GetUPSwithcTrnByFundNDate(ByVal v_dtValDate As Date, ByVal v_sFundFrom As String, ByVal v_sFundTo As String, ByVal v_sBaseFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUPSwithcTrnByFundNDateRequest = New PelnoVik.RS_UnitPricing.GetUPSwithcTrnByFundNDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundFrom = v_sFundFrom
            inValue.v_sFundTo = v_sFundTo
            inValue.v_sBaseFundCode = v_sBaseFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUPSwithcTrnByFundNDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUPSwithcTrnByFundNDate(inValue)
            Return retVal.GetUPSwithcTrnByFundNDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the switch table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateUPricingSwitchTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateUPricingSwitchTrnRequest) As PelnoVik.RS_UnitPricing.UpdateUPricingSwitchTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUPricingSwitchTrn
            Return MyBase.Channel.UpdateUPricingSwitchTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends a BoAAAUPricingSwitchTrn table and returns the service's String.
        ''' UpdateUnitPricingSwtichTrn takes the same table type but returns nothing.
        ''' </summary>
        Public Function UpdateUPricingSwitchTrn(ByVal v_DTUPSwitchTrn As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable) As String
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUPricingSwitchTrnRequest = New PelnoVik.RS_UnitPricing.UpdateUPricingSwitchTrnRequest()
            inValue.v_DTUPSwitchTrn = v_DTUPSwitchTrn
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUPricingSwitchTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUPricingSwitchTrn(inValue)
            Return retVal.UpdateUPricingSwitchTrnResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the second switch table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateUnitPricingSwtichTrn(ByVal request As PelnoVik.RS_UnitPricing.UpdateUnitPricingSwtichTrnRequest) As PelnoVik.RS_UnitPricing.UpdateUnitPricingSwtichTrnResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateUnitPricingSwtichTrn
            Return MyBase.Channel.UpdateUnitPricingSwtichTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the same switch table type as UpdateUPricingSwitchTrn but discards the response.
        ''' Callers that need feedback must use the other operation.
        ''' </summary>
        Public Sub UpdateUnitPricingSwtichTrn(ByVal v_DTUPSwitch As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingSwitchTrnDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateUnitPricingSwtichTrnRequest = New PelnoVik.RS_UnitPricing.UpdateUnitPricingSwtichTrnRequest()
            inValue.v_DTUPSwitch = v_DTUPSwitch
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateUnitPricingSwtichTrnResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateUnitPricingSwtichTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the ex-date event lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetFundIncomeDistEventByExDate(ByVal request As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByExDateRequest) As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByExDateResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetFundIncomeDistEventByExDate
            Return MyBase.Channel.GetFundIncomeDistEventByExDate(request)
        End Function
        
        ''' <summary>
        ''' Reads aaDORDAVIOFundIncomeDistEvent rows for one ex-date.
        ''' </summary>
        Public Function GetFundIncomeDistEventByExDate(ByVal v_dtExDate As Date) As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByExDateRequest = New PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByExDateRequest()
            inValue.v_dtExDate = v_dtExDate
            Dim retVal As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByExDateResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetFundIncomeDistEventByExDate(inValue)
            Return retVal.GetFundIncomeDistEventByExDateResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the event ID lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetFundIncomeDistEventByEventID(ByVal request As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByEventIDRequest) As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByEventIDResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetFundIncomeDistEventByEventID
            Return MyBase.Channel.GetFundIncomeDistEventByEventID(request)
        End Function
        
        ''' <summary>
        ''' Reads the same event table type for one event ID string.
        ''' </summary>
        Public Function GetFundIncomeDistEventByEventID(ByVal v_sEventID As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByEventIDRequest = New PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByEventIDRequest()
            inValue.v_sEventID = v_sEventID
            Dim retVal As PelnoVik.RS_UnitPricing.GetFundIncomeDistEventByEventIDResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetFundIncomeDistEventByEventID(inValue)
            Return retVal.GetFundIncomeDistEventByEventIDResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the event table update.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_UpdateFundIncomeDistEvent(ByVal request As PelnoVik.RS_UnitPricing.UpdateFundIncomeDistEventRequest) As PelnoVik.RS_UnitPricing.UpdateFundIncomeDistEventResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.UpdateFundIncomeDistEvent
            Return MyBase.Channel.UpdateFundIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' Sends the event table type returned by the two reads above and discards the response.
        ''' </summary>
        Public Sub UpdateFundIncomeDistEvent(ByVal v_DTFundIncDist As PelnoVik.RS_JALVIVIK.DsProGenUp.aaDORDAVIOFundIncomeDistEventDataTable)
            Dim inValue As PelnoVik.RS_UnitPricing.UpdateFundIncomeDistEventRequest = New PelnoVik.RS_UnitPricing.UpdateFundIncomeDistEventRequest()
            inValue.v_DTFundIncDist = v_DTFundIncDist
            Dim retVal As PelnoVik.RS_UnitPricing.UpdateFundIncomeDistEventResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).UpdateFundIncomeDistEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' Channel pass-through for the generation flag check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckUPGenFlagForTA(ByVal request As PelnoVik.RS_UnitPricing.CheckUPGenFlagForTARequest) As PelnoVik.RS_UnitPricing.CheckUPGenFlagForTAResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.CheckUPGenFlagForTA
            Return MyBase.Channel.CheckUPGenFlagForTA(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean for a value date and a process group ID string.
        ''' </summary>
        Public Function CheckUPGenFlagForTA(ByVal v_dtValueDate As Date, ByVal v_sUTFProcessGrpID As String) As Boolean
            Dim inValue As PelnoVik.RS_UnitPricing.CheckUPGenFlagForTARequest = New PelnoVik.RS_UnitPricing.CheckUPGenFlagForTARequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RS_UnitPricing.CheckUPGenFlagForTAResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).CheckUPGenFlagForTA(inValue)
            Return retVal.CheckUPGenFlagForTAResult
        End Function
        
        ''' <summary>
        ''' Prefixed Implements member forwarding the fund code lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_UnitPricing_IUnitPricingService_GetUnitPricingByFundCodeByCloseFlagN(ByVal request As PelnoVik.RS_UnitPricing.GetUnitPricingByFundCodeByCloseFlagNRequest) As PelnoVik.RS_UnitPricing.GetUnitPricingByFundCodeByCloseFlagNResponse Implements PelnoVik.RS_UnitPricing.IUnitPricingService.GetUnitPricingByFundCodeByCloseFlagN
            Return MyBase.Channel.GetUnitPricingByFundCodeByCloseFlagN(request)
        End Function
        
        ''' <summary>
        ''' Reads BoAAAUPricingTrn rows for one fund code. Despite CloseFlagN in the name, the fund
        ''' code is the only argument sent, and no close-flag value is set on the request here.
        ''' </summary>
        Public Function GetUnitPricingByFundCodeByCloseFlagN(ByVal v_sFundCode As String) As PelnoVik.RS_JALVIVIK.DsProGenUp.BoAAAUPricingTrnDataTable
            Dim inValue As PelnoVik.RS_UnitPricing.GetUnitPricingByFundCodeByCloseFlagNRequest = New PelnoVik.RS_UnitPricing.GetUnitPricingByFundCodeByCloseFlagNRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As PelnoVik.RS_UnitPricing.GetUnitPricingByFundCodeByCloseFlagNResponse = CType(Me,PelnoVik.RS_UnitPricing.IUnitPricingService).GetUnitPricingByFundCodeByCloseFlagN(inValue)
            Return retVal.GetUnitPricingByFundCodeByCloseFlagNResult
        End Function
    End Class
    
End Namespace
