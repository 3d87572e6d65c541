Option Strict On
Option Explicit On


Namespace RS_Processing
    
    ''' <summary>
    ''' ProcessingServiceClient is the WCF proxy for IProcessingService, and every member forwards
    ''' one call to the remote processing service over the channel that ClientBase opens on first
    ''' use. Most operations appear twice. One form takes a request object and implements the
    ''' interface. The other is a flat overload that fills the request, makes the call and copies
    ''' the output fields back to ByRef arguments. Calls are synchronous, so the calling thread, a
    ''' UI thread included, waits until the reply arrives or the binding's send timeout raises a
    ''' TimeoutException. After a communication exception the channel is faulted and every later
    ''' call on this instance fails. Close on a faulted client also throws, so call Abort and
    ''' construct a new client. DebuggerStepThrough makes the debugger step past these members
    ''' rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProcessingServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_Processing.IProcessingService)
        Implements PelnoVik.RS_Processing.IProcessingService
        
        ''' <summary>
        ''' Uses the single client endpoint configured for IProcessingService in the application
        ''' configuration. If there is none, or more than one for this contract, construction
        ''' throws, and one of the name-taking overloads below must be used instead.
        ''' </summary>
        Public Sub New()
            ' No connection is made here. The base constructor only reads configuration and builds
            ' the channel factory, so a wrong address or a stopped service shows up at the first
            ' operation call, not at construction.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must equal the name of a client endpoint for this contract in
        ''' configuration. An unknown name throws here at construction, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Every client built with the same endpoint name gets the same binding settings from
            ' configuration, including timeouts and message size limits. Changing those limits
            ' means editing configuration, not this class.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces only the address of the named endpoint; the binding and behaviors
        ''' still come from configuration. The string must parse as an absolute URI, or construction
        ''' throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' With this form, one configured binding can serve several hosts, because only the URI
            ' differs from client to client. The string becomes an EndpointAddress inside the base
            ' class.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This works like the string form, but takes a ready-made EndpointAddress, which can also
        ''' carry the expected service identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The EndpointAddress is read when the client is built, so one instance can be handed
            ' to several clients that need the same target.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This constructor needs no configuration file, and the binding passed here alone sets
        ''' timeouts and message size limits. Standard bindings cap a received message at 65,536
        ''' bytes by default. A reply that carries DataTables can exceed that, so raise
        ''' MaxReceivedMessageSize on the binding before passing it in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Because neither argument comes from configuration, two clients built with different
            ' Binding objects can reach the same service side by side with different timeouts and
            ' size limits.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The request-object form implements the interface, calls the channel directly and returns
        ''' the whole response. EditorBrowsable Advanced keeps it out of the default IntelliSense
        ''' list, so callers normally see the flat overload. The same pair pattern repeats for
        ''' almost every operation below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateAssetCode(ByVal request As PelnoVik.RS_Processing.UpdateAssetCodeRequest) As PelnoVik.RS_Processing.UpdateAssetCodeResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateAssetCode
            ' This member is itself the interface's UpdateAssetCode, so it calls MyBase.Channel
            ' directly. Casting Me to IProcessingService here, as the flat overloads do, would
            ' call this same method again and recurse until the stack overflowed. Every
            ' request-object member below depends on the same direct channel call.
            Return MyBase.Channel.UpdateAssetCode(request)
        End Function
        
        ''' <summary>
        ''' The six values are copied one to one into the request. Four are Strings and two are
        ''' Dates, so swapped positional arguments compile without complaint.
        ''' </summary>
        Public Sub UpdateAssetCode(ByVal v_StockCode As String, ByVal dt_StartDate As Date, ByVal dt_EndDate As Date, ByVal v_FundCode As String, ByVal v_AssetCode As String, ByVal v_KeyInBy As String)
            ' A fresh request object is built on every call, so the only values sent are these six
            ' arguments. A Nothing string is passed through as Nothing and is not turned into an
            ' empty string.
            Dim inValue As PelnoVik.RS_Processing.UpdateAssetCodeRequest = New PelnoVik.RS_Processing.UpdateAssetCodeRequest()
            inValue.v_StockCode = v_StockCode
            ' Nothing here checks that dt_StartDate is on or before dt_EndDate. A reversed range
            ' is sent exactly as given, and what happens to it is decided by the service.
            inValue.dt_StartDate = dt_StartDate
            inValue.dt_EndDate = dt_EndDate
            inValue.v_FundCode = v_FundCode
            inValue.v_AssetCode = v_AssetCode
            inValue.v_KeyInBy = v_KeyInBy
            ' The cast sends the call through IProcessingService, so it reaches whichever member
            ' implements UpdateAssetCode, whatever that member is named on the class. Every flat
            ' overload below uses the same cast. This overload discards the response, so a failed
            ' call shows only as an exception from this line. The same holds for every flat Sub
            ' that makes the call without keeping a response.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateAssetCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Callers that want the whole GenerateCurrencyShadowResponse object use this form, because
        ''' the flat overload below throws the response away.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateCurrencyShadow(ByVal request As PelnoVik.RS_Processing.GenerateCurrencyShadowRequest) As PelnoVik.RS_Processing.GenerateCurrencyShadowResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateCurrencyShadow
            Return MyBase.Channel.GenerateCurrencyShadow(request)
        End Function
        
        Public Sub GenerateCurrencyShadow(ByVal v_FundCode As String, ByVal v_dtStartDate As Date)
            ' Only the fund code and the start date are sent. This operation has no end date,
            ' unlike the range-based calls further down.
            Dim inValue As PelnoVik.RS_Processing.GenerateCurrencyShadowRequest = New PelnoVik.RS_Processing.GenerateCurrencyShadowRequest()
            inValue.v_FundCode = v_FundCode
            inValue.v_dtStartDate = v_dtStartDate
            ' The call blocks until the reply comes back, even though nothing is read from it. If
            ' it ends in a TimeoutException, the service may already have started or finished the
            ' work, so a retry can run it twice.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateCurrencyShadow(inValue)
        End Sub
        
        ''' <summary>
        ''' This form hands back the whole RollCashFXAvgCostResponse, with its warning field,
        ''' without touching any caller variable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollCashFXAvgCost(ByVal request As PelnoVik.RS_Processing.RollCashFXAvgCostRequest) As PelnoVik.RS_Processing.RollCashFXAvgCostResponse Implements PelnoVik.RS_Processing.IProcessingService.RollCashFXAvgCost
            Return MyBase.Channel.RollCashFXAvgCost(request)
        End Function
        
        Public Sub RollCashFXAvgCost(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByRef r_sWarningMsg As String)
            Dim inValue As PelnoVik.RS_Processing.RollCashFXAvgCostRequest = New PelnoVik.RS_Processing.RollCashFXAvgCostRequest()
            ' This call has a single start date and no end date, unlike GenFundAcrrualFee and
            ' RollGLCode, which take a date range.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            ' A ByRef parameter is sent as well as returned. A variable reused across calls
            ' therefore carries the last warning it held to the service along with the start date
            ' and fund code.
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As PelnoVik.RS_Processing.RollCashFXAvgCostResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollCashFXAvgCost(inValue)
            ' This overwrites the caller's string with whatever the response holds, so the text
            ' passed in is never kept. If it went in as a previous warning and the service sets
            ' nothing, the variable ends as the response's value, which may be Nothing. If the
            ' call throws, this line never runs and the variable keeps its old text.
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form lets a caller read the response's r_iRec directly, without the ByRef copy-back
        ''' the flat overload performs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenFundAcrrualFee(ByVal request As PelnoVik.RS_Processing.GenFundAcrrualFeeRequest) As PelnoVik.RS_Processing.GenFundAcrrualFeeResponse Implements PelnoVik.RS_Processing.IProcessingService.GenFundAcrrualFee
            Return MyBase.Channel.GenFundAcrrualFee(request)
        End Function
        
        ''' <summary>
        ''' v_bPostJou is a Boolean here, while GenPMEOMFeeAccrual, GenWrapFeeAccrual and GenAdHocMJ
        ''' take posting as an Integer v_iPostjournal. Under Option Strict On, neither converts to
        ''' the other implicitly.
        ''' </summary>
        Public Sub GenFundAcrrualFee(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_bPostJou As Boolean, ByRef r_iRec As Integer)
            Dim inValue As PelnoVik.RS_Processing.GenFundAcrrualFeeRequest = New PelnoVik.RS_Processing.GenFundAcrrualFeeRequest()
            ' A fund group code is sent here, not a single fund code. The same shape, a group code
            ' followed by start and end dates, recurs in RollGLCode.
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_bPostJou = v_bPostJou
            ' Because r_iRec travels with the request, the value the caller holds is part of what
            ' the service receives. Setting it to a known value such as 0 before the first call
            ' makes the sent value predictable.
            inValue.r_iRec = r_iRec
            Dim retVal As PelnoVik.RS_Processing.GenFundAcrrualFeeResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).GenFundAcrrualFee(inValue)
            ' r_iRec is replaced, not accumulated. If it held 7 from an earlier fund group and the
            ' response carries 3, it ends as 3, and the 7 was still sent with the request. If the
            ' call throws, it stays 7.
            r_iRec = retVal.r_iRec
        End Sub
        
        ''' <summary>
        ''' This form returns all four counters and the message together in one response object,
        ''' leaving the caller's variables alone.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TranProcessing(ByVal request As PelnoVik.RS_Processing.TranProcessingRequest) As PelnoVik.RS_Processing.TranProcessingResponse Implements PelnoVik.RS_Processing.IProcessingService.TranProcessing
            Return MyBase.Channel.TranProcessing(request)
        End Function
        
        ''' <summary>
        ''' r_iPend, r_iDone, r_iFailed and r_sMsg are ByRef, so their incoming values are sent and
        ''' then replaced. v_sUTFlag comes last, after the outputs, so positional calls must keep it
        ''' there.
        ''' </summary>
        Public Sub TranProcessing(ByVal v_sProdType As String, ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String, Optional ByVal v_sUTFlag As String = Nothing)
            Dim inValue As PelnoVik.RS_Processing.TranProcessingRequest = New PelnoVik.RS_Processing.TranProcessingRequest()
            ' v_iCycle is an Integer with no range check here, so 0 or a negative cycle number is
            ' sent as given.
            inValue.v_sProdType = v_sProdType
            inValue.v_iCycle = v_iCycle
            inValue.r_iPend = r_iPend
            inValue.r_iDone = r_iDone
            inValue.r_iFailed = r_iFailed
            inValue.r_sMsg = r_sMsg
            ' When v_sUTFlag is left out, the Optional default Nothing is sent, so the request
            ' field is null rather than an empty string.
            inValue.v_sUTFlag = v_sUTFlag
            Dim retVal As PelnoVik.RS_Processing.TranProcessingResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).TranProcessing(inValue)
            ' The counters are replaced, not added to. If they were left at 4, 3 and 1 from a
            ' previous cycle, those values are sent and then replaced by the response's three
            ' counts. Nothing here checks the counts against each other. A thrown call leaves all
            ' four outputs at their old values, which can look like the new cycle's result.
            r_iPend = retVal.r_iPend
            r_iDone = retVal.r_iDone
            r_iFailed = retVal.r_iFailed
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response object with its v_sMsg field, so the caller's own message
        ''' variable stays untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloseUnitPricing(ByVal request As PelnoVik.RS_Processing.CloseUnitPricingRequest) As PelnoVik.RS_Processing.CloseUnitPricingResponse Implements PelnoVik.RS_Processing.IProcessingService.CloseUnitPricing
            Return MyBase.Channel.CloseUnitPricing(request)
        End Function
        
        ''' <summary>
        ''' v_dtValDate is a String while v_dtDatePick is a Date. The valuation date goes out as
        ''' whatever text the caller built, so its format is set by the caller, not by this class.
        ''' v_sMsg is ByRef: its current text is sent and then replaced by the response's value.
        ''' </summary>
        Public Sub CloseUnitPricing(ByVal v_dtValDate As String, ByVal v_sFundCode As String, ByVal v_bIgnoreDeleteManJouWarning As Boolean, ByVal v_sBarRow As String, ByVal v_dtDatePick As Date, ByVal v_bMultiClassUP As Boolean, ByRef v_sMsg As String)
            Dim inValue As PelnoVik.RS_Processing.CloseUnitPricingRequest = New PelnoVik.RS_Processing.CloseUnitPricingRequest()
            ' No parsing or formatting happens here. The valuation date string goes out character
            ' for character, so two callers using different culture formats send different text
            ' for the same day.
            inValue.v_dtValDate = v_dtValDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_bIgnoreDeleteManJouWarning = v_bIgnoreDeleteManJouWarning
            inValue.v_sBarRow = v_sBarRow
            ' v_dtDatePick is a real Date while v_dtValDate is text, and nothing here checks that
            ' the two describe the same day.
            inValue.v_dtDatePick = v_dtDatePick
            inValue.v_bMultiClassUP = v_bMultiClassUP
            inValue.v_sMsg = v_sMsg
            Dim retVal As PelnoVik.RS_Processing.CloseUnitPricingResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).CloseUnitPricing(inValue)
            ' The message is copied back only after a reply arrives. A caller that catches an
            ' exception from the line above still sees the text it sent.
            v_sMsg = retVal.v_sMsg
        End Sub
        
        ''' <summary>
        ''' The request-object form returns the whole RollGLCodeResponse, including
        ''' RollGLCodeResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollGLCode(ByVal request As PelnoVik.RS_Processing.RollGLCodeRequest) As PelnoVik.RS_Processing.RollGLCodeResponse Implements PelnoVik.RS_Processing.IProcessingService.RollGLCode
            Return MyBase.Channel.RollGLCode(request)
        End Function
        
        ''' <summary>
        ''' Returns only RollGLCodeResult. False is the service's own answer; a failed call throws
        ''' rather than returning False.
        ''' </summary>
        Public Function RollGLCode(ByVal v_sFundGrpCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As Boolean
            ' The three inputs match the first three of GenFundAcrrualFee, but this call takes no
            ' posting flag and returns no record count.
            Dim inValue As PelnoVik.RS_Processing.RollGLCodeRequest = New PelnoVik.RS_Processing.RollGLCodeRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' The response is not stored. Only RollGLCodeResult is read from it, so if the
            ' response carries anything else, this overload drops it, and the request-object form
            ' above must be used to see it.
            Return CType(Me,PelnoVik.RS_Processing.IProcessingService).RollGLCode(inValue).RollGLCodeResult
        End Function
        
        ''' <summary>
        ''' This form returns the whole GenPMEOMFeeAccrualResponse rather than just its Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenPMEOMFeeAccrual(ByVal request As PelnoVik.RS_Processing.GenPMEOMFeeAccrualRequest) As PelnoVik.RS_Processing.GenPMEOMFeeAccrualResponse Implements PelnoVik.RS_Processing.IProcessingService.GenPMEOMFeeAccrual
            Return MyBase.Channel.GenPMEOMFeeAccrual(request)
        End Function
        
        ''' <summary>
        ''' v_dtWDLhNoticeDate is always sent. A Date cannot be Nothing, so a caller with no notice
        ''' date sends DateTime.MinValue, and the service sees that value.
        ''' </summary>
        Public Function GenPMEOMFeeAccrual(ByVal v_sFundGrpCode As String, ByVal v_dtValueDate As Date, ByVal v_iPostjournal As Integer, ByVal v_sWDLType As String, ByVal v_dtWDLhNoticeDate As Date, ByVal v_dPartialWDLAmt As Double, ByVal v_sFundCoID As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.GenPMEOMFeeAccrualRequest = New PelnoVik.RS_Processing.GenPMEOMFeeAccrualRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtValueDate = v_dtValueDate
            ' v_iPostjournal is an Integer, so any value reaches the service, not only 0 and 1. A
            ' Boolean converted with CInt becomes -1 for True and 0 for False.
            inValue.v_iPostjournal = v_iPostjournal
            inValue.v_sWDLType = v_sWDLType
            inValue.v_dtWDLhNoticeDate = v_dtWDLhNoticeDate
            ' v_dPartialWDLAmt is always sent. A value of 0 goes out as a real zero, so this field
            ' cannot tell the service that no partial amount applies.
            inValue.v_dPartialWDLAmt = v_dPartialWDLAmt
            inValue.v_sFundCoID = v_sFundCoID
            ' Only the Boolean result is taken from the response. A False is the service's own
            ' answer, since a failed call throws before this line returns.
            Return CType(Me,PelnoVik.RS_Processing.IProcessingService).GenPMEOMFeeAccrual(inValue).GenPMEOMFeeAccrualResult
        End Function
        
        ''' <summary>
        ''' This form returns the whole GenWrapFeeAccrualResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenWrapFeeAccrual(ByVal request As PelnoVik.RS_Processing.GenWrapFeeAccrualRequest) As PelnoVik.RS_Processing.GenWrapFeeAccrualResponse Implements PelnoVik.RS_Processing.IProcessingService.GenWrapFeeAccrual
            Return MyBase.Channel.GenWrapFeeAccrual(request)
        End Function
        
        ''' <summary>
        ''' The parameter list matches GenPMEOMFeeAccrual, with v_dtAccDate added at the end.
        ''' Posting is an Integer, as in GenPMEOMFeeAccrual.
        ''' </summary>
        Public Function GenWrapFeeAccrual(ByVal v_sFundGrpCode As String, ByVal v_dtValueDate As Date, ByVal v_iPostjournal As Integer, ByVal v_sWDLType As String, ByVal v_dtWDLhNoticeDate As Date, ByVal v_dPartialWDLAmt As Double, ByVal v_sFundCoID As String, ByVal v_dtAccDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_Processing.GenWrapFeeAccrualRequest = New PelnoVik.RS_Processing.GenWrapFeeAccrualRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_iPostjournal = v_iPostjournal
            inValue.v_sWDLType = v_sWDLType
            inValue.v_dtWDLhNoticeDate = v_dtWDLhNoticeDate
            inValue.v_dPartialWDLAmt = v_dPartialWDLAmt
            inValue.v_sFundCoID = v_sFundCoID
            ' v_dtAccDate is the one field added over GenPMEOMFeeAccrual. A call rewritten from
            ' that method must add a Date at the end, and because there is no Optional default,
            ' leaving it out fails to compile rather than shifting arguments.
            inValue.v_dtAccDate = v_dtAccDate
            Return CType(Me,PelnoVik.RS_Processing.IProcessingService).GenWrapFeeAccrual(inValue).GenWrapFeeAccrualResult
        End Function
        
        ''' <summary>
        ''' This form returns the whole GenAdHocMJResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenAdHocMJ(ByVal request As PelnoVik.RS_Processing.GenAdHocMJRequest) As PelnoVik.RS_Processing.GenAdHocMJResponse Implements PelnoVik.RS_Processing.IProcessingService.GenAdHocMJ
            Return MyBase.Channel.GenAdHocMJ(request)
        End Function
        
        ''' <summary>
        ''' v_dAmt is a Double, so the amount carries binary rounding: 0.1 + 0.2 is
        ''' 0.30000000000000004, not 0.3.
        ''' </summary>
        Public Function GenAdHocMJ(ByVal v_sFundGrpCode As String, ByVal v_dtValueDate As Date, ByVal v_iPostjournal As Integer, ByVal v_dAmt As Double, ByVal v_sCurr As String, ByVal v_sFeeType As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.GenAdHocMJRequest = New PelnoVik.RS_Processing.GenAdHocMJRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_dtValueDate = v_dtValueDate
            ' The posting value is an Integer here too. Passing CInt(True) sends -1.
            inValue.v_iPostjournal = v_iPostjournal
            inValue.v_dAmt = v_dAmt
            ' v_sCurr and v_sFeeType are adjacent Strings, so a call that swaps currency and fee
            ' type compiles and is sent as given.
            inValue.v_sCurr = v_sCurr
            inValue.v_sFeeType = v_sFeeType
            Return CType(Me,PelnoVik.RS_Processing.IProcessingService).GenAdHocMJ(inValue).GenAdHocMJResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg in it and does not touch a caller
        ''' variable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgencyMonthEndExecution(ByVal request As PelnoVik.RS_Processing.AgencyMonthEndExecutionRequest) As PelnoVik.RS_Processing.AgencyMonthEndExecutionResponse Implements PelnoVik.RS_Processing.IProcessingService.AgencyMonthEndExecution
            Return MyBase.Channel.AgencyMonthEndExecution(request)
        End Function
        
        ''' <summary>
        ''' v_dtCloseDate and v_dtLastCloseDate are adjacent Dates, so swapping them compiles.
        ''' r_sWarningMsg is sent with its current text and replaced by the response's.
        ''' </summary>
        Public Sub AgencyMonthEndExecution(ByVal v_sRootScript As String, ByVal v_iSeq As Integer, ByVal v_dtCloseDate As Date, ByVal v_dtLastCloseDate As Date, ByRef r_sWarningMsg As String)
            Dim inValue As PelnoVik.RS_Processing.AgencyMonthEndExecutionRequest = New PelnoVik.RS_Processing.AgencyMonthEndExecutionRequest()
            inValue.v_sRootScript = v_sRootScript
            ' v_iSeq is sent as given. Nothing here checks that it is positive or that
            ' v_sRootScript is set.
            inValue.v_iSeq = v_iSeq
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_dtLastCloseDate = v_dtLastCloseDate
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As PelnoVik.RS_Processing.AgencyMonthEndExecutionResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).AgencyMonthEndExecution(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole AgencyMonthEndRecalcResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgencyMonthEndRecalc(ByVal request As PelnoVik.RS_Processing.AgencyMonthEndRecalcRequest) As PelnoVik.RS_Processing.AgencyMonthEndRecalcResponse Implements PelnoVik.RS_Processing.IProcessingService.AgencyMonthEndRecalc
            Return MyBase.Channel.AgencyMonthEndRecalc(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is fourth, between the agent code and the four Boolean flags. v_sFund, v_sAgent
        ''' and r_sMsg are all Strings and the four flags all Booleans, so a shifted positional
        ''' argument compiles. Only r_sMsg is read back.
        ''' </summary>
        Public Sub AgencyMonthEndRecalc(ByVal v_dtStartDate As Date, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String, ByVal v_bAgentAcc As Boolean, ByVal v_bAgentOvr As Boolean, ByVal v_bAgentTrailer As Boolean, ByVal v_bAgentPmt As Boolean, ByVal v_sStockCode As String, ByVal v_sCommAssetClass As String)
            Dim inValue As PelnoVik.RS_Processing.AgencyMonthEndRecalcRequest = New PelnoVik.RS_Processing.AgencyMonthEndRecalcRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.r_sMsg = r_sMsg
            ' The four flags are sent exactly as passed. Nothing here requires any of them to be
            ' True, so a call with all four False still reaches the service.
            inValue.v_bAgentAcc = v_bAgentAcc
            inValue.v_bAgentOvr = v_bAgentOvr
            inValue.v_bAgentTrailer = v_bAgentTrailer
            inValue.v_bAgentPmt = v_bAgentPmt
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCommAssetClass = v_sCommAssetClass
            Dim retVal As PelnoVik.RS_Processing.AgencyMonthEndRecalcResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).AgencyMonthEndRecalc(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole AgencyRecalcAgentBaseCommResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AgencyRecalcAgentBaseComm(ByVal request As PelnoVik.RS_Processing.AgencyRecalcAgentBaseCommRequest) As PelnoVik.RS_Processing.AgencyRecalcAgentBaseCommResponse Implements PelnoVik.RS_Processing.IProcessingService.AgencyRecalcAgentBaseComm
            Return MyBase.Channel.AgencyRecalcAgentBaseComm(request)
        End Function
        
        ''' <summary>
        ''' The two Dates and the two codes are paired by type, so swapped arguments compile. Only
        ''' r_sMsg comes back, and its incoming text is sent first.
        ''' </summary>
        Public Sub AgencyRecalcAgentBaseComm(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFund As String, ByVal v_sAgent As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RS_Processing.AgencyRecalcAgentBaseCommRequest = New PelnoVik.RS_Processing.AgencyRecalcAgentBaseCommRequest()
            ' Nothing here checks that the start date is on or before the end date. A reversed
            ' range reaches the service as given.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFund = v_sFund
            inValue.v_sAgent = v_sAgent
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_Processing.AgencyRecalcAgentBaseCommResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).AgencyRecalcAgentBaseComm(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This form returns all four outputs in one response object, leaving caller variables as
        ''' they were.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UTFTranProcessing(ByVal request As PelnoVik.RS_Processing.UTFTranProcessingRequest) As PelnoVik.RS_Processing.UTFTranProcessingResponse Implements PelnoVik.RS_Processing.IProcessingService.UTFTranProcessing
            Return MyBase.Channel.UTFTranProcessing(request)
        End Function
        
        ''' <summary>
        ''' The four outputs, three counters and r_sMsg, come second to fifth, ahead of eight
        ''' inputs, six of them Strings. Positional calls must keep that order. As in
        ''' TranProcessing, the outputs are replaced, not added to.
        ''' </summary>
        Public Sub UTFTranProcessing(ByVal v_iCycle As Integer, ByRef r_iPend As Integer, ByRef r_iDone As Integer, ByRef r_iFailed As Integer, ByRef r_sMsg As String, ByVal v_sUTFlag As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sUTFProcessGrp As String, ByVal v_dtValueDate As Date, ByVal v_sFundCoID As String, ByVal v_sExtraCondition As String)
            Dim inValue As PelnoVik.RS_Processing.UTFTranProcessingRequest = New PelnoVik.RS_Processing.UTFTranProcessingRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_iPend = r_iPend
            inValue.r_iDone = r_iDone
            inValue.r_iFailed = r_iFailed
            inValue.r_sMsg = r_sMsg
            ' Unlike TranProcessing, where v_sUTFlag is Optional and comes last, it is required
            ' here and comes right after the outputs.
            inValue.v_sUTFlag = v_sUTFlag
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sUTFProcessGrp = v_sUTFProcessGrp
            ' v_dtValueDate is the only Date among the inputs. The other seven inputs are a cycle
            ' Integer and six Strings.
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sFundCoID = v_sFundCoID
            ' v_sExtraCondition is passed through as text. This class does not inspect, trim or
            ' escape it.
            inValue.v_sExtraCondition = v_sExtraCondition
            Dim retVal As PelnoVik.RS_Processing.UTFTranProcessingResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UTFTranProcessing(inValue)
            ' The counters are replaced from the response, as in TranProcessing. Values left over
            ' from an earlier cycle are sent first and then overwritten.
            r_iPend = retVal.r_iPend
            r_iDone = retVal.r_iDone
            r_iFailed = retVal.r_iFailed
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with both the result string and r_sUploadInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportMIDENOCustodianTxtByCycle(ByVal request As PelnoVik.RS_Processing.ImportMIDENOCustodianTxtByCycleRequest) As PelnoVik.RS_Processing.ImportMIDENOCustodianTxtByCycleResponse Implements PelnoVik.RS_Processing.IProcessingService.ImportMIDENOCustodianTxtByCycle
            Return MyBase.Channel.ImportMIDENOCustodianTxtByCycle(request)
        End Function
        
        ''' <summary>
        ''' There are two outputs, the string this function returns and r_sUploadInfo, and both are
        ''' read from the same response. r_sUploadInfo's incoming text is sent as well.
        ''' </summary>
        Public Function ImportMIDENOCustodianTxtByCycle(ByVal v_iCycle As Integer, ByRef r_sUploadInfo As String) As String
            Dim inValue As PelnoVik.RS_Processing.ImportMIDENOCustodianTxtByCycleRequest = New PelnoVik.RS_Processing.ImportMIDENOCustodianTxtByCycleRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sUploadInfo = r_sUploadInfo
            Dim retVal As PelnoVik.RS_Processing.ImportMIDENOCustodianTxtByCycleResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).ImportMIDENOCustodianTxtByCycle(inValue)
            r_sUploadInfo = retVal.r_sUploadInfo
            ' r_sUploadInfo is set before the result is returned, so both come from the same
            ' reply. If the call throws, neither happens and the caller's r_sUploadInfo keeps its
            ' old text.
            Return retVal.ImportMIDENOCustodianTxtByCycleResult
        End Function
        
        ''' <summary>
        ''' This form returns the response object with all three strings, without writing to caller
        ''' variables.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ProcessP2PTransaction(ByVal request As PelnoVik.RS_Processing.ProcessP2PTransactionRequest) As PelnoVik.RS_Processing.ProcessP2PTransactionResponse Implements PelnoVik.RS_Processing.IProcessingService.ProcessP2PTransaction
            Return MyBase.Channel.ProcessP2PTransaction(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal and is serialized into the request, so rows the service adds or changes
        ''' never reach the caller's table. Only the three strings come back. A DataTable with no
        ''' TableName cannot be serialized, so the call throws while the request is being built.
        ''' </summary>
        Public Sub ProcessP2PTransaction(ByVal v_DT As System.Data.DataTable, ByRef r_sMsg As String, ByRef r_sStatus As String, ByRef r_sTrnID As String)
            Dim inValue As PelnoVik.RS_Processing.ProcessP2PTransactionRequest = New PelnoVik.RS_Processing.ProcessP2PTransactionRequest()
            inValue.v_DT = v_DT
            ' The three ByRef strings are sent with whatever they hold. A variable reused from an
            ' earlier transaction carries that transaction's text, status and ID into this
            ' request.
            inValue.r_sMsg = r_sMsg
            inValue.r_sStatus = r_sStatus
            inValue.r_sTrnID = r_sTrnID
            Dim retVal As PelnoVik.RS_Processing.ProcessP2PTransactionResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).ProcessP2PTransaction(inValue)
            r_sMsg = retVal.r_sMsg
            r_sStatus = retVal.r_sStatus
            ' r_sTrnID is overwritten even if the response carries no ID. An ID the caller held
            ' before the call is lost once a reply arrives.
            r_sTrnID = retVal.r_sTrnID
        End Sub
        
        ''' <summary>
        ''' This contract operation takes and returns no message object, so there is no wrapper
        ''' pair. This single member implements the interface directly, stays visible in
        ''' IntelliSense and has no inputs or outputs.
        ''' </summary>
        Public Sub UpdateSettleBankAcc() Implements PelnoVik.RS_Processing.IProcessingService.UpdateSettleBankAcc
            ' With no request or response message, the only feedback from this call is whether it
            ' throws.
            MyBase.Channel.UpdateSettleBankAcc
        End Sub
        
        ''' <summary>
        ''' This form returns the Boolean result and all four strings in one response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ExecFunction(ByVal request As PelnoVik.RS_Processing.ExecFunctionRequest) As PelnoVik.RS_Processing.ExecFunctionResponse Implements PelnoVik.RS_Processing.IProcessingService.ExecFunction
            Return MyBase.Channel.ExecFunction(request)
        End Function
        
        ''' <summary>
        ''' r_sRtnMesg, r_sRtnErr, r_sRtnWarning and r_sSODEODExp are sent with their current text,
        ''' and all four are replaced along with the Boolean result. The ByVal flags are interleaved
        ''' with the ByRef strings, so keep positions exact or use named arguments.
        ''' </summary>
        Public Function ExecFunction(ByVal v_sFunctionName As String, ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByVal bSkip As Boolean, ByVal v_bCheckUpdSeq As Boolean, ByVal v_iAdHocSODEODFlag As Integer, ByRef r_sSODEODExp As String, ByVal v_bSkipPriceUpload As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_Processing.ExecFunctionRequest = New PelnoVik.RS_Processing.ExecFunctionRequest()
            ' The service decides what to run from this string, so a misspelt function name
            ' compiles and is sent. Any error comes back only from the service.
            inValue.v_sFunctionName = v_sFunctionName
            inValue.v_iCycle = v_iCycle
            inValue.r_sRtnMesg = r_sRtnMesg
            inValue.r_sRtnErr = r_sRtnErr
            inValue.r_sRtnWarning = r_sRtnWarning
            ' bSkip, v_bCheckUpdSeq and v_bSkipPriceUpload are three separate Booleans, and two of
            ' them sit next to each other. Passing them in the wrong order compiles.
            inValue.bSkip = bSkip
            inValue.v_bCheckUpdSeq = v_bCheckUpdSeq
            ' v_iAdHocSODEODFlag is an Integer sent as given. Nothing here limits it to any set of
            ' codes.
            inValue.v_iAdHocSODEODFlag = v_iAdHocSODEODFlag
            inValue.r_sSODEODExp = r_sSODEODExp
            inValue.v_bSkipPriceUpload = v_bSkipPriceUpload
            ' If this call throws, none of the four strings changes and no result is returned. A
            ' caller that catches the exception and then reads r_sRtnErr sees whatever it held
            ' before the call.
            Dim retVal As PelnoVik.RS_Processing.ExecFunctionResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).ExecFunction(inValue)
            r_sRtnMesg = retVal.r_sRtnMesg
            r_sRtnErr = retVal.r_sRtnErr
            r_sRtnWarning = retVal.r_sRtnWarning
            r_sSODEODExp = retVal.r_sSODEODExp
            ' The Boolean result and the four strings come from one reply, so after a normal
            ' return they always belong to the same call.
            Return retVal.ExecFunctionResult
        End Function
        
        ''' <summary>
        ''' This form returns the whole UpdateSODEODResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSODEOD(ByVal request As PelnoVik.RS_Processing.UpdateSODEODRequest) As PelnoVik.RS_Processing.UpdateSODEODResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateSODEOD
            Return MyBase.Channel.UpdateSODEOD(request)
        End Function
        
        ''' <summary>
        ''' Only strFunction and iCycle are sent, and nothing is returned.
        ''' </summary>
        Public Sub UpdateSODEOD(ByVal strFunction As String, ByVal iCycle As Integer)
            Dim inValue As PelnoVik.RS_Processing.UpdateSODEODRequest = New PelnoVik.RS_Processing.UpdateSODEODRequest()
            inValue.strFunction = strFunction
            inValue.iCycle = iCycle
            ' Nothing here links this call to ExecFunction, so any order between the two is up to
            ' the caller. A timeout here leaves it unknown whether the service applied the update.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateSODEOD(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns both message strings in one response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AdhocPriceUpload(ByVal request As PelnoVik.RS_Processing.AdhocPriceUploadRequest) As PelnoVik.RS_Processing.AdhocPriceUploadResponse Implements PelnoVik.RS_Processing.IProcessingService.AdhocPriceUpload
            Return MyBase.Channel.AdhocPriceUpload(request)
        End Function
        
        ''' <summary>
        ''' v_dtPriceDate comes after the two ByRef strings. Both strings are sent with their
        ''' current text and then replaced.
        ''' </summary>
        Public Sub AdhocPriceUpload(ByVal v_iCycle As Integer, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByVal v_dtPriceDate As Date)
            Dim inValue As PelnoVik.RS_Processing.AdhocPriceUploadRequest = New PelnoVik.RS_Processing.AdhocPriceUploadRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sRtnMesg = r_sRtnMesg
            inValue.r_sRtnErr = r_sRtnErr
            ' The price date is sent last, after the message strings. Calls copied from
            ' UploadPriceDP, which puts its price date before the strings, must reorder their
            ' arguments.
            inValue.v_dtPriceDate = v_dtPriceDate
            Dim retVal As PelnoVik.RS_Processing.AdhocPriceUploadResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).AdhocPriceUpload(inValue)
            r_sRtnMesg = retVal.r_sRtnMesg
            r_sRtnErr = retVal.r_sRtnErr
        End Sub
        
        ''' <summary>
        ''' This form returns the response with both message fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AdhocUploadIndex(ByVal request As PelnoVik.RS_Processing.AdhocUploadIndexRequest) As PelnoVik.RS_Processing.AdhocUploadIndexResponse Implements PelnoVik.RS_Processing.IProcessingService.AdhocUploadIndex
            Return MyBase.Channel.AdhocUploadIndex(request)
        End Function
        
        ''' <summary>
        ''' The request carries nothing but the two message strings' current text, and both are
        ''' replaced from the response.
        ''' </summary>
        Public Sub AdhocUploadIndex(ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.AdhocUploadIndexRequest = New PelnoVik.RS_Processing.AdhocUploadIndexRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            ' With no date, cycle or code in the request, two calls in a row send nothing that
            ' tells them apart except the message text the caller passes in.
            Dim retVal As PelnoVik.RS_Processing.AdhocUploadIndexResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).AdhocUploadIndex(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sMesg and r_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadPriceOBLARIOTranProc(ByVal request As PelnoVik.RS_Processing.UploadPriceOBLARIOTranProcRequest) As PelnoVik.RS_Processing.UploadPriceOBLARIOTranProcResponse Implements PelnoVik.RS_Processing.IProcessingService.UploadPriceOBLARIOTranProc
            Return MyBase.Channel.UploadPriceOBLARIOTranProc(request)
        End Function
        
        ''' <summary>
        ''' The error output here is spelled r_sErrMsg, while UploadPriceDP and
        ''' UploadCcyOBLARIOTranProc use r_sErrMesg. Named-argument calls must use each method's own
        ''' spelling.
        ''' </summary>
        Public Sub UploadPriceOBLARIOTranProc(ByVal dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_Processing.UploadPriceOBLARIOTranProcRequest = New PelnoVik.RS_Processing.UploadPriceOBLARIOTranProcRequest()
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.UploadPriceOBLARIOTranProcResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UploadPriceOBLARIOTranProc(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with both message fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadPriceDP(ByVal request As PelnoVik.RS_Processing.UploadPriceDPRequest) As PelnoVik.RS_Processing.UploadPriceDPResponse Implements PelnoVik.RS_Processing.IProcessingService.UploadPriceDP
            Return MyBase.Channel.UploadPriceDP(request)
        End Function
        
        ''' <summary>
        ''' v_iCycle and dtPriceDate come before the two ByRef strings here, whereas
        ''' AdhocPriceUpload puts its price date after them.
        ''' </summary>
        Public Sub UploadPriceDP(ByVal v_iCycle As Integer, ByVal dtPriceDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.UploadPriceDPRequest = New PelnoVik.RS_Processing.UploadPriceDPRequest()
            inValue.v_iCycle = v_iCycle
            inValue.dtPriceDate = dtPriceDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_Processing.UploadPriceDPResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UploadPriceDP(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UploadCcyOBLARIOTranProcResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCcyOBLARIOTranProc(ByVal request As PelnoVik.RS_Processing.UploadCcyOBLARIOTranProcRequest) As PelnoVik.RS_Processing.UploadCcyOBLARIOTranProcResponse Implements PelnoVik.RS_Processing.IProcessingService.UploadCcyOBLARIOTranProc
            Return MyBase.Channel.UploadCcyOBLARIOTranProc(request)
        End Function
        
        ''' <summary>
        ''' The parameter list matches UploadPriceOBLARIOTranProc except for the spelling
        ''' r_sErrMesg.
        ''' </summary>
        Public Sub UploadCcyOBLARIOTranProc(ByVal dtProcessDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.UploadCcyOBLARIOTranProcRequest = New PelnoVik.RS_Processing.UploadCcyOBLARIOTranProcRequest()
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_Processing.UploadCcyOBLARIOTranProcResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UploadCcyOBLARIOTranProc(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response object with both messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBetaXls(ByVal request As PelnoVik.RS_Processing.UpdateBetaXlsRequest) As PelnoVik.RS_Processing.UpdateBetaXlsResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateBetaXls
            Return MyBase.Channel.UpdateBetaXls(request)
        End Function
        
        ''' <summary>
        ''' UpdateBetaXls, UpdateRatingBondWeb and UpdateIssuerSizeXls each send only their two
        ''' message strings and replace both from the response.
        ''' </summary>
        Public Sub UpdateBetaXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateBetaXlsRequest = New PelnoVik.RS_Processing.UpdateBetaXlsRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_Processing.UpdateBetaXlsResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateBetaXls(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response object with both messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateRatingBondWeb(ByVal request As PelnoVik.RS_Processing.UpdateRatingBondWebRequest) As PelnoVik.RS_Processing.UpdateRatingBondWebResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateRatingBondWeb
            Return MyBase.Channel.UpdateRatingBondWeb(request)
        End Function
        
        Public Sub UpdateRatingBondWeb(ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateRatingBondWebRequest = New PelnoVik.RS_Processing.UpdateRatingBondWebRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            ' The call blocks until the reply arrives or the send timeout fires. A timeout leaves
            ' both caller strings as they were before the call.
            Dim retVal As PelnoVik.RS_Processing.UpdateRatingBondWebResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateRatingBondWeb(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response object with both messages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateIssuerSizeXls(ByVal request As PelnoVik.RS_Processing.UpdateIssuerSizeXlsRequest) As PelnoVik.RS_Processing.UpdateIssuerSizeXlsResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateIssuerSizeXls
            Return MyBase.Channel.UpdateIssuerSizeXls(request)
        End Function
        
        Public Sub UpdateIssuerSizeXls(ByRef r_sMesg As String, ByRef r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateIssuerSizeXlsRequest = New PelnoVik.RS_Processing.UpdateIssuerSizeXlsRequest()
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As PelnoVik.RS_Processing.UpdateIssuerSizeXlsResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateIssuerSizeXls(inValue)
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
        End Sub
        
        ''' <summary>
        ''' This form returns both the result string and r_sMsg in one response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportMarketCapNYield(ByVal request As PelnoVik.RS_Processing.ImportMarketCapNYieldRequest) As PelnoVik.RS_Processing.ImportMarketCapNYieldResponse Implements PelnoVik.RS_Processing.IProcessingService.ImportMarketCapNYield
            Return MyBase.Channel.ImportMarketCapNYield(request)
        End Function
        
        ''' <summary>
        ''' v_dtimport is ByVal, so the service's changes to the table do not come back. The string
        ''' result and r_sMsg come from the same response.
        ''' </summary>
        Public Function ImportMarketCapNYield(ByVal v_dtimport As System.Data.DataTable, ByRef r_sMsg As String) As String
            Dim inValue As PelnoVik.RS_Processing.ImportMarketCapNYieldRequest = New PelnoVik.RS_Processing.ImportMarketCapNYieldRequest()
            inValue.v_dtimport = v_dtimport
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_Processing.ImportMarketCapNYieldResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).ImportMarketCapNYield(inValue)
            r_sMsg = retVal.r_sMsg
            ' r_sMsg is written before the result is returned, so the two always come from the
            ' same reply. A thrown call sets neither.
            Return retVal.ImportMarketCapNYieldResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with both strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportBndSecFrmBloombergTxt(ByVal request As PelnoVik.RS_Processing.ImportBndSecFrmBloombergTxtRequest) As PelnoVik.RS_Processing.ImportBndSecFrmBloombergTxtResponse Implements PelnoVik.RS_Processing.IProcessingService.ImportBndSecFrmBloombergTxt
            Return MyBase.Channel.ImportBndSecFrmBloombergTxt(request)
        End Function
        
        ''' <summary>
        ''' Only the path string is sent; no file is opened or read here. r_sErrMsg comes before
        ''' r_sMsg in this method, the reverse of most methods in this class.
        ''' </summary>
        Public Sub ImportBndSecFrmBloombergTxt(ByVal v_sPath As String, ByRef r_sErrMsg As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RS_Processing.ImportBndSecFrmBloombergTxtRequest = New PelnoVik.RS_Processing.ImportBndSecFrmBloombergTxtRequest()
            ' The path is text the service must resolve on its own side, so a path that exists
            ' only on the caller's machine is still sent without complaint.
            inValue.v_sPath = v_sPath
            inValue.r_sErrMsg = r_sErrMsg
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_Processing.ImportBndSecFrmBloombergTxtResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).ImportBndSecFrmBloombergTxt(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            ' Both strings are overwritten, the error first. A caller that checks r_sErrMsg after
            ' a thrown call reads the text it had before.
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole CreateMarginResponse, which the flat overload discards.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateMargin(ByVal request As PelnoVik.RS_Processing.CreateMarginRequest) As PelnoVik.RS_Processing.CreateMarginResponse Implements PelnoVik.RS_Processing.IProcessingService.CreateMargin
            Return MyBase.Channel.CreateMargin(request)
        End Function
        
        ''' <summary>
        ''' CreateMargin has 18 parameters, with runs of adjacent Strings and three adjacent
        ''' Booleans, and the response is discarded. LastColValue is a Double and comes last.
        ''' </summary>
        Public Sub CreateMargin(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sFacilityID As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal LastColValue As Double)
            Dim inValue As PelnoVik.RS_Processing.CreateMarginRequest = New PelnoVik.RS_Processing.CreateMarginRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' v_dtTradeDate and v_dtMaturityDate are adjacent Dates, so swapping them compiles.
            ' Nothing here checks that maturity falls after the trade date.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            ' v_dbIntRate and v_dbUnitFaceValue are adjacent Doubles, so a rate passed in the
            ' face-value position compiles and is sent.
            inValue.v_dbIntRate = v_dbIntRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_sFacilityID = v_sFacilityID
            inValue.v_sSourceBankAcc = v_sSourceBankAcc
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtKeyInDate = v_dtKeyInDate
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.LastColValue = LastColValue
            ' The response is thrown away, so success shows only as the absence of an exception. A
            ' timeout here leaves it unknown whether a margin record was created.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).CreateMargin(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateSpecialIndex(ByVal request As PelnoVik.RS_Processing.GenerateSpecialIndexRequest) As PelnoVik.RS_Processing.GenerateSpecialIndexResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateSpecialIndex
            Return MyBase.Channel.GenerateSpecialIndex(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal, so changes made to it by the service do not reach the caller. Only
        ''' r_sErrMsg comes back.
        ''' </summary>
        Public Sub GenerateSpecialIndex(ByVal v_DT As System.Data.DataTable, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_Processing.GenerateSpecialIndexRequest = New PelnoVik.RS_Processing.GenerateSpecialIndexRequest()
            inValue.v_DT = v_DT
            ' The two dates are sent as given. A start date later than the end date reaches the
            ' service unchanged.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.GenerateSpecialIndexResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateSpecialIndex(inValue)
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole SaveGSTPmtResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveGSTPmt(ByVal request As PelnoVik.RS_Processing.SaveGSTPmtRequest) As PelnoVik.RS_Processing.SaveGSTPmtResponse Implements PelnoVik.RS_Processing.IProcessingService.SaveGSTPmt
            Return MyBase.Channel.SaveGSTPmt(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal, so row states or values the service sets do not reach the caller's table.
        ''' Nothing is returned.
        ''' </summary>
        Public Sub SaveGSTPmt(ByVal v_DT As System.Data.DataTable, ByVal v_bNew As Boolean, ByVal v_iUPFlag As Integer, ByVal v_sAppStat As String)
            Dim inValue As PelnoVik.RS_Processing.SaveGSTPmtRequest = New PelnoVik.RS_Processing.SaveGSTPmtRequest()
            inValue.v_DT = v_DT
            inValue.v_bNew = v_bNew
            ' v_iUPFlag is an Integer and v_bNew a Boolean, and both are sent as given. No
            ' combination is rejected here.
            inValue.v_iUPFlag = v_iUPFlag
            inValue.v_sAppStat = v_sAppStat
            CType(Me,PelnoVik.RS_Processing.IProcessingService).SaveGSTPmt(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with iRec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SplitServNGSTFee(ByVal request As PelnoVik.RS_Processing.SplitServNGSTFeeRequest) As PelnoVik.RS_Processing.SplitServNGSTFeeResponse Implements PelnoVik.RS_Processing.IProcessingService.SplitServNGSTFee
            Return MyBase.Channel.SplitServNGSTFee(request)
        End Function
        
        ''' <summary>
        ''' iRec is ByRef: it is sent with its current value and replaced by the response's.
        ''' v_bPayment is a Boolean while v_iUTFlag is an Integer.
        ''' </summary>
        Public Sub SplitServNGSTFee(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByVal v_sPmtType As String, ByVal v_dtPayDate As Date, ByVal v_bPayment As Boolean, ByVal v_iUTFlag As Integer, ByRef iRec As Integer)
            Dim inValue As PelnoVik.RS_Processing.SplitServNGSTFeeRequest = New PelnoVik.RS_Processing.SplitServNGSTFeeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sPmtType = v_sPmtType
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_bPayment = v_bPayment
            inValue.v_iUTFlag = v_iUTFlag
            inValue.iRec = iRec
            Dim retVal As PelnoVik.RS_Processing.SplitServNGSTFeeResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).SplitServNGSTFee(inValue)
            ' iRec is replaced, not added to. If it went in as 4 and the response carries 6, it
            ' ends as 6. If the call throws, it stays 4.
            iRec = retVal.iRec
        End Sub
        
        ''' <summary>
        ''' This form returns the whole GenerateGAFTrnResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateGAFTrn(ByVal request As PelnoVik.RS_Processing.GenerateGAFTrnRequest) As PelnoVik.RS_Processing.GenerateGAFTrnResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateGAFTrn
            Return MyBase.Channel.GenerateGAFTrn(request)
        End Function
        
        ''' <summary>
        ''' v_SQL and v_GSTSQL are sent as given with the date, and nothing comes back.
        ''' </summary>
        Public Sub GenerateGAFTrn(ByVal v_SQL As String, ByVal v_bdtEnd As Date, ByVal v_GSTSQL As String)
            Dim inValue As PelnoVik.RS_Processing.GenerateGAFTrnRequest = New PelnoVik.RS_Processing.GenerateGAFTrnRequest()
            ' Both SQL strings are carried as plain text. This class does not build, check or
            ' escape them.
            inValue.v_SQL = v_SQL
            inValue.v_bdtEnd = v_bdtEnd
            inValue.v_GSTSQL = v_GSTSQL
            CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateGAFTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with the Boolean and r_sRemark.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateBloombergIntegrationUnits(ByVal request As PelnoVik.RS_Processing.GenerateBloombergIntegrationUnitsRequest) As PelnoVik.RS_Processing.GenerateBloombergIntegrationUnitsResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateBloombergIntegrationUnits
            Return MyBase.Channel.GenerateBloombergIntegrationUnits(request)
        End Function
        
        ''' <summary>
        ''' The Boolean result and r_sRemark come from the same response. r_sRemark's incoming text
        ''' is sent as well.
        ''' </summary>
        Public Function GenerateBloombergIntegrationUnits(ByVal v_dtHistDate As Date, ByRef r_sRemark As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.GenerateBloombergIntegrationUnitsRequest = New PelnoVik.RS_Processing.GenerateBloombergIntegrationUnitsRequest()
            inValue.v_dtHistDate = v_dtHistDate
            inValue.r_sRemark = r_sRemark
            Dim retVal As PelnoVik.RS_Processing.GenerateBloombergIntegrationUnitsResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateBloombergIntegrationUnits(inValue)
            r_sRemark = retVal.r_sRemark
            ' r_sRemark is written before the Boolean is returned, so the caller gets both from
            ' one reply or, if the call throws, neither.
            Return retVal.GenerateBloombergIntegrationUnitsResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with the Boolean and both strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateDistributionEqualisationtoMJ(ByVal request As PelnoVik.RS_Processing.GenerateDistributionEqualisationtoMJRequest) As PelnoVik.RS_Processing.GenerateDistributionEqualisationtoMJResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateDistributionEqualisationtoMJ
            Return MyBase.Channel.GenerateDistributionEqualisationtoMJ(request)
        End Function
        
        ''' <summary>
        ''' The Boolean result, r_sRemark and r_sErrMsg all come from one response. Both strings are
        ''' sent with their current text first.
        ''' </summary>
        Public Function GenerateDistributionEqualisationtoMJ(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundGrpCode As String, ByRef r_sRemark As String, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.GenerateDistributionEqualisationtoMJRequest = New PelnoVik.RS_Processing.GenerateDistributionEqualisationtoMJRequest()
            ' The date range and fund group are sent as given. Nothing here checks that the range
            ' is in order.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.r_sRemark = r_sRemark
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.GenerateDistributionEqualisationtoMJResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateDistributionEqualisationtoMJ(inValue)
            r_sRemark = retVal.r_sRemark
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.GenerateDistributionEqualisationtoMJResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with the Boolean and both strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TransferRealFX(ByVal request As PelnoVik.RS_Processing.TransferRealFXRequest) As PelnoVik.RS_Processing.TransferRealFXResponse Implements PelnoVik.RS_Processing.IProcessingService.TransferRealFX
            Return MyBase.Channel.TransferRealFX(request)
        End Function
        
        ''' <summary>
        ''' The Boolean result plus r_sMsg and r_sErrMsg all come from one response. A thrown call
        ''' changes neither string.
        ''' </summary>
        Public Function TransferRealFX(ByVal v_sFundCode As String, ByVal v_dtAccDate As Date, ByRef r_sMsg As String, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.TransferRealFXRequest = New PelnoVik.RS_Processing.TransferRealFXRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtAccDate = v_dtAccDate
            ' Both strings travel to the service with their current text before being replaced.
            inValue.r_sMsg = r_sMsg
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.TransferRealFXResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).TransferRealFX(inValue)
            r_sMsg = retVal.r_sMsg
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.TransferRealFXResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with r_sMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SodGenTranCsh(ByVal request As PelnoVik.RS_Processing.SodGenTranCshRequest) As PelnoVik.RS_Processing.SodGenTranCshResponse Implements PelnoVik.RS_Processing.IProcessingService.SodGenTranCsh
            Return MyBase.Channel.SodGenTranCsh(request)
        End Function
        
        ''' <summary>
        ''' Only r_sMesg comes back, replacing the text that was sent.
        ''' </summary>
        Public Sub SodGenTranCsh(ByVal v_iStkCycle As Integer, ByRef r_sMesg As String)
            Dim inValue As PelnoVik.RS_Processing.SodGenTranCshRequest = New PelnoVik.RS_Processing.SodGenTranCshRequest()
            ' v_iStkCycle is named differently from the v_iCycle used elsewhere. Named-argument
            ' calls must use this spelling.
            inValue.v_iStkCycle = v_iStkCycle
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_Processing.SodGenTranCshResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).SodGenTranCsh(inValue)
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole response, with the Boolean and v_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFPositionTrn(ByVal request As PelnoVik.RS_Processing.SaveUTFPositionTrnRequest) As PelnoVik.RS_Processing.SaveUTFPositionTrnResponse Implements PelnoVik.RS_Processing.IProcessingService.SaveUTFPositionTrn
            Return MyBase.Channel.SaveUTFPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' SaveUTFPositionTrn has 29 parameters, with two runs of seven adjacent Doubles, so a
        ''' shifted positional argument compiles. v_Delete is an Integer and comes first.
        ''' </summary>
        Public Function SaveUTFPositionTrn(ByVal v_Delete As Integer, ByVal v_qTrnCode As String, ByVal v_qEventTrxID As String, ByVal v_qFundCode As String, ByVal v_qStockCode As String, ByVal v_qCPCode As String, ByVal v_CustodianCode As String, ByVal v_UnitFaceValue As Double, ByVal v_TranPrice As Double, ByVal v_WSPrice As Double, ByVal v_WSProfit As Double, ByVal v_WSSettledValue As Double, ByVal v_SCGrossProceed As Double, ByVal v_SCNetProceed As Double, ByVal v_MarriedDeal As String, ByVal v_TradeDate As Date, ByVal v_PayDate As Date, ByVal v_AccDate As Date, ByVal v_BrokerageFee As Double, ByVal v_ClearingFee As Double, ByVal v_StampDuty As Double, ByVal v_OtherFee As Double, ByVal v_VAT As Double, ByVal v_GSTRevCharge As Double, ByVal v_CustodianFeeCC As Double, ByVal v_SettCurrency As String, ByVal v_ExchgRateSF As Double, ByVal v_Status As String, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_Processing.SaveUTFPositionTrnRequest = New PelnoVik.RS_Processing.SaveUTFPositionTrnRequest()
            ' v_Delete is an Integer, not a Boolean, so any value reaches the service.
            inValue.v_Delete = v_Delete
            inValue.v_qTrnCode = v_qTrnCode
            inValue.v_qEventTrxID = v_qEventTrxID
            inValue.v_qFundCode = v_qFundCode
            inValue.v_qStockCode = v_qStockCode
            inValue.v_qCPCode = v_qCPCode
            inValue.v_CustodianCode = v_CustodianCode
            inValue.v_UnitFaceValue = v_UnitFaceValue
            inValue.v_TranPrice = v_TranPrice
            inValue.v_WSPrice = v_WSPrice
            inValue.v_WSProfit = v_WSProfit
            inValue.v_WSSettledValue = v_WSSettledValue
            inValue.v_SCGrossProceed = v_SCGrossProceed
            inValue.v_SCNetProceed = v_SCNetProceed
            inValue.v_MarriedDeal = v_MarriedDeal
            ' v_TradeDate, v_PayDate and v_AccDate are three adjacent Dates, so swapping them
            ' compiles.
            inValue.v_TradeDate = v_TradeDate
            inValue.v_PayDate = v_PayDate
            inValue.v_AccDate = v_AccDate
            inValue.v_BrokerageFee = v_BrokerageFee
            inValue.v_ClearingFee = v_ClearingFee
            inValue.v_StampDuty = v_StampDuty
            inValue.v_OtherFee = v_OtherFee
            inValue.v_VAT = v_VAT
            inValue.v_GSTRevCharge = v_GSTRevCharge
            inValue.v_CustodianFeeCC = v_CustodianFeeCC
            inValue.v_SettCurrency = v_SettCurrency
            inValue.v_ExchgRateSF = v_ExchgRateSF
            inValue.v_Status = v_Status
            ' Although it carries the v_ prefix used elsewhere for inputs, v_sErrMsg is ByRef and
            ' is both sent and replaced.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.SaveUTFPositionTrnResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).SaveUTFPositionTrn(inValue)
            ' v_sErrMsg is replaced by the response's value whatever the Boolean result is.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.SaveUTFPositionTrnResult
        End Function
        
        ''' <summary>
        ''' This form returns the response with r_sErrMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollExchangeRate(ByVal request As PelnoVik.RS_Processing.RollExchangeRateRequest) As PelnoVik.RS_Processing.RollExchangeRateResponse Implements PelnoVik.RS_Processing.IProcessingService.RollExchangeRate
            Return MyBase.Channel.RollExchangeRate(request)
        End Function
        
        ''' <summary>
        ''' RollExchangeRate and RollExchange take the same three leading parameters, but only
        ''' RollExchangeRate reads an error string back.
        ''' </summary>
        Public Sub RollExchangeRate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByRef r_sErrMsg As String)
            Dim inValue As PelnoVik.RS_Processing.RollExchangeRateRequest = New PelnoVik.RS_Processing.RollExchangeRateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_Processing.RollExchangeRateResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollExchangeRate(inValue)
            ' r_sErrMsg is replaced from the response. Text the caller set before the call
            ' survives only if the call throws.
            r_sErrMsg = retVal.r_sErrMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollExchangeResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollExchange(ByVal request As PelnoVik.RS_Processing.RollExchangeRequest) As PelnoVik.RS_Processing.RollExchangeResponse Implements PelnoVik.RS_Processing.IProcessingService.RollExchange
            Return MyBase.Channel.RollExchange(request)
        End Function
        
        Public Sub RollExchange(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String)
            Dim inValue As PelnoVik.RS_Processing.RollExchangeRequest = New PelnoVik.RS_Processing.RollExchangeRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            ' RollExchange reads nothing back. A caller switching from RollExchangeRate loses the
            ' error string and sees failures only as exceptions.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollExchange(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole GenerateSBLBillingArchiveMstResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateSBLBillingArchiveMst(ByVal request As PelnoVik.RS_Processing.GenerateSBLBillingArchiveMstRequest) As PelnoVik.RS_Processing.GenerateSBLBillingArchiveMstResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateSBLBillingArchiveMst
            Return MyBase.Channel.GenerateSBLBillingArchiveMst(request)
        End Function
        
        ''' <summary>
        ''' v_dtAccDate, v_dtSettDate and v_dtBillDate are adjacent Dates, so swapping them
        ''' compiles. Nothing is returned.
        ''' </summary>
        Public Sub GenerateSBLBillingArchiveMst(ByVal v_sStockcode As String, ByVal v_sAgentCode As String, ByVal v_dtAccDate As Date, ByVal v_dtSettDate As Date, ByVal v_dtBillDate As Date, ByVal v_sRemarks As String)
            Dim inValue As PelnoVik.RS_Processing.GenerateSBLBillingArchiveMstRequest = New PelnoVik.RS_Processing.GenerateSBLBillingArchiveMstRequest()
            ' v_sStockcode and v_sAgentCode are adjacent Strings, so swapping them compiles as
            ' well. The stock parameter is spelled with a lowercase c.
            inValue.v_sStockcode = v_sStockcode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettDate = v_dtSettDate
            inValue.v_dtBillDate = v_dtBillDate
            inValue.v_sRemarks = v_sRemarks
            CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateSBLBillingArchiveMst(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollEQTExpensesResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollEQTExpenses(ByVal request As PelnoVik.RS_Processing.RollEQTExpensesRequest) As PelnoVik.RS_Processing.RollEQTExpensesResponse Implements PelnoVik.RS_Processing.IProcessingService.RollEQTExpenses
            Return MyBase.Channel.RollEQTExpenses(request)
        End Function
        
        ''' <summary>
        ''' v_iExpFlag and v_iGSTExpFlag are both Integers and adjacent. Nothing is returned.
        ''' </summary>
        Public Sub RollEQTExpenses(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_iExpFlag As Integer, ByVal v_iGSTExpFlag As Integer)
            Dim inValue As PelnoVik.RS_Processing.RollEQTExpensesRequest = New PelnoVik.RS_Processing.RollEQTExpensesRequest()
            ' Nothing here checks that the start date is on or before the end date.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iExpFlag = v_iExpFlag
            inValue.v_iGSTExpFlag = v_iGSTExpFlag
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollEQTExpenses(inValue)
        End Sub
        
        ''' <summary>
        ''' The contract operation takes ValueDate and bClearFlag as plain parameters, so this
        ''' single member implements the interface and calls the channel directly with them. Nothing
        ''' is returned.
        ''' </summary>
        Public Sub GenerateRadarAudit(ByVal ValueDate As Date, ByVal bClearFlag As Boolean) Implements PelnoVik.RS_Processing.IProcessingService.GenerateRadarAudit
            ' ValueDate and bClearFlag go straight to the channel as ordinary parameters. Because
            ' there is no request object, there is no Advanced-hidden pair for this operation.
            MyBase.Channel.GenerateRadarAudit(ValueDate, bClearFlag)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole GenerateBndCouponResponse, which is the only way to see any
        ''' text the service puts in it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateBndCoupon(ByVal request As PelnoVik.RS_Processing.GenerateBndCouponRequest) As PelnoVik.RS_Processing.GenerateBndCouponResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateBndCoupon
            Return MyBase.Channel.GenerateBndCoupon(request)
        End Function
        
        ''' <summary>
        ''' Every parameter is ByVal and the response is discarded, so no message text comes back to
        ''' the caller from this overload. Completion shows only as the absence of an exception.
        ''' </summary>
        Public Sub GenerateBndCoupon(ByVal v_iCycle As Integer, ByVal r_sMsg As String, ByVal r_sErrMsg As String, ByVal v_dtNCDDate As Date, ByVal v_sStock As String, ByVal ov_sFund As String)
            Dim inValue As PelnoVik.RS_Processing.GenerateBndCouponRequest = New PelnoVik.RS_Processing.GenerateBndCouponRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sMsg = r_sMsg
            inValue.r_sErrMsg = r_sErrMsg
            inValue.v_dtNCDDate = v_dtNCDDate
            inValue.v_sStock = v_sStock
            ' ov_sFund comes after v_sStock, the reverse of the fund-then-stock order most methods
            ' here use. GenerateBndMaturity follows the same stock-then-fund order.
            inValue.ov_sFund = ov_sFund
            CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateBndCoupon(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole FRXEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FRXEvent(ByVal request As PelnoVik.RS_Processing.FRXEventRequest) As PelnoVik.RS_Processing.FRXEventResponse Implements PelnoVik.RS_Processing.IProcessingService.FRXEvent
            Return MyBase.Channel.FRXEvent(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal. Four currency Strings sit in a row, so swapping them compiles.
        ''' v_dWSExchangeRate is a Double.
        ''' </summary>
        Public Sub FRXEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sBuyCurrCode As String, ByVal v_sSellCurrCode As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_dWSExchangeRate As Double, ByVal v_sStockCode As String, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)
            Dim inValue As PelnoVik.RS_Processing.FRXEventRequest = New PelnoVik.RS_Processing.FRXEventRequest()
            inValue.v_DT = v_DT
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradeDate = v_dtTradeDate
            ' Trade and settle dates are adjacent Dates. Nothing here checks that settlement
            ' follows the trade.
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sBuyCurrCode = v_sBuyCurrCode
            inValue.v_sSellCurrCode = v_sSellCurrCode
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_sFI = v_sFI
            ' The exchange rate is a Double, so a rate of 0 goes out as a real zero, with no
            ' separate way to say that no rate applies.
            inValue.v_dWSExchangeRate = v_dWSExchangeRate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bEdit = v_bEdit
            CType(Me,PelnoVik.RS_Processing.IProcessingService).FRXEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole FRXEventMIDENOResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FRXEventMIDENO(ByVal request As PelnoVik.RS_Processing.FRXEventMIDENORequest) As PelnoVik.RS_Processing.FRXEventMIDENOResponse Implements PelnoVik.RS_Processing.IProcessingService.FRXEventMIDENO
            Return MyBase.Channel.FRXEventMIDENO(request)
        End Function
        
        ''' <summary>
        ''' This overload takes the parameters of FRXEvent, minus the transaction code, the buy and
        ''' sell currency codes and the exchange rate.
        ''' </summary>
        Public Sub FRXEventMIDENO(ByVal v_DT As System.Data.DataTable, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_sCurrencyPair As String, ByVal v_sSettleCurr As String, ByVal v_sFI As String, ByVal v_sStockCode As String, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)
            Dim inValue As PelnoVik.RS_Processing.FRXEventMIDENORequest = New PelnoVik.RS_Processing.FRXEventMIDENORequest()
            inValue.v_DT = v_DT
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_sCurrencyPair = v_sCurrencyPair
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_sFI = v_sFI
            inValue.v_sStockCode = v_sStockCode
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bEdit = v_bEdit
            CType(Me,PelnoVik.RS_Processing.IProcessingService).FRXEventMIDENO(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole FRXBatchUploadResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FRXBatchUpload(ByVal request As PelnoVik.RS_Processing.FRXBatchUploadRequest) As PelnoVik.RS_Processing.FRXBatchUploadResponse Implements PelnoVik.RS_Processing.IProcessingService.FRXBatchUpload
            Return MyBase.Channel.FRXBatchUpload(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal, so updates the service makes to the rows do not return. Nothing is
        ''' returned.
        ''' </summary>
        Public Sub FRXBatchUpload(ByVal v_DT As System.Data.DataTable, ByVal v_bAutoSettle As Boolean, ByVal v_bEdit As Boolean)
            Dim inValue As PelnoVik.RS_Processing.FRXBatchUploadRequest = New PelnoVik.RS_Processing.FRXBatchUploadRequest()
            inValue.v_DT = v_DT
            ' v_bAutoSettle and v_bEdit are adjacent Booleans, so swapping them compiles. The same
            ' pair closes FRXEvent and FRXEventMIDENO.
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bEdit = v_bEdit
            CType(Me,PelnoVik.RS_Processing.IProcessingService).FRXBatchUpload(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole CSHReDiminutionResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CSHReDiminution(ByVal request As PelnoVik.RS_Processing.CSHReDiminutionRequest) As PelnoVik.RS_Processing.CSHReDiminutionResponse Implements PelnoVik.RS_Processing.IProcessingService.CSHReDiminution
            Return MyBase.Channel.CSHReDiminution(request)
        End Function
        
        ''' <summary>
        ''' CSHReDiminution, BondReDiminution and BidRevaluation return nothing, so unlike the other
        ''' revaluation calls they carry no warning text back.
        ''' </summary>
        Public Sub CSHReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.CSHReDiminutionRequest = New PelnoVik.RS_Processing.CSHReDiminutionRequest()
            ' v_intValuationType is an Integer code passed as given. The same cycle-and-type pair
            ' leads every revaluation and rediminution method in this class.
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            CType(Me,PelnoVik.RS_Processing.IProcessingService).CSHReDiminution(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole BondReDiminutionResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondReDiminution(ByVal request As PelnoVik.RS_Processing.BondReDiminutionRequest) As PelnoVik.RS_Processing.BondReDiminutionResponse Implements PelnoVik.RS_Processing.IProcessingService.BondReDiminution
            Return MyBase.Channel.BondReDiminution(request)
        End Function
        
        Public Sub BondReDiminution(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal o_strFundCode As String, ByVal o_strStockCode As String, ByVal o_bReCalcInt As Boolean)
            Dim inValue As PelnoVik.RS_Processing.BondReDiminutionRequest = New PelnoVik.RS_Processing.BondReDiminutionRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            ' o_bReCalcInt is the only field BondReDiminution adds over CSHReDiminution.
            inValue.o_bReCalcInt = o_bReCalcInt
            CType(Me,PelnoVik.RS_Processing.IProcessingService).BondReDiminution(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole BidRevaluationResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BidRevaluation(ByVal request As PelnoVik.RS_Processing.BidRevaluationRequest) As PelnoVik.RS_Processing.BidRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.BidRevaluation
            Return MyBase.Channel.BidRevaluation(request)
        End Function
        
        Public Sub BidRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.BidRevaluationRequest = New PelnoVik.RS_Processing.BidRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            CType(Me,PelnoVik.RS_Processing.IProcessingService).BidRevaluation(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with both totals.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettlementTrnbyTrnID(ByVal request As PelnoVik.RS_Processing.UpdateSettlementTrnbyTrnIDRequest) As PelnoVik.RS_Processing.UpdateSettlementTrnbyTrnIDResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateSettlementTrnbyTrnID
            Return MyBase.Channel.UpdateSettlementTrnbyTrnID(request)
        End Function
        
        ''' <summary>
        ''' v_sTrnArr is serialized whole, and a Nothing array is sent as null. r_iSettTotal and
        ''' r_iFailedTotal are sent and then replaced. For example, both might start at 0 and come
        ''' back as 8 and 2.
        ''' </summary>
        Public Sub UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String, ByRef r_iSettTotal As Integer, ByRef r_iFailedTotal As Integer)
            Dim inValue As PelnoVik.RS_Processing.UpdateSettlementTrnbyTrnIDRequest = New PelnoVik.RS_Processing.UpdateSettlementTrnbyTrnIDRequest()
            ' The array reference is placed in the request as passed. Changing its elements before
            ' the call below changes what is sent.
            inValue.v_sTrnArr = v_sTrnArr
            inValue.v_bBackDated = v_bBackDated
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sPayRef = v_sPayRef
            inValue.v_sRemarks = v_sRemarks
            inValue.r_iSettTotal = r_iSettTotal
            inValue.r_iFailedTotal = r_iFailedTotal
            Dim retVal As PelnoVik.RS_Processing.UpdateSettlementTrnbyTrnIDResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateSettlementTrnbyTrnID(inValue)
            ' The totals are overwritten, not added to. Nothing here compares their sum with the
            ' number of IDs in v_sTrnArr.
            r_iSettTotal = retVal.r_iSettTotal
            r_iFailedTotal = retVal.r_iFailedTotal
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollSBL(ByVal request As PelnoVik.RS_Processing.RollSBLRequest) As PelnoVik.RS_Processing.RollSBLResponse Implements PelnoVik.RS_Processing.IProcessingService.RollSBL
            Return MyBase.Channel.RollSBL(request)
        End Function
        
        ''' <summary>
        ''' v_bShowMsg travels to the service, and r_sWarningMsg is replaced from the response.
        ''' </summary>
        Public Sub RollSBL(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_bShowMsg As Boolean, ByRef r_sWarningMsg As String)
            Dim inValue As PelnoVik.RS_Processing.RollSBLRequest = New PelnoVik.RS_Processing.RollSBLRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' v_bShowMsg is only sent. Whatever it asks the service to do, the warning text still
            ' comes back only through r_sWarningMsg.
            inValue.v_bShowMsg = v_bShowMsg
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As PelnoVik.RS_Processing.RollSBLResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollSBL(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UploadAllTypeCashBatchUploadResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadAllTypeCashBatchUpload(ByVal request As PelnoVik.RS_Processing.UploadAllTypeCashBatchUploadRequest) As PelnoVik.RS_Processing.UploadAllTypeCashBatchUploadResponse Implements PelnoVik.RS_Processing.IProcessingService.UploadAllTypeCashBatchUpload
            Return MyBase.Channel.UploadAllTypeCashBatchUpload(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal. casePlacement and b_SkipRoll are sent as given, and nothing is returned.
        ''' </summary>
        Public Sub UploadAllTypeCashBatchUpload(ByVal v_DT As System.Data.DataTable, ByVal casePlacement As String, Optional ByVal b_SkipRoll As Boolean = False)
            Dim inValue As PelnoVik.RS_Processing.UploadAllTypeCashBatchUploadRequest = New PelnoVik.RS_Processing.UploadAllTypeCashBatchUploadRequest()
            inValue.v_DT = v_DT
            inValue.casePlacement = casePlacement
            ' When b_SkipRoll is left out, the Optional default False is sent. UploadAMLTOMS has
            ' no such default, so its flag must always be passed.
            inValue.b_SkipRoll = b_SkipRoll
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UploadAllTypeCashBatchUpload(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UploadAMLTOMSResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadAMLTOMS(ByVal request As PelnoVik.RS_Processing.UploadAMLTOMSRequest) As PelnoVik.RS_Processing.UploadAMLTOMSResponse Implements PelnoVik.RS_Processing.IProcessingService.UploadAMLTOMS
            Return MyBase.Channel.UploadAMLTOMS(request)
        End Function
        
        Public Sub UploadAMLTOMS(ByVal v_DT As System.Data.DataTable, ByVal b_SkipRoll As Boolean)
            Dim inValue As PelnoVik.RS_Processing.UploadAMLTOMSRequest = New PelnoVik.RS_Processing.UploadAMLTOMSRequest()
            inValue.v_DT = v_DT
            inValue.b_SkipRoll = b_SkipRoll
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UploadAMLTOMS(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns all three tables, the error text and the counts in one response
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NorrotorCashPlacementProcessing(ByVal request As PelnoVik.RS_Processing.NorrotorCashPlacementProcessingRequest) As PelnoVik.RS_Processing.NorrotorCashPlacementProcessingResponse Implements PelnoVik.RS_Processing.IProcessingService.NorrotorCashPlacementProcessing
            Return MyBase.Channel.NorrotorCashPlacementProcessing(request)
        End Function
        
        ''' <summary>
        ''' Every parameter is ByRef. The three tables and the error text are sent and then
        ''' replaced. The three done counters are sent with their current values and replaced by the
        ''' response's counts. For example, if numDonePlacement goes in as 2 and the response
        ''' carries 5, it ends as 5, not 7. A thrown call leaves all seven untouched.
        ''' </summary>
        Public Sub NorrotorCashPlacementProcessing(ByRef v_DT As System.Data.DataTable, ByRef v_sDTSettle As System.Data.DataTable, ByRef v_sDTForeign As System.Data.DataTable, ByRef v_sErrMsg As String, ByRef numDonePlacement As Integer, ByRef numDoneSettle As Integer, ByRef numDoneForeign As Integer)
            Dim inValue As PelnoVik.RS_Processing.NorrotorCashPlacementProcessingRequest = New PelnoVik.RS_Processing.NorrotorCashPlacementProcessingRequest()
            inValue.v_DT = v_DT
            inValue.v_sDTSettle = v_sDTSettle
            inValue.v_sDTForeign = v_sDTForeign
            ' The error text and counters the caller holds are sent along with the tables, so
            ' values reused from an earlier run reach the service.
            inValue.v_sErrMsg = v_sErrMsg
            inValue.numDonePlacement = numDonePlacement
            inValue.numDoneSettle = numDoneSettle
            inValue.numDoneForeign = numDoneForeign
            Dim retVal As PelnoVik.RS_Processing.NorrotorCashPlacementProcessingResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).NorrotorCashPlacementProcessing(inValue)
            ' From here on, v_DT names the table deserialized from the response, not the object
            ' the caller passed in. A grid or other variable still bound to the old table keeps
            ' seeing its state from before the call. The service's changes reach the caller only
            ' through the rebound variable. The same holds for v_sDTSettle and v_sDTForeign on the
            ' next two lines.
            v_DT = retVal.v_DT
            v_sDTSettle = retVal.v_sDTSettle
            v_sDTForeign = retVal.v_sDTForeign
            v_sErrMsg = retVal.v_sErrMsg
            ' Each counter comes from its own response field. Nothing here checks the counts
            ' against the number of rows in the matching table.
            numDonePlacement = retVal.numDonePlacement
            numDoneSettle = retVal.numDoneSettle
            numDoneForeign = retVal.numDoneForeign
        End Sub
        
        ''' <summary>
        ''' This form returns the response with the table, the error text and the count.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NorrotorCashMaturityProcessing(ByVal request As PelnoVik.RS_Processing.NorrotorCashMaturityProcessingRequest) As PelnoVik.RS_Processing.NorrotorCashMaturityProcessingResponse Implements PelnoVik.RS_Processing.IProcessingService.NorrotorCashMaturityProcessing
            Return MyBase.Channel.NorrotorCashMaturityProcessing(request)
        End Function
        
        ''' <summary>
        ''' All three parameters are ByRef. The table, the error text and the done count are all
        ''' sent and then replaced from the response.
        ''' </summary>
        Public Sub NorrotorCashMaturityProcessing(ByRef v_DT As System.Data.DataTable, ByRef v_sErrMsg As String, ByRef numDone As Integer)
            Dim inValue As PelnoVik.RS_Processing.NorrotorCashMaturityProcessingRequest = New PelnoVik.RS_Processing.NorrotorCashMaturityProcessingRequest()
            inValue.v_DT = v_DT
            inValue.v_sErrMsg = v_sErrMsg
            inValue.numDone = numDone
            Dim retVal As PelnoVik.RS_Processing.NorrotorCashMaturityProcessingResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).NorrotorCashMaturityProcessing(inValue)
            ' From here on, v_DT names the table from the response. Other references to the table
            ' passed in keep its state from before the call.
            v_DT = retVal.v_DT
            v_sErrMsg = retVal.v_sErrMsg
            ' numDone is replaced, not accumulated. A count of 3 sent in and 5 returned ends as 5.
            numDone = retVal.numDone
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UpliftMMResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpliftMM(ByVal request As PelnoVik.RS_Processing.UpliftMMRequest) As PelnoVik.RS_Processing.UpliftMMResponse Implements PelnoVik.RS_Processing.IProcessingService.UpliftMM
            Return MyBase.Channel.UpliftMM(request)
        End Function
        
        ''' <summary>
        ''' UpliftMM has 27 parameters, including five adjacent Dates from v_dtTradeDate to
        ''' v_dtAccDate, so swapped dates compile. v_sTransfer is a Boolean. The response is
        ''' discarded.
        ''' </summary>
        Public Sub UpliftMM(ByVal v_sUpliftCshID As String, ByVal v_dbRate As Double, ByVal v_sTransfer As Boolean, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurrency As String, ByVal v_dExchangeRateSF As Double, ByVal v_dFaceValue As Double, ByVal v_dCostSC As Double, ByVal v_dCostFC As Double, ByVal v_dGrossProceed As Double, ByVal v_dNetProceed As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAccNo As String, ByVal v_dMstCostFC As Double, ByVal v_sRemarks As String, ByVal v_dIntReceive As Double, ByVal v_sParcelID As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sKeyInBy As String)
            Dim inValue As PelnoVik.RS_Processing.UpliftMMRequest = New PelnoVik.RS_Processing.UpliftMMRequest()
            inValue.v_sUpliftCshID = v_sUpliftCshID
            ' v_dbRate is a Double between the ID and v_sTransfer. Despite its s prefix,
            ' v_sTransfer takes True or False, so a String argument fails to compile.
            inValue.v_dbRate = v_dbRate
            inValue.v_sTransfer = v_sTransfer
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurrency = v_sSettCurrency
            ' v_dExchangeRateSF through v_dNetProceed are six Doubles in a row, so a shifted
            ' amount compiles and is sent.
            inValue.v_dExchangeRateSF = v_dExchangeRateSF
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dCostSC = v_dCostSC
            inValue.v_dCostFC = v_dCostFC
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sSourceBankAccNo = v_sSourceBankAccNo
            inValue.v_dMstCostFC = v_dMstCostFC
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dIntReceive = v_dIntReceive
            inValue.v_sParcelID = v_sParcelID
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sKeyInBy = v_sKeyInBy
            ' The response is discarded. A timeout here does not show whether the uplift was
            ' recorded.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UpliftMM(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function MMBatchUplift(ByVal request As PelnoVik.RS_Processing.MMBatchUpliftRequest) As PelnoVik.RS_Processing.MMBatchUpliftResponse Implements PelnoVik.RS_Processing.IProcessingService.MMBatchUplift
            Return MyBase.Channel.MMBatchUplift(request)
        End Function
        
        ''' <summary>
        ''' Only v_DT is ByRef. It is sent and then replaced by the response's table, while the
        ''' date, flag and remarks are only sent.
        ''' </summary>
        Public Sub MMBatchUplift(ByRef v_DT As System.Data.DataTable, ByVal v_UpliftDate As Date, ByVal v_InterestReceive As Boolean, ByVal v_sRemarks As String)
            Dim inValue As PelnoVik.RS_Processing.MMBatchUpliftRequest = New PelnoVik.RS_Processing.MMBatchUpliftRequest()
            inValue.v_DT = v_DT
            ' The uplift date, interest flag and remarks are only sent. Only the table is rebound
            ' after the call.
            inValue.v_UpliftDate = v_UpliftDate
            inValue.v_InterestReceive = v_InterestReceive
            inValue.v_sRemarks = v_sRemarks
            Dim retVal As PelnoVik.RS_Processing.MMBatchUpliftResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).MMBatchUplift(inValue)
            ' Other references to the table passed in do not see the service's changes; only the
            ' rebound variable does.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UpdateInvestmentTypeResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateInvestmentType(ByVal request As PelnoVik.RS_Processing.UpdateInvestmentTypeRequest) As PelnoVik.RS_Processing.UpdateInvestmentTypeResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateInvestmentType
            Return MyBase.Channel.UpdateInvestmentType(request)
        End Function
        
        ''' <summary>
        ''' v_sInvType and v_sCurrentInvType are adjacent Strings, so swapping them compiles.
        ''' Nothing is returned.
        ''' </summary>
        Public Sub UpdateInvestmentType(ByVal v_sMasterID As String, ByVal v_dtAccDate As Date, ByVal v_sInvType As String, ByVal v_sCurrentInvType As String)
            Dim inValue As PelnoVik.RS_Processing.UpdateInvestmentTypeRequest = New PelnoVik.RS_Processing.UpdateInvestmentTypeRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sInvType = v_sInvType
            inValue.v_sCurrentInvType = v_sCurrentInvType
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateInvestmentType(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole UpdateBndLCDNCDResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBndLCDNCD(ByVal request As PelnoVik.RS_Processing.UpdateBndLCDNCDRequest) As PelnoVik.RS_Processing.UpdateBndLCDNCDResponse Implements PelnoVik.RS_Processing.IProcessingService.UpdateBndLCDNCD
            Return MyBase.Channel.UpdateBndLCDNCD(request)
        End Function
        
        ''' <summary>
        ''' v_dtChgLCD, v_dtChgNCD, v_dtRevDate and v_dtBackDated are four adjacent Dates, so
        ''' swapped dates compile. Nothing is returned.
        ''' </summary>
        Public Sub UpdateBndLCDNCD(ByVal v_sStock As String, ByVal v_dtChgLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_dtRevDate As Date, ByVal v_dtBackDated As Date, ByVal v_bReverseFlag As Boolean)
            Dim inValue As PelnoVik.RS_Processing.UpdateBndLCDNCDRequest = New PelnoVik.RS_Processing.UpdateBndLCDNCDRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtChgLCD = v_dtChgLCD
            inValue.v_dtChgNCD = v_dtChgNCD
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_dtBackDated = v_dtBackDated
            ' v_bReverseFlag is sent with all four dates whatever its value, so the service always
            ' receives every date field.
            inValue.v_bReverseFlag = v_bReverseFlag
            CType(Me,PelnoVik.RS_Processing.IProcessingService).UpdateBndLCDNCD(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_strWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SblRevaluation(ByVal request As PelnoVik.RS_Processing.SblRevaluationRequest) As PelnoVik.RS_Processing.SblRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.SblRevaluation
            Return MyBase.Channel.SblRevaluation(request)
        End Function
        
        ''' <summary>
        ''' r_strWarningMsg comes fifth, before the fund and stock codes. Its text is sent and then
        ''' replaced.
        ''' </summary>
        Public Sub SblRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.SblRevaluationRequest = New PelnoVik.RS_Processing.SblRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_strWarningMsg = r_strWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.SblRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).SblRevaluation(inValue)
            ' The warning text is replaced from the response. A thrown call leaves the caller's
            ' text as it was.
            r_strWarningMsg = retVal.r_strWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole SaveIRSTrnResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveIRSTrn(ByVal request As PelnoVik.RS_Processing.SaveIRSTrnRequest) As PelnoVik.RS_Processing.SaveIRSTrnResponse Implements PelnoVik.RS_Processing.IProcessingService.SaveIRSTrn
            Return MyBase.Channel.SaveIRSTrn(request)
        End Function
        
        ''' <summary>
        ''' SaveIRSTrn has 30 parameters, including nine adjacent Dates and runs of Doubles, so a
        ''' shifted positional argument compiles. v_DT is ByVal, and nothing is returned.
        ''' </summary>
        Public Sub SaveIRSTrn(ByVal v_DT As System.Data.DataTable, ByVal v_sIRSType As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtPayDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCurr As String, ByVal v_dWSCoupon As Double, ByVal v_iExcelBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sFloatIndex As String, ByVal v_dFloatRate As Double, ByVal v_dLCDFloatRate As Double, ByVal v_sRemarks As String, ByVal v_sValCode As String, ByVal v_dCCoRate As Double, ByVal v_dCSwapRate As Double, ByVal v_dCLCDCoRate As Double, ByVal v_dCLCDSwapRate As Double, ByVal v_sCCoFloatIndex As String, ByVal v_sCSwapFloatIndex As String, ByVal v_bIntInAdv As Boolean, ByVal ov_sEventTrxID As String)
            Dim inValue As PelnoVik.RS_Processing.SaveIRSTrnRequest = New PelnoVik.RS_Processing.SaveIRSTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_sIRSType = v_sIRSType
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCurr = v_sSettCurr
            inValue.v_dWSCoupon = v_dWSCoupon
            ' v_iExcelBasis and v_iFrequency are adjacent Integers, so swapping them compiles.
            inValue.v_iExcelBasis = v_iExcelBasis
            inValue.v_iFrequency = v_iFrequency
            inValue.v_sFloatIndex = v_sFloatIndex
            inValue.v_dFloatRate = v_dFloatRate
            inValue.v_dLCDFloatRate = v_dLCDFloatRate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sValCode = v_sValCode
            ' v_dCCoRate, v_dCSwapRate, v_dCLCDCoRate and v_dCLCDSwapRate are four Doubles in a
            ' row, and the two float index strings follow them.
            inValue.v_dCCoRate = v_dCCoRate
            inValue.v_dCSwapRate = v_dCSwapRate
            inValue.v_dCLCDCoRate = v_dCLCDCoRate
            inValue.v_dCLCDSwapRate = v_dCLCDSwapRate
            inValue.v_sCCoFloatIndex = v_sCCoFloatIndex
            inValue.v_sCSwapFloatIndex = v_sCSwapFloatIndex
            inValue.v_bIntInAdv = v_bIntInAdv
            ' ov_sEventTrxID is only sent. This overload hands no ID back to the caller.
            inValue.ov_sEventTrxID = ov_sEventTrxID
            CType(Me,PelnoVik.RS_Processing.IProcessingService).SaveIRSTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' The request-object member has a prefixed name, so on the class the name SaveCashTransfer
        ''' refers only to the DataTable overload below. The interface operation SaveCashTransfer is
        ''' reached either by this prefixed name or through IProcessingService, which is how the
        ''' overload below calls it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IProcessingService_SaveCashTransfer(ByVal request As PelnoVik.RS_Processing.SaveCashTransferRequest) As PelnoVik.RS_Processing.SaveCashTransferResponse Implements PelnoVik.RS_Processing.IProcessingService.SaveCashTransfer
            ' The Implements clause, not the method name, ties this member to the contract, so the
            ' service still receives the operation under the interface's SaveCashTransfer.
            Return MyBase.Channel.SaveCashTransfer(request)
        End Function
        
        ''' <summary>
        ''' Because the request form has a different name, SaveCashTransfer(Nothing) binds to this
        ''' DataTable overload without ambiguity.
        ''' </summary>
        Public Sub SaveCashTransfer(ByVal v_DT As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_Processing.SaveCashTransferRequest = New PelnoVik.RS_Processing.SaveCashTransferRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_Processing.IProcessingService).SaveCashTransfer(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollIRS(ByVal request As PelnoVik.RS_Processing.RollIRSRequest) As PelnoVik.RS_Processing.RollIRSResponse Implements PelnoVik.RS_Processing.IProcessingService.RollIRS
            Return MyBase.Channel.RollIRS(request)
        End Function
        
        ''' <summary>
        ''' RollIRS, RollFWD and RollDerivative take r_sWarningMsg second, right after the date.
        ''' RollLNK, RollEQT, RollCSHNew and RollUTF take it after the fund and stock codes. Calls
        ''' copied between them need reordering.
        ''' </summary>
        Public Sub RollIRS(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sMasterID As String)
            Dim inValue As PelnoVik.RS_Processing.RollIRSRequest = New PelnoVik.RS_Processing.RollIRSRequest()
            inValue.v_dtDate = v_dtDate
            inValue.r_sWarningMsg = r_sWarningMsg
            ' The three ov_ codes are adjacent Strings, so swapping fund, stock and master ID
            ' compiles.
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sMasterID = ov_sMasterID
            Dim retVal As PelnoVik.RS_Processing.RollIRSResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollIRS(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollLNK(ByVal request As PelnoVik.RS_Processing.RollLNKRequest) As PelnoVik.RS_Processing.RollLNKResponse Implements PelnoVik.RS_Processing.IProcessingService.RollLNK
            Return MyBase.Channel.RollLNK(request)
        End Function
        
        Public Sub RollLNK(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String)
            Dim inValue As PelnoVik.RS_Processing.RollLNKRequest = New PelnoVik.RS_Processing.RollLNKRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As PelnoVik.RS_Processing.RollLNKResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollLNK(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollFWD(ByVal request As PelnoVik.RS_Processing.RollFWDRequest) As PelnoVik.RS_Processing.RollFWDResponse Implements PelnoVik.RS_Processing.IProcessingService.RollFWD
            Return MyBase.Channel.RollFWD(request)
        End Function
        
        Public Sub RollFWD(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sMasterID As String)
            Dim inValue As PelnoVik.RS_Processing.RollFWDRequest = New PelnoVik.RS_Processing.RollFWDRequest()
            inValue.v_dtDate = v_dtDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sMasterID = ov_sMasterID
            Dim retVal As PelnoVik.RS_Processing.RollFWDResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollFWD(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollEQT(ByVal request As PelnoVik.RS_Processing.RollEQTRequest) As PelnoVik.RS_Processing.RollEQTResponse Implements PelnoVik.RS_Processing.IProcessingService.RollEQT
            Return MyBase.Channel.RollEQT(request)
        End Function
        
        ''' <summary>
        ''' v_dWithCostChange is a Boolean. r_sWarningMsg comes last and is replaced from the
        ''' response.
        ''' </summary>
        Public Sub RollEQT(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dWithCostChange As Boolean, ByRef r_sWarningMsg As String)
            Dim inValue As PelnoVik.RS_Processing.RollEQTRequest = New PelnoVik.RS_Processing.RollEQTRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' Despite the d prefix, v_dWithCostChange takes a Boolean, so passing a Double fails
            ' to compile under Option Strict On.
            inValue.v_dWithCostChange = v_dWithCostChange
            inValue.r_sWarningMsg = r_sWarningMsg
            Dim retVal As PelnoVik.RS_Processing.RollEQTResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollEQT(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollDerivative(ByVal request As PelnoVik.RS_Processing.RollDerivativeRequest) As PelnoVik.RS_Processing.RollDerivativeResponse Implements PelnoVik.RS_Processing.IProcessingService.RollDerivative
            Return MyBase.Channel.RollDerivative(request)
        End Function
        
        Public Sub RollDerivative(ByVal v_dtDate As Date, ByRef r_sWarningMsg As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String)
            Dim inValue As PelnoVik.RS_Processing.RollDerivativeRequest = New PelnoVik.RS_Processing.RollDerivativeRequest()
            inValue.v_dtDate = v_dtDate
            inValue.r_sWarningMsg = r_sWarningMsg
            ' RollDerivative's fund, stock and master ID use v_ names, while RollIRS and RollFWD
            ' use ov_ names. Named-argument calls copied between them need renaming.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As PelnoVik.RS_Processing.RollDerivativeResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollDerivative(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollCSHNew(ByVal request As PelnoVik.RS_Processing.RollCSHNewRequest) As PelnoVik.RS_Processing.RollCSHNewResponse Implements PelnoVik.RS_Processing.IProcessingService.RollCSHNew
            Return MyBase.Channel.RollCSHNew(request)
        End Function
        
        Public Sub RollCSHNew(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, ByVal v_bSkipVal As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollCSHNewRequest = New PelnoVik.RS_Processing.RollCSHNewRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.r_sWarningMsg = r_sWarningMsg
            ' v_bSkipVal comes last, after the ByRef warning text. RollUTF spells the same
            ' position ov_bSkipVal.
            inValue.v_bSkipVal = v_bSkipVal
            Dim retVal As PelnoVik.RS_Processing.RollCSHNewResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollCSHNew(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollCashTranResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollCashTran(ByVal request As PelnoVik.RS_Processing.RollCashTranRequest) As PelnoVik.RS_Processing.RollCashTranResponse Implements PelnoVik.RS_Processing.IProcessingService.RollCashTran
            Return MyBase.Channel.RollCashTran(request)
        End Function
        
        ''' <summary>
        ''' startDate is Nullable(Of Date), so passing Nothing sends the field as null. The plain
        ''' Date parameters elsewhere in this class behave differently: there Nothing becomes
        ''' DateTime.MinValue and is sent as that value.
        ''' </summary>
        Public Sub RollCashTran(ByVal v_TranID As String, ByVal fundCode As String, ByVal startDate As System.Nullable(Of Date))
            Dim inValue As PelnoVik.RS_Processing.RollCashTranRequest = New PelnoVik.RS_Processing.RollCashTranRequest()
            inValue.v_TranID = v_TranID
            inValue.fundCode = fundCode
            ' A Date argument widens to Nullable(Of Date) without a cast, so both a plain Date and
            ' Nothing compile here under Option Strict On.
            inValue.startDate = startDate
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollCashTran(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollBondService(ByVal request As PelnoVik.RS_Processing.RollBondServiceRequest) As PelnoVik.RS_Processing.RollBondServiceResponse Implements PelnoVik.RS_Processing.IProcessingService.RollBondService
            Return MyBase.Channel.RollBondService(request)
        End Function
        
        ''' <summary>
        ''' r_sWarningMsg comes second, as in RollIRS. ov_bSkipVal comes last.
        ''' </summary>
        Public Sub RollBondService(ByVal v_dtStartDate As Date, ByRef r_sWarningMsg As String, ByVal ov_sFund As String, ByVal ov_sStock As String, ByVal ov_sMstID As String, ByVal ov_bSkipVal As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollBondServiceRequest = New PelnoVik.RS_Processing.RollBondServiceRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.r_sWarningMsg = r_sWarningMsg
            ' The fund, stock and master ID are named ov_sFund, ov_sStock and ov_sMstID here,
            ' shorter than in RollIRS. Named-argument calls must use these spellings.
            inValue.ov_sFund = ov_sFund
            inValue.ov_sStock = ov_sStock
            inValue.ov_sMstID = ov_sMstID
            inValue.ov_bSkipVal = ov_bSkipVal
            Dim retVal As PelnoVik.RS_Processing.RollBondServiceResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollBondService(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollUTF(ByVal request As PelnoVik.RS_Processing.RollUTFRequest) As PelnoVik.RS_Processing.RollUTFResponse Implements PelnoVik.RS_Processing.IProcessingService.RollUTF
            Return MyBase.Channel.RollUTF(request)
        End Function
        
        Public Sub RollUTF(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByRef r_sWarningMsg As String, ByVal ov_bSkipVal As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollUTFRequest = New PelnoVik.RS_Processing.RollUTFRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.ov_bSkipVal = ov_bSkipVal
            Dim retVal As PelnoVik.RS_Processing.RollUTFResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).RollUTF(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' As with SaveCashTransfer, the request-object member carries a prefixed name. On the
        ''' class, ReverseUpliftment names only the String overload below. The interface operation
        ''' is reached by this prefixed name or through the IProcessingService cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_Processing_IProcessingService_ReverseUpliftment(ByVal request As PelnoVik.RS_Processing.ReverseUpliftmentRequest) As PelnoVik.RS_Processing.ReverseUpliftmentResponse Implements PelnoVik.RS_Processing.IProcessingService.ReverseUpliftment
            ' As with SaveCashTransfer, the Implements clause sends this as the contract's
            ' ReverseUpliftment whatever the member is called.
            Return MyBase.Channel.ReverseUpliftment(request)
        End Function
        
        ''' <summary>
        ''' With the request form under another name, ReverseUpliftment(Nothing) binds to this
        ''' String overload and sends a null master ID.
        ''' </summary>
        Public Sub ReverseUpliftment(ByVal v_sqMasterID As String)
            Dim inValue As PelnoVik.RS_Processing.ReverseUpliftmentRequest = New PelnoVik.RS_Processing.ReverseUpliftmentRequest()
            inValue.v_sqMasterID = v_sqMasterID
            CType(Me,PelnoVik.RS_Processing.IProcessingService).ReverseUpliftment(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole ReverseRepoToCshEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseRepoToCshEvent(ByVal request As PelnoVik.RS_Processing.ReverseRepoToCshEventRequest) As PelnoVik.RS_Processing.ReverseRepoToCshEventResponse Implements PelnoVik.RS_Processing.IProcessingService.ReverseRepoToCshEvent
            Return MyBase.Channel.ReverseRepoToCshEvent(request)
        End Function
        
        ''' <summary>
        ''' DTCol and DTMargin are ByVal, so the service's changes to either table do not reach the
        ''' caller. RR is a Boolean, and v_sHairCut and v_sThreshold are Doubles. Nothing is
        ''' returned.
        ''' </summary>
        Public Sub ReverseRepoToCshEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_bBackAccDatePlace As Boolean, ByVal v_bBackAccDateMature As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_sHairCut As Double, ByVal RR As Boolean, ByVal DTCol As System.Data.DataTable, ByVal DTMargin As System.Data.DataTable, ByVal v_sThreshold As Double)
            Dim inValue As PelnoVik.RS_Processing.ReverseRepoToCshEventRequest = New PelnoVik.RS_Processing.ReverseRepoToCshEventRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_dbIntRate = v_dbIntRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sSourceBankAcc = v_sSourceBankAcc
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtKeyInDate = v_dtKeyInDate
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_dbInterestReceived = v_dbInterestReceived
            inValue.v_sSettleGroupOmnibus = v_sSettleGroupOmnibus
            ' v_sHairCut is a Double despite its s prefix, and so is v_sThreshold at the end. A
            ' String argument in either position fails to compile.
            inValue.v_sHairCut = v_sHairCut
            inValue.RR = RR
            ' DTCol and DTMargin are adjacent DataTables, so passing them in the wrong order
            ' compiles and is sent.
            inValue.DTCol = DTCol
            inValue.DTMargin = DTMargin
            inValue.v_sThreshold = v_sThreshold
            CType(Me,PelnoVik.RS_Processing.IProcessingService).ReverseRepoToCshEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RecreateFWDEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RecreateFWDEvent(ByVal request As PelnoVik.RS_Processing.RecreateFWDEventRequest) As PelnoVik.RS_Processing.RecreateFWDEventResponse Implements PelnoVik.RS_Processing.IProcessingService.RecreateFWDEvent
            Return MyBase.Channel.RecreateFWDEvent(request)
        End Function
        
        ''' <summary>
        ''' RecreateFWDEvent takes v_dExRate, v_dFwdPointClient and v_dFwdPointBank as Decimal, and
        ''' every other amount and price as Double. Under Option Strict On a Double does not convert
        ''' to Decimal implicitly, so callers must use CDec. CDec keeps at most 15 significant
        ''' digits: CDec(1.0 / 3.0) is 0.333333333333333. With 37 parameters, including runs of
        ''' adjacent Strings, Dates, Doubles and Booleans, a shifted positional argument still
        ''' compiles. Named arguments avoid that.
        ''' </summary>
        Public Sub RecreateFWDEvent(ByVal v_sTrnID As String, ByVal v_sTrnCloseID As String, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtFixDate As Date, ByVal v_dFaceValue As Double, ByVal v_dSettledAmt As Double, ByVal v_sCPCode As String, ByVal v_dExRate As Decimal, ByVal v_dFwdPointClient As Decimal, ByVal v_dFwdPointBank As Decimal, ByVal v_dWSRefPrice As Double, ByVal v_dClientRefPrice As Double, ByVal v_dSettledBnkAmt As Double, ByVal v_dWSProfit As Double, ByVal v_sSettCurrency As String, ByVal v_sStockCode As String, ByVal v_sCustodianCode As String, ByVal v_sRemarks As String, ByVal v_dtDealerKeyInDate As Date, ByVal v_sDealerKeyInBy As String, ByVal v_sGroupID As String, ByVal v_bBOKeyInDeal As Boolean, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_bReverse As Boolean, ByVal v_sHedgeTagKey As String, ByVal v_sMasterBuyID As String, ByVal v_sValCode As String, ByVal v_sOpenRefNo As String, ByVal v_dtPurchaseDate As Date, ByVal v_sRefNo As String, ByVal v_dCloseRefPrice As Double, Optional ByVal v_iDeliverFXFlag As Integer = 0)
            Dim inValue As PelnoVik.RS_Processing.RecreateFWDEventRequest = New PelnoVik.RS_Processing.RecreateFWDEventRequest()
            inValue.v_sTrnID = v_sTrnID
            inValue.v_sTrnCloseID = v_sTrnCloseID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtFixDate = v_dtFixDate
            inValue.v_dFaceValue = v_dFaceValue
            inValue.v_dSettledAmt = v_dSettledAmt
            inValue.v_sCPCode = v_sCPCode
            ' The three Decimal fields keep decimal digits exactly: 0.1D + 0.2D is 0.3, unlike the
            ' Double amounts around them.
            inValue.v_dExRate = v_dExRate
            inValue.v_dFwdPointClient = v_dFwdPointClient
            inValue.v_dFwdPointBank = v_dFwdPointBank
            inValue.v_dWSRefPrice = v_dWSRefPrice
            inValue.v_dClientRefPrice = v_dClientRefPrice
            inValue.v_dSettledBnkAmt = v_dSettledBnkAmt
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_sSettCurrency = v_sSettCurrency
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtDealerKeyInDate = v_dtDealerKeyInDate
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.v_sGroupID = v_sGroupID
            inValue.v_bBOKeyInDeal = v_bBOKeyInDeal
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_bReverse = v_bReverse
            inValue.v_sHedgeTagKey = v_sHedgeTagKey
            inValue.v_sMasterBuyID = v_sMasterBuyID
            inValue.v_sValCode = v_sValCode
            inValue.v_sOpenRefNo = v_sOpenRefNo
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_sRefNo = v_sRefNo
            inValue.v_dCloseRefPrice = v_dCloseRefPrice
            ' When v_iDeliverFXFlag is left out, the Optional default 0 is sent, so leaving it out
            ' and passing 0 build the same request.
            inValue.v_iDeliverFXFlag = v_iDeliverFXFlag
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RecreateFWDEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RecreateCashEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RecreateCashEvent(ByVal request As PelnoVik.RS_Processing.RecreateCashEventRequest) As PelnoVik.RS_Processing.RecreateCashEventResponse Implements PelnoVik.RS_Processing.IProcessingService.RecreateCashEvent
            Return MyBase.Channel.RecreateCashEvent(request)
        End Function
        
        ''' <summary>
        ''' Each back-dating flag is paired with a Date: v_bBackAccDatePlace with
        ''' v_BackAccDatePlace, and v_bBackAccDateMature with v_BackAccDateMature. Both values of
        ''' each pair are sent whatever the flag says. A Date cannot be Nothing, so a date left
        ''' unset goes out as DateTime.MinValue.
        ''' </summary>
        Public Sub RecreateCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer)
            Dim inValue As PelnoVik.RS_Processing.RecreateCashEventRequest = New PelnoVik.RS_Processing.RecreateCashEventRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_dbIntRate = v_dbIntRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sSourceBankAcc = v_sSourceBankAcc
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtKeyInDate = v_dtKeyInDate
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_BackAccDatePlace = v_BackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            inValue.v_BackAccDateMature = v_BackAccDateMature
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_dbInterestReceived = v_dbInterestReceived
            inValue.v_sSettleGroupOmnibus = v_sSettleGroupOmnibus
            ' v_iCshAccruedValuation is an Integer sent as given. Nothing here limits its range.
            inValue.v_iCshAccruedValuation = v_iCshAccruedValuation
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RecreateCashEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole CreateBAEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CreateBAEvent(ByVal request As PelnoVik.RS_Processing.CreateBAEventRequest) As PelnoVik.RS_Processing.CreateBAEventResponse Implements PelnoVik.RS_Processing.IProcessingService.CreateBAEvent
            Return MyBase.Channel.CreateBAEvent(request)
        End Function
        
        ''' <summary>
        ''' The parameters match RecreateCashEvent without the leading v_sTrnCode. At the end,
        ''' v_sBACode and the Double v_iPaidAmount take the place of the omnibus group and valuation
        ''' flag.
        ''' </summary>
        Public Sub CreateBAEvent(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sBACode As String, ByVal v_iPaidAmount As Double)
            Dim inValue As PelnoVik.RS_Processing.CreateBAEventRequest = New PelnoVik.RS_Processing.CreateBAEventRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_dbIntRate = v_dbIntRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sSourceBankAcc = v_sSourceBankAcc
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtKeyInDate = v_dtKeyInDate
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_BackAccDatePlace = v_BackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            inValue.v_BackAccDateMature = v_BackAccDateMature
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_dbInterestReceived = v_dbInterestReceived
            inValue.v_sBACode = v_sBACode
            ' v_iPaidAmount is a Double despite its i prefix. An Integer or Decimal argument
            ' widens to it without a cast under Option Strict On.
            inValue.v_iPaidAmount = v_iPaidAmount
            CType(Me,PelnoVik.RS_Processing.IProcessingService).CreateBAEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole LoanEVTResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoanEVT(ByVal request As PelnoVik.RS_Processing.LoanEVTRequest) As PelnoVik.RS_Processing.LoanEVTResponse Implements PelnoVik.RS_Processing.IProcessingService.LoanEVT
            Return MyBase.Channel.LoanEVT(request)
        End Function
        
        ''' <summary>
        ''' LoanEVT sends the amounts v_dSCNetProceed, v_dPrincipalAmt, v_dIntAmt, v_dPenaltyAmt and
        ''' v_dExpenses as Decimal, and the rates v_dIntRate, v_dPenaltyRate and v_dExRate as
        ''' Double. A Double amount needs CDec under Option Strict On. v_dExRate is a Double here,
        ''' although RecreateFWDEvent takes its rate as Decimal. Four Dates follow the two IDs, and
        ''' v_dtLPD and v_dtNPD sit together later, so date order is checked only by position.
        ''' </summary>
        Public Sub LoanEVT(ByVal v_sEventID As String, ByVal v_sMasterID As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtValueDate As Date, ByVal v_sLoanAccCode As String, ByVal v_sFundCode As String, ByVal v_dSCNetProceed As Decimal, ByVal v_sTrnCode As String, ByVal v_dPrincipalAmt As Decimal, ByVal v_dIntRate As Double, ByVal v_dIntAmt As Decimal, ByVal v_dPenaltyRate As Double, ByVal v_dPenaltyAmt As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dExRate As Double, ByVal v_dtLPD As Date, ByVal v_dtNPD As Date, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sParcelID As String, ByVal ov_bAutoSettle As Boolean)
            Dim inValue As PelnoVik.RS_Processing.LoanEVTRequest = New PelnoVik.RS_Processing.LoanEVTRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sLoanAccCode = v_sLoanAccCode
            inValue.v_sFundCode = v_sFundCode
            ' v_sTrnCode sits between v_dSCNetProceed and v_dPrincipalAmt, so the Decimal amounts
            ' are not contiguous in the parameter list.
            inValue.v_dSCNetProceed = v_dSCNetProceed
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dPrincipalAmt = v_dPrincipalAmt
            inValue.v_dIntRate = v_dIntRate
            inValue.v_dIntAmt = v_dIntAmt
            inValue.v_dPenaltyRate = v_dPenaltyRate
            inValue.v_dPenaltyAmt = v_dPenaltyAmt
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dExRate = v_dExRate
            ' v_dtLPD and v_dtNPD are adjacent Dates, so swapping them compiles and is sent.
            inValue.v_dtLPD = v_dtLPD
            inValue.v_dtNPD = v_dtNPD
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sParcelID = v_sParcelID
            inValue.ov_bAutoSettle = ov_bAutoSettle
            CType(Me,PelnoVik.RS_Processing.IProcessingService).LoanEVT(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sMesg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LNKEvent(ByVal request As PelnoVik.RS_Processing.LNKEventRequest) As PelnoVik.RS_Processing.LNKEventResponse Implements PelnoVik.RS_Processing.IProcessingService.LNKEvent
            Return MyBase.Channel.LNKEvent(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is ByRef and comes second to last, just before v_bFXConv, so positional calls
        ''' must keep it there. v_DT is ByVal.
        ''' </summary>
        Public Sub LNKEvent(ByVal v_DT As System.Data.DataTable, ByVal v_sParcelID As String, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_dtSettleDate As Date, ByVal v_dtExpiryDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_sCurrencyPair As String, ByVal v_dYTBank As Double, ByVal v_sRemarks As String, ByVal v_bReplaceMatDate As Boolean, ByVal v_bAutoSettle As Boolean, ByVal v_dStrikeRate As Double, ByVal v_dSpotRate As Double, ByVal v_dtPlaceAccDate As Date, ByVal v_dtMatAccDate As Date, ByVal v_dExpRate As Double, ByVal v_dPriceMultiple As Double, ByVal v_sUnderlyingAsset As String, ByVal v_iExcelBasis As Integer, ByVal v_sValCode As String, ByVal v_sDerType As String, ByVal v_dLNPrice As Double, ByRef r_sMesg As String, ByVal v_bFXConv As Boolean)
            Dim inValue As PelnoVik.RS_Processing.LNKEventRequest = New PelnoVik.RS_Processing.LNKEventRequest()
            inValue.v_DT = v_DT
            inValue.v_sParcelID = v_sParcelID
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dtSettleDate = v_dtSettleDate
            inValue.v_dtExpiryDate = v_dtExpiryDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_sCurrencyPair = v_sCurrencyPair
            ' v_dYTBank is a Double between two Strings, so a shifted String argument there fails
            ' to compile rather than going through.
            inValue.v_dYTBank = v_dYTBank
            inValue.v_sRemarks = v_sRemarks
            inValue.v_bReplaceMatDate = v_bReplaceMatDate
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_dStrikeRate = v_dStrikeRate
            inValue.v_dSpotRate = v_dSpotRate
            inValue.v_dtPlaceAccDate = v_dtPlaceAccDate
            inValue.v_dtMatAccDate = v_dtMatAccDate
            inValue.v_dExpRate = v_dExpRate
            inValue.v_dPriceMultiple = v_dPriceMultiple
            inValue.v_sUnderlyingAsset = v_sUnderlyingAsset
            ' v_iExcelBasis is an Integer here, as in SaveIRSTrn.
            inValue.v_iExcelBasis = v_iExcelBasis
            inValue.v_sValCode = v_sValCode
            inValue.v_sDerType = v_sDerType
            inValue.v_dLNPrice = v_dLNPrice
            inValue.r_sMesg = r_sMesg
            inValue.v_bFXConv = v_bFXConv
            Dim retVal As PelnoVik.RS_Processing.LNKEventResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).LNKEvent(inValue)
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_strWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IRSRevaluation(ByVal request As PelnoVik.RS_Processing.IRSRevaluationRequest) As PelnoVik.RS_Processing.IRSRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.IRSRevaluation
            Return MyBase.Channel.IRSRevaluation(request)
        End Function
        
        ''' <summary>
        ''' IRSRevaluation, FWDRevaluation, EQTRevaluation, UTFRevaluation, DCIRevaluation,
        ''' CSHRevaluation and DEVRevaluation share this shape: cycle, valuation type, two Dates,
        ''' warning text, fund and stock. Only the warning text comes back.
        ''' </summary>
        Public Sub IRSRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.IRSRevaluationRequest = New PelnoVik.RS_Processing.IRSRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_strWarningMsg = r_strWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.IRSRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).IRSRevaluation(inValue)
            ' The warning text is replaced from the response. If the call throws, the caller's
            ' text is unchanged.
            r_strWarningMsg = retVal.r_strWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole GenSpecialCshMaturityResponse, the only way to see any reply
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenSpecialCshMaturity(ByVal request As PelnoVik.RS_Processing.GenSpecialCshMaturityRequest) As PelnoVik.RS_Processing.GenSpecialCshMaturityResponse Implements PelnoVik.RS_Processing.IProcessingService.GenSpecialCshMaturity
            Return MyBase.Channel.GenSpecialCshMaturity(request)
        End Function
        
        ''' <summary>
        ''' All four parameters are ByVal and the response is discarded, so the two message strings
        ''' are only sent. CShDT is serialized into the request, and the service's changes to it do
        ''' not reach the caller's table.
        ''' </summary>
        Public Sub GenSpecialCshMaturity(ByVal v_iCycle As Integer, ByVal r_sMesg As String, ByVal r_sErrMsg As String, ByVal CShDT As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_Processing.GenSpecialCshMaturityRequest = New PelnoVik.RS_Processing.GenSpecialCshMaturityRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMsg = r_sErrMsg
            inValue.CShDT = CShDT
            CType(Me,PelnoVik.RS_Processing.IProcessingService).GenSpecialCshMaturity(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with both message fields, including the error text the
        ''' flat overload does not copy back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateBndMaturity(ByVal request As PelnoVik.RS_Processing.GenerateBndMaturityRequest) As PelnoVik.RS_Processing.GenerateBndMaturityResponse Implements PelnoVik.RS_Processing.IProcessingService.GenerateBndMaturity
            Return MyBase.Channel.GenerateBndMaturity(request)
        End Function
        
        ''' <summary>
        ''' Only r_sMesg is read back. r_sErrMesg is ByVal: it goes out with the request, and
        ''' nothing from the response is copied into it.
        ''' </summary>
        Public Sub GenerateBndMaturity(ByVal v_iCycle As Integer, ByRef r_sMesg As String, ByVal r_sErrMesg As String, ByVal v_dtMaturityDt As Date, ByVal v_sStock As String, ByVal v_sFund As String)
            Dim inValue As PelnoVik.RS_Processing.GenerateBndMaturityRequest = New PelnoVik.RS_Processing.GenerateBndMaturityRequest()
            inValue.v_iCycle = v_iCycle
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            inValue.v_dtMaturityDt = v_dtMaturityDt
            inValue.v_sStock = v_sStock
            inValue.v_sFund = v_sFund
            Dim retVal As PelnoVik.RS_Processing.GenerateBndMaturityResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).GenerateBndMaturity(inValue)
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_strWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FWDRevaluation(ByVal request As PelnoVik.RS_Processing.FWDRevaluationRequest) As PelnoVik.RS_Processing.FWDRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.FWDRevaluation
            Return MyBase.Channel.FWDRevaluation(request)
        End Function
        
        Public Sub FWDRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_strWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.FWDRevaluationRequest = New PelnoVik.RS_Processing.FWDRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_strWarningMsg = r_strWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.FWDRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).FWDRevaluation(inValue)
            r_strWarningMsg = retVal.r_strWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EQTRevaluation(ByVal request As PelnoVik.RS_Processing.EQTRevaluationRequest) As PelnoVik.RS_Processing.EQTRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.EQTRevaluation
            Return MyBase.Channel.EQTRevaluation(request)
        End Function
        
        ''' <summary>
        ''' EQTRevaluation names its warning parameter r_sWarningMsg, while IRSRevaluation and
        ''' FWDRevaluation use r_strWarningMsg. Named-argument calls must use each method's own
        ''' spelling.
        ''' </summary>
        Public Sub EQTRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.EQTRevaluationRequest = New PelnoVik.RS_Processing.EQTRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.EQTRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).EQTRevaluation(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UTFRevaluation(ByVal request As PelnoVik.RS_Processing.UTFRevaluationRequest) As PelnoVik.RS_Processing.UTFRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.UTFRevaluation
            Return MyBase.Channel.UTFRevaluation(request)
        End Function
        
        Public Sub UTFRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.UTFRevaluationRequest = New PelnoVik.RS_Processing.UTFRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.UTFRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).UTFRevaluation(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole EodBndValuationResponse, the only way to see any reply text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EodBndValuation(ByVal request As PelnoVik.RS_Processing.EodBndValuationRequest) As PelnoVik.RS_Processing.EodBndValuationResponse Implements PelnoVik.RS_Processing.IProcessingService.EodBndValuation
            Return MyBase.Channel.EodBndValuation(request)
        End Function
        
        ''' <summary>
        ''' Every parameter is ByVal and nothing is read from the response. The two message strings
        ''' travel out only, and completion shows only as the absence of an exception.
        ''' </summary>
        Public Sub EodBndValuation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtmHstDate As Date, ByVal r_strMesg As String, ByVal r_strErrMesg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String, ByVal o_bRecalcInt As Boolean, ByVal intRowBar As Integer)
            Dim inValue As PelnoVik.RS_Processing.EodBndValuationRequest = New PelnoVik.RS_Processing.EodBndValuationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtmHstDate = v_dtmHstDate
            inValue.r_strMesg = r_strMesg
            inValue.r_strErrMesg = r_strErrMesg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            inValue.o_bRecalcInt = o_bRecalcInt
            ' intRowBar is an Integer sent as given. Nothing here ties it to a range.
            inValue.intRowBar = intRowBar
            CType(Me,PelnoVik.RS_Processing.IProcessingService).EodBndValuation(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole EditReverseRollCashEventResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EditReverseRollCashEvent(ByVal request As PelnoVik.RS_Processing.EditReverseRollCashEventRequest) As PelnoVik.RS_Processing.EditReverseRollCashEventResponse Implements PelnoVik.RS_Processing.IProcessingService.EditReverseRollCashEvent
            Return MyBase.Channel.EditReverseRollCashEvent(request)
        End Function
        
        ''' <summary>
        ''' This parameter list is identical in names, types and order to RecreateCashEvent. A call
        ''' written for one compiles unchanged against the other, and only the method name selects
        ''' which operation runs.
        ''' </summary>
        Public Sub EditReverseRollCashEvent(ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtMaturityDate As Date, ByVal v_sCPCode As String, ByVal v_sSettCur As String, ByVal v_dbIntRate As Double, ByVal v_dbUnitFaceValue As Double, ByVal v_sCustodianCode As String, ByVal v_sSourceBankAcc As String, ByVal v_sRemarks As String, ByVal v_sKeyInBy As String, ByVal v_dtKeyInDate As Date, ByVal v_sTranIDPlacement As String, ByVal v_bBackAccDatePlace As Boolean, ByVal v_BackAccDatePlace As Date, ByVal v_bBackAccDateMature As Boolean, ByVal v_BackAccDateMature As Date, ByVal v_bAutoSettleMaturity As Boolean, ByVal v_dbInterestReceived As Double, ByVal v_sSettleGroupOmnibus As String, ByVal v_iCshAccruedValuation As Integer)
            Dim inValue As PelnoVik.RS_Processing.EditReverseRollCashEventRequest = New PelnoVik.RS_Processing.EditReverseRollCashEventRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sSettCur = v_sSettCur
            inValue.v_dbIntRate = v_dbIntRate
            inValue.v_dbUnitFaceValue = v_dbUnitFaceValue
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sSourceBankAcc = v_sSourceBankAcc
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_dtKeyInDate = v_dtKeyInDate
            inValue.v_sTranIDPlacement = v_sTranIDPlacement
            inValue.v_bBackAccDatePlace = v_bBackAccDatePlace
            inValue.v_BackAccDatePlace = v_BackAccDatePlace
            inValue.v_bBackAccDateMature = v_bBackAccDateMature
            inValue.v_BackAccDateMature = v_BackAccDateMature
            inValue.v_bAutoSettleMaturity = v_bAutoSettleMaturity
            inValue.v_dbInterestReceived = v_dbInterestReceived
            inValue.v_sSettleGroupOmnibus = v_sSettleGroupOmnibus
            inValue.v_iCshAccruedValuation = v_iCshAccruedValuation
            ' The response is discarded. A timeout here does not show whether the service applied
            ' the change.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).EditReverseRollCashEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the response with v_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DEVRevaluation(ByVal request As PelnoVik.RS_Processing.DEVRevaluationRequest) As PelnoVik.RS_Processing.DEVRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.DEVRevaluation
            Return MyBase.Channel.DEVRevaluation(request)
        End Function
        
        ''' <summary>
        ''' v_sWarningMsg is ByRef: its text is sent and then replaced from the response.
        ''' </summary>
        Public Sub DEVRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef v_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.DEVRevaluationRequest = New PelnoVik.RS_Processing.DEVRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sWarningMsg = v_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.DEVRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).DEVRevaluation(inValue)
            v_sWarningMsg = retVal.v_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with all three strings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DevDeal(ByVal request As PelnoVik.RS_Processing.DevDealRequest) As PelnoVik.RS_Processing.DevDealResponse Implements PelnoVik.RS_Processing.IProcessingService.DevDeal
            Return MyBase.Channel.DevDeal(request)
        End Function
        
        ''' <summary>
        ''' The shape matches ProcessP2PTransaction. v_DT is ByVal, and the three strings are sent
        ''' and then replaced.
        ''' </summary>
        Public Sub DevDeal(ByVal v_DT As System.Data.DataTable, ByRef r_sMsg As String, ByRef r_sStatus As String, ByRef r_sTrnID As String)
            Dim inValue As PelnoVik.RS_Processing.DevDealRequest = New PelnoVik.RS_Processing.DevDealRequest()
            inValue.v_DT = v_DT
            inValue.r_sMsg = r_sMsg
            inValue.r_sStatus = r_sStatus
            inValue.r_sTrnID = r_sTrnID
            Dim retVal As PelnoVik.RS_Processing.DevDealResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).DevDeal(inValue)
            r_sMsg = retVal.r_sMsg
            r_sStatus = retVal.r_sStatus
            r_sTrnID = retVal.r_sTrnID
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DCIRevaluation(ByVal request As PelnoVik.RS_Processing.DCIRevaluationRequest) As PelnoVik.RS_Processing.DCIRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.DCIRevaluation
            Return MyBase.Channel.DCIRevaluation(request)
        End Function
        
        Public Sub DCIRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.DCIRevaluationRequest = New PelnoVik.RS_Processing.DCIRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.DCIRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).DCIRevaluation(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CSHRevaluation(ByVal request As PelnoVik.RS_Processing.CSHRevaluationRequest) As PelnoVik.RS_Processing.CSHRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.CSHRevaluation
            Return MyBase.Channel.CSHRevaluation(request)
        End Function
        
        Public Sub CSHRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String)
            Dim inValue As PelnoVik.RS_Processing.CSHRevaluationRequest = New PelnoVik.RS_Processing.CSHRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            Dim retVal As PelnoVik.RS_Processing.CSHRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).CSHRevaluation(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the response with r_sWarningMsg.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BondRevaluation(ByVal request As PelnoVik.RS_Processing.BondRevaluationRequest) As PelnoVik.RS_Processing.BondRevaluationResponse Implements PelnoVik.RS_Processing.IProcessingService.BondRevaluation
            Return MyBase.Channel.BondRevaluation(request)
        End Function
        
        ''' <summary>
        ''' BondRevaluation matches the other revaluations, with o_bReCalcInt added at the end.
        ''' </summary>
        Public Sub BondRevaluation(ByVal v_intCycle As Integer, ByVal v_intValuationType As Integer, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByRef r_sWarningMsg As String, ByVal o_strFundCode As String, ByVal o_strStockCode As String, ByVal o_bReCalcInt As Boolean)
            Dim inValue As PelnoVik.RS_Processing.BondRevaluationRequest = New PelnoVik.RS_Processing.BondRevaluationRequest()
            inValue.v_intCycle = v_intCycle
            inValue.v_intValuationType = v_intValuationType
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_sWarningMsg = r_sWarningMsg
            inValue.o_strFundCode = o_strFundCode
            inValue.o_strStockCode = o_strStockCode
            inValue.o_bReCalcInt = o_bReCalcInt
            Dim retVal As PelnoVik.RS_Processing.BondRevaluationResponse = CType(Me,PelnoVik.RS_Processing.IProcessingService).BondRevaluation(inValue)
            r_sWarningMsg = retVal.r_sWarningMsg
        End Sub
        
        ''' <summary>
        ''' This form returns the whole BndSaveBackDatedTransactionsResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndSaveBackDatedTransactions(ByVal request As PelnoVik.RS_Processing.BndSaveBackDatedTransactionsRequest) As PelnoVik.RS_Processing.BndSaveBackDatedTransactionsResponse Implements PelnoVik.RS_Processing.IProcessingService.BndSaveBackDatedTransactions
            Return MyBase.Channel.BndSaveBackDatedTransactions(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByVal. v_dtLCD and v_dtNCD, and then v_dWSPrice and v_dWSYield, are adjacent
        ''' same-typed pairs, so swapping either pair compiles.
        ''' </summary>
        Public Sub BndSaveBackDatedTransactions(ByVal v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTran As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date)
            Dim inValue As PelnoVik.RS_Processing.BndSaveBackDatedTransactionsRequest = New PelnoVik.RS_Processing.BndSaveBackDatedTransactionsRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTran = v_sTran
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            ' v_iCrossTrade and v_iTranMethod are adjacent Integers, so swapping them compiles.
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_dWSYield = v_dWSYield
            inValue.v_sInstructionID = v_sInstructionID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            CType(Me,PelnoVik.RS_Processing.IProcessingService).BndSaveBackDatedTransactions(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole BndBackDatedTranwithUpdateStatusResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndBackDatedTranwithUpdateStatus(ByVal request As PelnoVik.RS_Processing.BndBackDatedTranwithUpdateStatusRequest) As PelnoVik.RS_Processing.BndBackDatedTranwithUpdateStatusResponse Implements PelnoVik.RS_Processing.IProcessingService.BndBackDatedTranwithUpdateStatus
            Return MyBase.Channel.BndBackDatedTranwithUpdateStatus(request)
        End Function
        
        ''' <summary>
        ''' v_bAutoIncWithdrawal is a Short on the wire. A Boolean needs CShort under Option Strict
        ''' On, and CShort(True) is -1, not 1. v_sUpdateStatus is a Boolean. The first 29 parameters
        ''' match BndBackDatedTran position for position. This overload adds v_sBNDTrnID,
        ''' v_sUpdateStatus and v_bAutoIncWithdrawal at the end.
        ''' </summary>
        Public Sub BndBackDatedTranwithUpdateStatus(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBndBuyTrnID As String, ByVal v_dMarketValue As Double, ByVal v_dProceed As Double, ByVal v_dUnit As Double, ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String, ByVal v_sBNDTrnID As String, ByVal v_sUpdateStatus As Boolean, ByVal v_bAutoIncWithdrawal As Short)
            Dim inValue As PelnoVik.RS_Processing.BndBackDatedTranwithUpdateStatusRequest = New PelnoVik.RS_Processing.BndBackDatedTranwithUpdateStatusRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sBndBuyTrnID = v_sBndBuyTrnID
            inValue.v_dMarketValue = v_dMarketValue
            inValue.v_dProceed = v_dProceed
            inValue.v_dUnit = v_dUnit
            inValue.v_dAccruedInt = v_dAccruedInt
            inValue.v_sTranCode = v_sTranCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_sParcID = v_sParcID
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_dWSYield = v_dWSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInstructionID = v_sInstructionID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sInvtType = v_sInvtType
            ' v_sBNDTrnID follows v_sInvtType, and both are Strings, so swapping them compiles.
            inValue.v_sBNDTrnID = v_sBNDTrnID
            inValue.v_sUpdateStatus = v_sUpdateStatus
            inValue.v_bAutoIncWithdrawal = v_bAutoIncWithdrawal
            CType(Me,PelnoVik.RS_Processing.IProcessingService).BndBackDatedTranwithUpdateStatus(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole BndBackDatedTranResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BndBackDatedTran(ByVal request As PelnoVik.RS_Processing.BndBackDatedTranRequest) As PelnoVik.RS_Processing.BndBackDatedTranResponse Implements PelnoVik.RS_Processing.IProcessingService.BndBackDatedTran
            Return MyBase.Channel.BndBackDatedTran(request)
        End Function
        
        ''' <summary>
        ''' BndBackDatedTran has 29 parameters with many adjacent Doubles and Dates, so a shifted
        ''' positional argument compiles. Nothing is returned.
        ''' </summary>
        Public Sub BndBackDatedTran(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sBndBuyTrnID As String, ByVal v_dMarketValue As Double, ByVal v_dProceed As Double, ByVal v_dUnit As Double, ByVal v_dAccruedInt As Double, ByVal v_sTranCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date, ByVal v_dYield As Double, ByVal v_sCPCode As String, ByVal v_dPrice As Double, ByVal v_iCrossTrade As Integer, ByVal v_iTranMethod As Integer, ByVal v_sRemarks As String, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dExchgRate As Double, ByVal v_sParcID As String, ByVal v_dWSPrice As Double, ByVal v_dWSYield As Double, ByVal v_dWSProfit As Double, ByVal v_dWSSettledValue As Double, ByVal v_dOtherFees As Double, ByVal v_sInstructionID As String, ByVal v_dtMaturityDate As Date, ByVal v_sInvtType As String)
            Dim inValue As PelnoVik.RS_Processing.BndBackDatedTranRequest = New PelnoVik.RS_Processing.BndBackDatedTranRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' v_dMarketValue, v_dProceed, v_dUnit and v_dAccruedInt are four adjacent Doubles, so
            ' a shifted amount compiles.
            inValue.v_sBndBuyTrnID = v_sBndBuyTrnID
            inValue.v_dMarketValue = v_dMarketValue
            inValue.v_dProceed = v_dProceed
            inValue.v_dUnit = v_dUnit
            inValue.v_dAccruedInt = v_dAccruedInt
            inValue.v_sTranCode = v_sTranCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dYield = v_dYield
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dPrice = v_dPrice
            inValue.v_iCrossTrade = v_iCrossTrade
            inValue.v_iTranMethod = v_iTranMethod
            inValue.v_sRemarks = v_sRemarks
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_sParcID = v_sParcID
            inValue.v_dWSPrice = v_dWSPrice
            inValue.v_dWSYield = v_dWSYield
            inValue.v_dWSProfit = v_dWSProfit
            inValue.v_dWSSettledValue = v_dWSSettledValue
            inValue.v_dOtherFees = v_dOtherFees
            inValue.v_sInstructionID = v_sInstructionID
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sInvtType = v_sInvtType
            CType(Me,PelnoVik.RS_Processing.IProcessingService).BndBackDatedTran(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollGainsResponse, the only way to see any error text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollGains(ByVal request As PelnoVik.RS_Processing.RollGainsRequest) As PelnoVik.RS_Processing.RollGainsResponse Implements PelnoVik.RS_Processing.IProcessingService.RollGains
            Return MyBase.Channel.RollGains(request)
        End Function
        
        ''' <summary>
        ''' All six parameters are ByVal and the response is discarded, so r_RtnErr is only sent and
        ''' the caller's variable is never updated.
        ''' </summary>
        Public Sub RollGains(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal r_RtnErr As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_bFG As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollGainsRequest = New PelnoVik.RS_Processing.RollGainsRequest()
            ' Nothing here checks that the start date is on or before the end date.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.r_RtnErr = r_RtnErr
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_bFG = v_bFG
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollGains(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollNAVResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollNAV(ByVal request As PelnoVik.RS_Processing.RollNAVRequest) As PelnoVik.RS_Processing.RollNAVResponse Implements PelnoVik.RS_Processing.IProcessingService.RollNAV
            Return MyBase.Channel.RollNAV(request)
        End Function
        
        ''' <summary>
        ''' r_sRtnMesg and r_sRtnErr are ByVal and the response is discarded, so neither string is
        ''' updated after the call.
        ''' </summary>
        Public Sub RollNAV(ByVal v_iCycle As Integer, ByVal v_dtNavDate As Date, ByVal v_sFundCode As String, ByVal r_sRtnMesg As String, ByVal r_sRtnErr As String, ByVal v_bFG As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollNAVRequest = New PelnoVik.RS_Processing.RollNAVRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_dtNavDate = v_dtNavDate
            inValue.v_sFundCode = v_sFundCode
            inValue.r_sRtnMesg = r_sRtnMesg
            inValue.r_sRtnErr = r_sRtnErr
            inValue.v_bFG = v_bFG
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollNAV(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollTrialBalanceResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollTrialBalance(ByVal request As PelnoVik.RS_Processing.RollTrialBalanceRequest) As PelnoVik.RS_Processing.RollTrialBalanceResponse Implements PelnoVik.RS_Processing.IProcessingService.RollTrialBalance
            Return MyBase.Channel.RollTrialBalance(request)
        End Function
        
        ''' <summary>
        ''' The start date, fund code and v_bFG are sent, and nothing is returned.
        ''' </summary>
        Public Sub RollTrialBalance(ByVal v_dtStartDate As Date, ByVal v_sFundCode As String, ByVal v_bFG As Boolean)
            Dim inValue As PelnoVik.RS_Processing.RollTrialBalanceRequest = New PelnoVik.RS_Processing.RollTrialBalanceRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_bFG = v_bFG
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollTrialBalance(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole RollServiceResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RollService(ByVal request As PelnoVik.RS_Processing.RollServiceRequest) As PelnoVik.RS_Processing.RollServiceResponse Implements PelnoVik.RS_Processing.IProcessingService.RollService
            Return MyBase.Channel.RollService(request)
        End Function
        
        ''' <summary>
        ''' v_sProdType, v_sFundCode, v_sStockCode and v_sMasterID are adjacent Strings, so swapping
        ''' them compiles. Nothing is returned.
        ''' </summary>
        Public Sub RollService(ByVal v_dtStartDate As Date, ByVal v_sProdType As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String)
            Dim inValue As PelnoVik.RS_Processing.RollServiceRequest = New PelnoVik.RS_Processing.RollServiceRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_sProdType = v_sProdType
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sMasterID = v_sMasterID
            CType(Me,PelnoVik.RS_Processing.IProcessingService).RollService(inValue)
        End Sub
        
        ''' <summary>
        ''' This form returns the whole TargetEODCorrectionResponse, the only way to see any reply
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TargetEODCorrection(ByVal request As PelnoVik.RS_Processing.TargetEODCorrectionRequest) As PelnoVik.RS_Processing.TargetEODCorrectionResponse Implements PelnoVik.RS_Processing.IProcessingService.TargetEODCorrection
            Return MyBase.Channel.TargetEODCorrection(request)
        End Function
        
        ''' <summary>
        ''' Both message strings are ByVal and the response is discarded. Only an exception reports
        ''' a failed call.
        ''' </summary>
        Public Sub TargetEODCorrection(ByVal v_iCycle As Integer, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sProductType As String, ByVal r_sMesg As String, ByVal r_sErrMesg As String)
            Dim inValue As PelnoVik.RS_Processing.TargetEODCorrectionRequest = New PelnoVik.RS_Processing.TargetEODCorrectionRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sProductType = v_sProductType
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            ' A TimeoutException from this line does not show whether the correction ran on the
            ' service.
            CType(Me,PelnoVik.RS_Processing.IProcessingService).TargetEODCorrection(inValue)
        End Sub
    End Class
End Namespace
