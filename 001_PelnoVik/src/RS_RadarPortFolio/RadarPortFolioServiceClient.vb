Namespace RS_RadarPortFolio
    
    ''' <summary>
    ''' Client proxy for IRadarPortFolioService. Each operation has two members: one takes and
    ''' returns the message objects and implements the interface, and a public wrapper copies its
    ''' arguments into a new request, makes one blocking call and returns the result or copies back
    ''' the ByRef values. The wrappers keep no state between calls; all connection state lives in
    ''' the ClientBase channel. DebuggerStepThrough makes the debugger step over these members, so a
    ''' breakpoint must be set inside one to stop there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RadarPortFolioServiceClient
        Inherits System.ServiceModel.ClientBase(Of RS_RadarPortFolio.IRadarPortFolioService)
        Implements RS_RadarPortFolio.IRadarPortFolioService
        
        ''' <summary>
        ''' Takes the binding and address from the single client endpoint in configuration for this
        ''' contract. Construction throws InvalidOperationException when there is no such endpoint
        ''' or more than one. The channel opens on the first call, not here.
        ''' </summary>
        Public Sub New()
            ' With no endpoint name, the base class picks the endpoint by contract type alone. If
            ' a second client endpoint for IRadarPortFolioService is added to configuration, this
            ' overload throws at construction, while the overloads that take a name keep working.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint element whose name attribute equals
        ''' endpointConfigurationName; an unknown name throws at construction.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The element has to match on both its name and its contract. An element with the
            ' right name but a different contract interface is not chosen, and construction then
            ' fails as it would for an unknown name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviors still come from the named endpoint element; only the address
        ''' is replaced. The string must be an absolute URI, or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' One configuration element can serve several hosts this way. Binding, timeouts and
            ' behaviors stay as configured, while the caller chooses the address at run time.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except the caller builds the EndpointAddress and can give
        ''' it an identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Headers attached to this EndpointAddress go out on every message sent through this
            ' client. They suit values shared by all calls, not data that changes from one call to
            ' the next.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all. If the binding or address does not match what the service
        ''' exposes, the error comes on the first call, not at construction.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The contract is still IRadarPortFolioService, but no configured endpoint behaviors
            ' apply. Any behavior that is needed has to be added to Endpoint.Behaviors before the
            ' first call, because the underlying factory cannot be changed once it has opened.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Still Public, because VB makes a member without an access modifier public;
        ''' EditorBrowsable Advanced only hides it from IntelliSense. Every wrapper reaches the
        ''' channel through a member like this, so failures surface here as exceptions: service
        ''' faults, timeouts and communication errors. After a communication failure the client may
        ''' be Faulted. A Faulted client cannot be reused or closed cleanly and has to be aborted
        ''' and replaced.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTTrnByFundNPayDate(ByVal request As RS_RadarPortFolio.GetGSTTrnByFundNPayDateRequest) As RS_RadarPortFolio.GetGSTTrnByFundNPayDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTTrnByFundNPayDate
            ' The request object reaches the channel unchanged. The base class creates the channel
            ' on the first access to Channel and keeps it, so every call on one client instance
            ' goes through that same channel, from whichever thread it is made.
            Return MyBase.Channel.GetGSTTrnByFundNPayDate(request)
        End Function
        
        ''' <summary>
        ''' Every wrapper fills a fresh request on each call, so nothing carries over from earlier
        ''' calls. A Date argument given as Nothing is sent as Date.MinValue, because Date is a
        ''' value type and cannot be null.
        ''' </summary>
        Public Function GetGSTTrnByFundNPayDate(ByVal v_sFundCode As String, ByVal v_dtPayDate As Date, ByVal v_dtEndate As Date, ByVal v_iUploadFlag As Integer) As RS_CALSAVORateRef.DsProGenGST.BoAAAGSTPaymentTrnDataTable
            ' Each argument is copied into the request property of the same name, with no checks.
            ' An empty fund code, or a v_dtPayDate later than v_dtEndate, reaches the service
            ' exactly as given.
            Dim inValue As RS_RadarPortFolio.GetGSTTrnByFundNPayDateRequest = New RS_RadarPortFolio.GetGSTTrnByFundNPayDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtEndate = v_dtEndate
            ' The flag is sent as a plain Integer. Zero, one or any other number goes out
            ' unchanged, because this proxy places no limit on its range.
            inValue.v_iUploadFlag = v_iUploadFlag
            ' The cast sends the call through the interface mapping. It lands on whichever member
            ' carries the Implements clause, whatever that member is named.
            Dim retVal As RS_RadarPortFolio.GetGSTTrnByFundNPayDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTTrnByFundNPayDate(inValue)
            ' Only the result table is read from the response, and nothing else in the response
            ' reaches the caller.
            Return retVal.GetGSTTrnByFundNPayDateResult
        End Function
        
        ''' <summary>
        ''' Message-level form, used by GetDailyTrialBalancebyTBDateqFundCodeGLCode below through
        ''' the interface cast. A caller that builds its own request can call this member and get
        ''' the whole response object back instead of the bare table.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal request As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest) As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetDailyTrialBalancebyTBDateqFundCodeGLCode
            Return MyBase.Channel.GetDailyTrialBalancebyTBDateqFundCodeGLCode(request)
        End Function
        
        ''' <summary>
        ''' The trial-balance date comes first, then the fund code and the GL code. Those two are
        ''' adjacent Strings, so passing them in the wrong order compiles and queries a different
        ''' fund and account, with no error raised here.
        ''' </summary>
        Public Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal v_TBDate As Date, ByVal v_sqFundCode As String, ByVal v_sGLCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable
            Dim inValue As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest = New RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest()
            inValue.v_TBDate = v_TBDate
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sGLCode = v_sGLCode
            ' The blocking round trip happens here. A service fault, a communication error or a
            ' timeout surfaces as an exception from this statement, and the Return below never
            ' runs.
            Dim retVal As RS_RadarPortFolio.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetDailyTrialBalancebyTBDateqFundCodeGLCode(inValue)
            Return retVal.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResult
        End Function
        
        ''' <summary>
        ''' Passes the GST and service-amount request through as it is and returns the full
        ''' response. The three-argument public overload below unwraps the result.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal request As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLRequest) As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTAmtNServAmtbyTBDateNShortGL
            Return MyBase.Channel.GetGSTAmtNServAmtbyTBDateNShortGL(request)
        End Function
        
        ''' <summary>
        ''' v_sGSTGL and v_sServGL are adjacent Strings, so swapping them compiles and sends the GST
        ''' GL where the service GL belongs. The date leads, as it does in
        ''' GetDailyTrialBalancebyTBDateqFundCodeGLCode.
        ''' </summary>
        Public Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal v_TBDate As Date, ByVal v_sGSTGL As String, ByVal v_sServGL As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLRequest = New RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLRequest()
            inValue.v_TBDate = v_TBDate
            inValue.v_sGSTGL = v_sGSTGL
            inValue.v_sServGL = v_sServGL
            ' The thread waits here until the reply arrives or the binding's send timeout runs
            ' out. In the second case a TimeoutException comes out of this line.
            Dim retVal As RS_RadarPortFolio.GetGSTAmtNServAmtbyTBDateNShortGLResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTAmtNServAmtbyTBDateNShortGL(inValue)
            Return retVal.GetGSTAmtNServAmtbyTBDateNShortGLResult
        End Function
        
        ''' <summary>
        ''' The member name differs from the operation name. Only the Implements clause ties it to
        ''' GetGSTTrnByInvNo, so renaming it changes neither the contract nor the wire format. The
        ''' same holds for every member below named RS_RadarPortFolio_IRadarPortFolioService_
        ''' followed by an operation name.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetGSTTrnByInvNo(ByVal request As RS_RadarPortFolio.GetGSTTrnByInvNoRequest) As RS_RadarPortFolio.GetGSTTrnByInvNoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTTrnByInvNo
            ' Code that holds the class type and calls GetGSTTrnByInvNo reaches the String
            ' overload below. This message-level member is reached only through the interface or
            ' by its longer name.
            Return MyBase.Channel.GetGSTTrnByInvNo(request)
        End Function
        
        ''' <summary>
        ''' Takes one invoice number and returns GST payment rows as BoAAAGSTPaymentTrnDataTable.
        ''' GetGSTTrnByFundNPayDate and GetGSTByUploadFlag return the same table type, so code that
        ''' handles one of these results handles the other two.
        ''' </summary>
        Public Function GetGSTTrnByInvNo(ByVal v_sInv As String) As RS_CALSAVORateRef.DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTTrnByInvNoRequest = New RS_RadarPortFolio.GetGSTTrnByInvNoRequest()
            inValue.v_sInv = v_sInv
            ' The interface cast lands on
            ' RS_RadarPortFolio_IRadarPortFolioService_GetGSTTrnByInvNo, the member that carries
            ' the Implements clause, and goes from there to the channel.
            Dim retVal As RS_RadarPortFolio.GetGSTTrnByInvNoResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTTrnByInvNo(inValue)
            Return retVal.GetGSTTrnByInvNoResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetGSTByUploadFlag(ByVal request As RS_RadarPortFolio.GetGSTByUploadFlagRequest) As RS_RadarPortFolio.GetGSTByUploadFlagResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTByUploadFlag
            ' Passes the upload-flag request through unchanged. The response holds the result
            ' table that the wrapper below returns.
            Return MyBase.Channel.GetGSTByUploadFlag(request)
        End Function
        
        ''' <summary>
        ''' v_iFlag is the only filter sent. It is an Integer, like v_iUploadFlag in
        ''' GetGSTTrnByFundNPayDate, and the rows come back in the same table type.
        ''' </summary>
        Public Function GetGSTByUploadFlag(ByVal v_iFlag As Integer) As RS_CALSAVORateRef.DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTByUploadFlagRequest = New RS_RadarPortFolio.GetGSTByUploadFlagRequest()
            inValue.v_iFlag = v_iFlag
            Dim retVal As RS_RadarPortFolio.GetGSTByUploadFlagResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTByUploadFlag(inValue)
            Return retVal.GetGSTByUploadFlagResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTRateCalsavo(ByVal request As RS_RadarPortFolio.GetGSTRateCalsavoRequest) As RS_RadarPortFolio.GetGSTRateCalsavoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTRateCalsavo
            ' The request carries no values, but the channel still serializes it and waits for the
            ' full reply.
            Return MyBase.Channel.GetGSTRateCalsavo(request)
        End Function
        
        ''' <summary>
        ''' An empty request is still sent, so even this argument-free read is a full round trip to
        ''' the service.
        ''' </summary>
        Public Function GetGSTRateCalsavo() As RS_CALSAVORateRef.DsProGenGST.aaAAAVATRateCalsavoDataTable
            ' Nothing is cached between calls. Two calls in a row make two round trips and can
            ' return different rows if the rate data changes in between. The result type is the
            ' one that UpdateGSTRate accepts.
            Dim inValue As RS_RadarPortFolio.GetGSTRateCalsavoRequest = New RS_RadarPortFolio.GetGSTRateCalsavoRequest()
            Dim retVal As RS_RadarPortFolio.GetGSTRateCalsavoResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTRateCalsavo(inValue)
            Return retVal.GetGSTRateCalsavoResult
        End Function
        
        ''' <summary>
        ''' Follows the same argument-free pattern as GetGSTRateCalsavo: an empty request goes out
        ''' and the client table comes back in the response.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTClientCalsavo(ByVal request As RS_RadarPortFolio.GetGSTClientCalsavoRequest) As RS_RadarPortFolio.GetGSTClientCalsavoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTClientCalsavo
            Return MyBase.Channel.GetGSTClientCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Returns aaAAAGSTClientCalsavoDataTable, the type that UpdateGSTClient takes, so rows
        ''' read here can be edited and passed straight back to that method.
        ''' </summary>
        Public Function GetGSTClientCalsavo() As RS_CALSAVORateRef.DsProGenGST.aaAAAGSTClientCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTClientCalsavoRequest = New RS_RadarPortFolio.GetGSTClientCalsavoRequest()
            Dim retVal As RS_RadarPortFolio.GetGSTClientCalsavoResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTClientCalsavo(inValue)
            Return retVal.GetGSTClientCalsavoResult
        End Function
        
        ''' <summary>
        ''' Passes the country-and-date rate query through unchanged and returns the full response.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGSTRateCalsavoByCountryNDate(ByVal request As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateRequest) As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTRateCalsavoByCountryNDate
            Return MyBase.Channel.GetGSTRateCalsavoByCountryNDate(request)
        End Function
        
        ''' <summary>
        ''' The effective date is a full Date, time of day included. A value taken from Now carries
        ''' the current hours and minutes into the request, and this proxy does not decide whether
        ''' the service ignores them. Passing the value's Date property sends midnight of that day
        ''' instead.
        ''' </summary>
        Public Function GetGSTRateCalsavoByCountryNDate(ByVal v_sCountry As String, ByVal v_EffectiveDate As Date) As RS_CALSAVORateRef.DsProGenGST.aaAAAVATRateCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateRequest = New RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateRequest()
            inValue.v_sCountry = v_sCountry
            inValue.v_EffectiveDate = v_EffectiveDate
            Dim retVal As RS_RadarPortFolio.GetGSTRateCalsavoByCountryNDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTRateCalsavoByCountryNDate(inValue)
            Return retVal.GetGSTRateCalsavoByCountryNDateResult
        End Function
        
        ''' <summary>
        ''' Reached through the interface cast in GetGSTClientCalsavoByClientCode. Its request
        ''' carries the single client code and nothing else.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetGSTClientCalsavoByClientCode(ByVal request As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeRequest) As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGSTClientCalsavoByClientCode
            Return MyBase.Channel.GetGSTClientCalsavoByClientCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetGSTClientCalsavo, filtered by one client code. An
        ''' empty or unknown code is still sent, and only the service decides what rows come back
        ''' for it.
        ''' </summary>
        Public Function GetGSTClientCalsavoByClientCode(ByVal v_sClientCode As String) As RS_CALSAVORateRef.DsProGenGST.aaAAAGSTClientCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeRequest = New RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeRequest()
            inValue.v_sClientCode = v_sClientCode
            Dim retVal As RS_RadarPortFolio.GetGSTClientCalsavoByClientCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGSTClientCalsavoByClientCode(inValue)
            Return retVal.GetGSTClientCalsavoByClientCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateGSTRate(ByVal request As RS_RadarPortFolio.UpdateGSTRateRequest) As RS_RadarPortFolio.UpdateGSTRateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateGSTRate
            ' The channel call for the rate update. The operation is request and reply, so a
            ' response object comes back even though the wrapper below ignores it.
            Return MyBase.Channel.UpdateGSTRate(request)
        End Function
        
        ''' <summary>
        ''' The response is discarded, so success shows only as the absence of an exception. Row
        ''' states serialize with the table, so calling AcceptChanges before this call changes what
        ''' the service receives.
        ''' </summary>
        Public Sub UpdateGSTRate(ByVal v_DT As RS_CALSAVORateRef.DsProGenGST.aaAAAVATRateCalsavoDataTable)
            ' A new request is built for each call and holds only the table reference. The table
            ' is not copied here; serialization reads it during the call below, so it should not
            ' be changed from another thread until the call returns.
            Dim inValue As RS_RadarPortFolio.UpdateGSTRateRequest = New RS_RadarPortFolio.UpdateGSTRateRequest()
            inValue.v_DT = v_DT
            ' Nothing from the response is copied back, so the caller's table keeps the row states
            ' it had before the call, whatever the service did with those rows. Any AcceptChanges
            ' on the caller's side is left to the caller.
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateGSTRate(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateGSTClient(ByVal request As RS_RadarPortFolio.UpdateGSTClientRequest) As RS_RadarPortFolio.UpdateGSTClientResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateGSTClient
            ' Message-level update of client rows. Its response is received, but the wrapper below
            ' does not read it.
            Return MyBase.Channel.UpdateGSTClient(request)
        End Function
        
        ''' <summary>
        ''' Same as UpdateGSTRate: nothing comes back, and row states travel with the table.
        ''' </summary>
        Public Sub UpdateGSTClient(ByVal v_DT As RS_CALSAVORateRef.DsProGenGST.aaAAAGSTClientCalsavoDataTable)
            ' The table reference goes into a fresh request. Because this call leaves the rows'
            ' states unchanged, passing the same table again later sends the same changes a second
            ' time.
            Dim inValue As RS_RadarPortFolio.UpdateGSTClientRequest = New RS_RadarPortFolio.UpdateGSTClientRequest()
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateGSTClient(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the GAF request, with its two dates, through unchanged and returns the full
        ''' response.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetGAFByDate(ByVal request As RS_RadarPortFolio.GetGAFByDateRequest) As RS_RadarPortFolio.GetGAFByDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetGAFByDate
            Return MyBase.Channel.GetGAFByDate(request)
        End Function
        
        ''' <summary>
        ''' The start and end dates go out as given. A start later than the end is neither swapped
        ''' nor rejected here, so the service receives the range exactly as the caller wrote it.
        ''' </summary>
        Public Function GetGAFByDate(ByVal v_StartDate As Date, ByVal v_EndDate As Date) As RS_CALSAVORateRef.DsProGenGST.sp_GenerateGAFTxtDataTable
            Dim inValue As RS_RadarPortFolio.GetGAFByDateRequest = New RS_RadarPortFolio.GetGAFByDateRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            ' A blocking round trip through the interface member. If it throws, nothing is
            ' returned and no partial table reaches the caller.
            Dim retVal As RS_RadarPortFolio.GetGAFByDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetGAFByDate(inValue)
            Return retVal.GetGAFByDateResult
        End Function
        
        ''' <summary>
        ''' Message-level e-invoice enquiry. The request carries two dates and three Strings.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EInvoiceEnquiry(ByVal request As RS_RadarPortFolio.EInvoiceEnquiryRequest) As RS_RadarPortFolio.EInvoiceEnquiryResponse Implements RS_RadarPortFolio.IRadarPortFolioService.EInvoiceEnquiry
            Return MyBase.Channel.EInvoiceEnquiry(request)
        End Function
        
        ''' <summary>
        ''' Two Dates come first, then type, company ID and print type, all Strings.
        ''' CreditNoteEnquiry has the same shape with v_sTypeCode. GenerateEInvoice returns the same
        ''' table type but puts a path third and takes no company ID, so a call cannot move between
        ''' these methods unchanged.
        ''' </summary>
        Public Function EInvoiceEnquiry(ByVal v_StartDate As Date, ByVal v_EndDate As Date, ByVal v_sType As String, ByVal v_sCompanyID As String, ByVal v_sPrintType As String) As RS_CALSAVORateRef.DsProGenGST.sp_GenerateEInvoiceDataTable
            Dim inValue As RS_RadarPortFolio.EInvoiceEnquiryRequest = New RS_RadarPortFolio.EInvoiceEnquiryRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            inValue.v_sType = v_sType
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sPrintType = v_sPrintType
            Dim retVal As RS_RadarPortFolio.EInvoiceEnquiryResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).EInvoiceEnquiry(inValue)
            Return retVal.EInvoiceEnquiryResult
        End Function
        
        ''' <summary>
        ''' Message-level credit-note enquiry, reached through the interface cast in the wrapper
        ''' below.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreditNoteEnquiry(ByVal request As RS_RadarPortFolio.CreditNoteEnquiryRequest) As RS_RadarPortFolio.CreditNoteEnquiryResponse Implements RS_RadarPortFolio.IRadarPortFolioService.CreditNoteEnquiry
            Return MyBase.Channel.CreditNoteEnquiry(request)
        End Function
        
        ''' <summary>
        ''' The parameters match EInvoiceEnquiry slot for slot, but the result is
        ''' sp_GenerateCreditNoteDataTable rather than the e-invoice table.
        ''' </summary>
        Public Function CreditNoteEnquiry(ByVal v_StartDate As Date, ByVal v_EndDate As Date, ByVal v_sTypeCode As String, ByVal v_sCompanyID As String, ByVal v_sPrintType As String) As RS_CALSAVORateRef.DsProGenGST.sp_GenerateCreditNoteDataTable
            Dim inValue As RS_RadarPortFolio.CreditNoteEnquiryRequest = New RS_RadarPortFolio.CreditNoteEnquiryRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            inValue.v_sTypeCode = v_sTypeCode
            inValue.v_sCompanyID = v_sCompanyID
            inValue.v_sPrintType = v_sPrintType
            Dim retVal As RS_RadarPortFolio.CreditNoteEnquiryResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).CreditNoteEnquiry(inValue)
            Return retVal.CreditNoteEnquiryResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EInvoiceTmpInsert(ByVal request As RS_RadarPortFolio.EInvoiceTmpInsertRequest) As RS_RadarPortFolio.EInvoiceTmpInsertResponse Implements RS_RadarPortFolio.IRadarPortFolioService.EInvoiceTmpInsert
            ' The channel call for the temporary e-invoice insert. Its response carries the
            ' Boolean result that the wrapper reads.
            Return MyBase.Channel.EInvoiceTmpInsert(request)
        End Function
        
        ''' <summary>
        ''' DTupdate is declared as a plain DataTable and must have a TableName, because a DataTable
        ''' without a name cannot be serialized. fileDate is a String, not a Date, so its format is
        ''' entirely the caller's choice. The Boolean result can be False without an exception.
        ''' </summary>
        Public Function EInvoiceTmpInsert(ByVal DTupdate As DataTable, ByVal v_sStatus As String, ByVal v_iType As Integer, ByVal v_sCompanyID As String, ByVal fileDate As String) As Boolean
            Dim inValue As RS_RadarPortFolio.EInvoiceTmpInsertRequest = New RS_RadarPortFolio.EInvoiceTmpInsertRequest()
            ' The DataTable reference goes into the request as it is, with its current TableName,
            ' columns and row states.
            inValue.DTupdate = DTupdate
            inValue.v_sStatus = v_sStatus
            inValue.v_iType = v_iType
            inValue.v_sCompanyID = v_sCompanyID
            ' Because fileDate is text, two callers that write the same day differently, one day
            ' first and one month first, send different strings for it. Using one format across
            ' all callers keeps the value consistent.
            inValue.fileDate = fileDate
            Dim retVal As RS_RadarPortFolio.EInvoiceTmpInsertResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).EInvoiceTmpInsert(inValue)
            Return retVal.EInvoiceTmpInsertResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateEInvoice(ByVal request As RS_RadarPortFolio.GenerateEInvoiceRequest) As RS_RadarPortFolio.GenerateEInvoiceResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GenerateEInvoice
            ' Message-level generate call. Its response carries the e-invoice table that the
            ' wrapper returns.
            Return MyBase.Channel.GenerateEInvoice(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as EInvoiceEnquiry, but v_sPath sits between the dates and
        ''' the type, and no company ID is sent. The path is only text in the request; this proxy
        ''' does not check, open or create it.
        ''' </summary>
        Public Function GenerateEInvoice(ByVal v_StartDate As Date, ByVal v_EndDate As Date, ByVal v_sPath As String, ByVal v_sType As String, ByVal v_sPrintType As String) As RS_CALSAVORateRef.DsProGenGST.sp_GenerateEInvoiceDataTable
            Dim inValue As RS_RadarPortFolio.GenerateEInvoiceRequest = New RS_RadarPortFolio.GenerateEInvoiceRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            inValue.v_sPath = v_sPath
            inValue.v_sType = v_sType
            inValue.v_sPrintType = v_sPrintType
            Dim retVal As RS_RadarPortFolio.GenerateEInvoiceResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GenerateEInvoice(inValue)
            Return retVal.GenerateEInvoiceResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetEInvoiceCPByCPCode(ByVal request As RS_RadarPortFolio.GetEInvoiceCPByCPCodeRequest) As RS_RadarPortFolio.GetEInvoiceCPByCPCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetEInvoiceCPByCPCode
            ' Message-level lookup by counterparty code. The wrapper below sends that one code.
            Return MyBase.Channel.GetEInvoiceCPByCPCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the counterparty table type that UpdateEInvoiceCP accepts, so a row read here
        ''' can be changed and sent back. DeleteEInvoiceCPByCPCode takes the same code as a plain
        ''' String.
        ''' </summary>
        Public Function GetEInvoiceCPByCPCode(ByVal v_sCPCode As String) As RS_CALSAVORateRef.DsProGenGST.aaAAAEInvoiceCounterPartyCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetEInvoiceCPByCPCodeRequest = New RS_RadarPortFolio.GetEInvoiceCPByCPCodeRequest()
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As RS_RadarPortFolio.GetEInvoiceCPByCPCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetEInvoiceCPByCPCode(inValue)
            Return retVal.GetEInvoiceCPByCPCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateIRBMNo(ByVal request As RS_RadarPortFolio.UpdateIRBMNoRequest) As RS_RadarPortFolio.UpdateIRBMNoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateIRBMNo
            ' Passes the message through. Its response carries a String result rather than a
            ' table.
            Return MyBase.Channel.UpdateIRBMNo(request)
        End Function
        
        ''' <summary>
        ''' Both the String sent and the String returned are opaque to this proxy. Nothing is parsed
        ''' or checked, so any status the reply carries has to be read by the caller.
        ''' </summary>
        Public Function UpdateIRBMNo(ByVal v_sMsg As String) As String
            Dim inValue As RS_RadarPortFolio.UpdateIRBMNoRequest = New RS_RadarPortFolio.UpdateIRBMNoRequest()
            inValue.v_sMsg = v_sMsg
            Dim retVal As RS_RadarPortFolio.UpdateIRBMNoResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateIRBMNo(inValue)
            Return retVal.UpdateIRBMNoResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateEInvoiceCP(ByVal request As RS_RadarPortFolio.UpdateEInvoiceCPRequest) As RS_RadarPortFolio.UpdateEInvoiceCPResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateEInvoiceCP
            ' Message-level counterparty update. The wrapper ignores the response.
            Return MyBase.Channel.UpdateEInvoiceCP(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub UpdateEInvoiceCP(ByVal v_DTInvEvt As RS_CALSAVORateRef.DsProGenGST.aaAAAEInvoiceCounterPartyCalsavoDataTable)
            Dim inValue As RS_RadarPortFolio.UpdateEInvoiceCPRequest = New RS_RadarPortFolio.UpdateEInvoiceCPRequest()
            ' The parameter is named v_DTInvEvt but holds the counterparty table type. The request
            ' property uses the same name.
            inValue.v_DTInvEvt = v_DTInvEvt
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateEInvoiceCP(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEqtImpairmentHolding(ByVal request As RS_RadarPortFolio.GetEqtImpairmentHoldingRequest) As RS_RadarPortFolio.GetEqtImpairmentHoldingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetEqtImpairmentHolding
            ' Passes the impairment-holding query through with its three values.
            Return MyBase.Channel.GetEqtImpairmentHolding(request)
        End Function
        
        ''' <summary>
        ''' The fund code and stock code are adjacent Strings, so swapping them compiles and asks
        ''' for a different holding. v_dtDate is the only Date.
        ''' </summary>
        Public Function GetEqtImpairmentHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtDate As Date) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
            Dim inValue As RS_RadarPortFolio.GetEqtImpairmentHoldingRequest = New RS_RadarPortFolio.GetEqtImpairmentHoldingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As RS_RadarPortFolio.GetEqtImpairmentHoldingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetEqtImpairmentHolding(inValue)
            Return retVal.GetEqtImpairmentHoldingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMultiPurposeCorpEvtHolding(ByVal request As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingRequest) As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetMultiPurposeCorpEvtHolding
            ' Message-level form. The result inside the response is a plain DataTable, not a typed
            ' one.
            Return MyBase.Channel.GetMultiPurposeCorpEvtHolding(request)
        End Function
        
        ''' <summary>
        ''' Returns a plain DataTable, so its columns are fixed only by what the service sends. Read
        ''' them by name; there are no typed accessors.
        ''' </summary>
        Public Function GetMultiPurposeCorpEvtHolding(ByVal v_sStockCode As String, ByVal v_iBasis As Integer, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date) As DataTable
            Dim inValue As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingRequest = New RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingRequest()
            inValue.v_sStockCode = v_sStockCode
            ' v_iBasis is an Integer. v_dtValueDate and v_dtAccDate are adjacent Dates, so
            ' swapping them compiles and sends each date in the other's place.
            inValue.v_iBasis = v_iBasis
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_RadarPortFolio.GetMultiPurposeCorpEvtHoldingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetMultiPurposeCorpEvtHolding(inValue)
            Return retVal.GetMultiPurposeCorpEvtHoldingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetCollateralByMasterID(ByVal request As RS_RadarPortFolio.GetCollateralByMasterIDRequest) As RS_RadarPortFolio.GetCollateralByMasterIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCollateralByMasterID
            ' Passes the collateral lookup through. The response holds a DsProCshBo table.
            Return MyBase.Channel.GetCollateralByMasterID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same BoCshCollateralMstTrnDataTable that GetCollateralByFacilityID returns
        ''' and AddNewCollateral accepts. The master ID is a String, sent without change.
        ''' </summary>
        Public Function GetCollateralByMasterID(ByVal MasterID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetCollateralByMasterIDRequest = New RS_RadarPortFolio.GetCollateralByMasterIDRequest()
            inValue.MasterID = MasterID
            Dim retVal As RS_RadarPortFolio.GetCollateralByMasterIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCollateralByMasterID(inValue)
            Return retVal.GetCollateralByMasterIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetCollateralByFacilityID(ByVal request As RS_RadarPortFolio.GetCollateralByFacilityIDRequest) As RS_RadarPortFolio.GetCollateralByFacilityIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCollateralByFacilityID
            ' Message-level collateral lookup by facility. The request carries only qFACID.
            Return MyBase.Channel.GetCollateralByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' qFACID is the same facility key that GetFacilityByFacilityID, ReverseFacility and
        ''' UpdateFreezeControl take, so one value can drive all four calls.
        ''' </summary>
        Public Function GetCollateralByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetCollateralByFacilityIDRequest = New RS_RadarPortFolio.GetCollateralByFacilityIDRequest()
            inValue.qFACID = qFACID
            Dim retVal As RS_RadarPortFolio.GetCollateralByFacilityIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCollateralByFacilityID(inValue)
            Return retVal.GetCollateralByFacilityIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetCollateralHoldingByqFundCode(ByVal request As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeRequest) As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCollateralHoldingByqFundCode
            ' Passes the holding query, keyed by qFundCode, through unchanged.
            Return MyBase.Channel.GetCollateralHoldingByqFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexPositionMstHstDataTable, the type that GetMultiPurposeHolding, GetStock
        ''' and GetDataByStock also return and that AddPositionMstHst accepts.
        ''' </summary>
        Public Function GetCollateralHoldingByqFundCode(ByVal qFundCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeRequest = New RS_RadarPortFolio.GetCollateralHoldingByqFundCodeRequest()
            inValue.qFundCode = qFundCode
            Dim retVal As RS_RadarPortFolio.GetCollateralHoldingByqFundCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCollateralHoldingByqFundCode(inValue)
            Return retVal.GetCollateralHoldingByqFundCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFreezeControl(ByVal request As RS_RadarPortFolio.UpdateFreezeControlRequest) As RS_RadarPortFolio.UpdateFreezeControlResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateFreezeControl
            ' The channel call for the freeze-control update. The response carries nothing the
            ' wrapper reads.
            Return MyBase.Channel.UpdateFreezeControl(request)
        End Function
        
        ''' <summary>
        ''' Despite their prefixes, v_sAccDate is a Date and v_sBBBC is a Boolean. DT needs a
        ''' TableName to serialize. Nothing comes back, so only an exception signals failure.
        ''' </summary>
        Public Sub UpdateFreezeControl(ByVal DT As DataTable, ByVal qFACID As String, ByVal v_sAccDate As Date, ByVal v_sProductType As String, ByVal v_sBBBC As Boolean)
            Dim inValue As RS_RadarPortFolio.UpdateFreezeControlRequest = New RS_RadarPortFolio.UpdateFreezeControlRequest()
            ' DT is stored in the request together with four scalar values. The table and the
            ' facility key travel in one message, so the service receives them as a single
            ' request.
            inValue.DT = DT
            inValue.qFACID = qFACID
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sProductType = v_sProductType
            inValue.v_sBBBC = v_sBBBC
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateFreezeControl(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddNewCollateral(ByVal request As RS_RadarPortFolio.AddNewCollateralRequest) As RS_RadarPortFolio.AddNewCollateralResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddNewCollateral
            ' Passes the new-collateral message through. The wrapper discards the reply.
            Return MyBase.Channel.AddNewCollateral(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub AddNewCollateral(ByVal DT As DsProCshBo.BoCshCollateralMstTrnDataTable)
            Dim inValue As RS_RadarPortFolio.AddNewCollateralRequest = New RS_RadarPortFolio.AddNewCollateralRequest()
            ' The typed collateral table goes in as it is. It is the type that
            ' GetCollateralByMasterID and GetCollateralByFacilityID return.
            inValue.DT = DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddNewCollateral(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddNewFacility(ByVal request As RS_RadarPortFolio.AddNewFacilityRequest) As RS_RadarPortFolio.AddNewFacilityResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddNewFacility
            ' Message-level facility add. The wrapper below does not read its reply.
            Return MyBase.Channel.AddNewFacility(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub AddNewFacility(ByVal DT As DsProCshBo.BoCshFacilityTrnDataTable)
            Dim inValue As RS_RadarPortFolio.AddNewFacilityRequest = New RS_RadarPortFolio.AddNewFacilityRequest()
            ' The facility table type matches the result of GetFacilityByFacilityID, so a table
            ' read there and edited can be sent here with its row states.
            inValue.DT = DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddNewFacility(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_ReverseFacility(ByVal request As RS_RadarPortFolio.ReverseFacilityRequest) As RS_RadarPortFolio.ReverseFacilityResponse Implements RS_RadarPortFolio.IRadarPortFolioService.ReverseFacility
            ' Passes the reversal of one facility through. The response is not read.
            Return MyBase.Channel.ReverseFacility(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back; only an exception signals that the call failed.
        ''' </summary>
        Public Sub ReverseFacility(ByVal qFACID As String)
            Dim inValue As RS_RadarPortFolio.ReverseFacilityRequest = New RS_RadarPortFolio.ReverseFacilityRequest()
            ' Only the facility key is sent. No date is taken, unlike TranReverse and SettReverse,
            ' which both pass reversal dates.
            inValue.qFACID = qFACID
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).ReverseFacility(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetFacilityByFacilityID(ByVal request As RS_RadarPortFolio.GetFacilityByFacilityIDRequest) As RS_RadarPortFolio.GetFacilityByFacilityIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFacilityByFacilityID
            ' Message-level facility lookup keyed by qFACID.
            Return MyBase.Channel.GetFacilityByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Returns BoCshFacilityTrnDataTable, the type that AddNewFacility accepts.
        ''' </summary>
        Public Function GetFacilityByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshFacilityTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetFacilityByFacilityIDRequest = New RS_RadarPortFolio.GetFacilityByFacilityIDRequest()
            inValue.qFACID = qFACID
            Dim retVal As RS_RadarPortFolio.GetFacilityByFacilityIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFacilityByFacilityID(inValue)
            Return retVal.GetFacilityByFacilityIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCorpEvtSplitList(ByVal request As RS_RadarPortFolio.GetCorpEvtSplitListRequest) As RS_RadarPortFolio.GetCorpEvtSplitListResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCorpEvtSplitList
            ' Passes the split-list query through with its four values.
            Return MyBase.Channel.GetCorpEvtSplitList(request)
        End Function
        
        ''' <summary>
        ''' The trade date leads, followed by the transaction code, fund and stock, all Strings.
        ''' GetCorpEventAfterSplit puts the fund and stock before the transaction code, so a call
        ''' cannot be copied between the two without reordering.
        ''' </summary>
        Public Function GetCorpEvtSplitList(ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetCorpEvtSplitListRequest = New RS_RadarPortFolio.GetCorpEvtSplitListRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_RadarPortFolio.GetCorpEvtSplitListResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCorpEvtSplitList(inValue)
            Return retVal.GetCorpEvtSplitListResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCorpEventAfterSplit(ByVal request As RS_RadarPortFolio.GetCorpEventAfterSplitRequest) As RS_RadarPortFolio.GetCorpEventAfterSplitResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCorpEventAfterSplit
            ' Message-level query. The result type comes from RS_MelbeVel.DsProEqtBo rather than
            ' RS_JALVIVIK.
            Return MyBase.Channel.GetCorpEventAfterSplit(request)
        End Function
        
        ''' <summary>
        ''' Takes the event ID, then the start and end dates, then fund, stock and transaction code.
        ''' The two Dates are adjacent and the last three values are Strings, so either group can be
        ''' swapped without a compile error.
        ''' </summary>
        Public Function GetCorpEventAfterSplit(ByVal v_sEventID As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As RS_MelbeVel.DsProEqtBo.spGetCorpEvtSplitDataDataTable
            Dim inValue As RS_RadarPortFolio.GetCorpEventAfterSplitRequest = New RS_RadarPortFolio.GetCorpEventAfterSplitRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_RadarPortFolio.GetCorpEventAfterSplitResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCorpEventAfterSplit(inValue)
            Return retVal.GetCorpEventAfterSplitResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveSplitCorpEvtTrn(ByVal request As RS_RadarPortFolio.SaveSplitCorpEvtTrnRequest) As RS_RadarPortFolio.SaveSplitCorpEvtTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SaveSplitCorpEvtTrn
            ' Passes the save through. The response carries the Boolean that the wrapper returns.
            Return MyBase.Channel.SaveSplitCorpEvtTrn(request)
        End Function
        
        ''' <summary>
        ''' v_dtAccDate and v_dtRevDate are adjacent Dates, and v_bSplit and v_bBatch are adjacent
        ''' Booleans, so swapped arguments compile. The Boolean result has to be tested, because the
        ''' call can return False without throwing.
        ''' </summary>
        Public Function SaveSplitCorpEvtTrn(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sRemarks As String, ByVal v_bSplit As Boolean, ByVal v_bBatch As Boolean) As Boolean
            Dim inValue As RS_RadarPortFolio.SaveSplitCorpEvtTrnRequest = New RS_RadarPortFolio.SaveSplitCorpEvtTrnRequest()
            ' v_DT is a plain DataTable placed in the request as it is. Like DTupdate in
            ' EInvoiceTmpInsert, it has to carry a TableName before it can be serialized.
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_bSplit = v_bSplit
            inValue.v_bBatch = v_bBatch
            Dim retVal As RS_RadarPortFolio.SaveSplitCorpEvtTrnResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SaveSplitCorpEvtTrn(inValue)
            Return retVal.SaveSplitCorpEvtTrnResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranbyAssetClassTrnCodeFundStock(ByVal request As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockRequest) As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetTranbyAssetClassTrnCodeFundStock
            ' Passes the transaction query through. The request holds five values.
            Return MyBase.Channel.GetTranbyAssetClassTrnCodeFundStock(request)
        End Function
        
        ''' <summary>
        ''' Asset class, transaction code, fund and stock are four adjacent Strings, followed by the
        ''' accounting date. Any two of the Strings can be swapped without a compile error.
        ''' </summary>
        Public Function GetTranbyAssetClassTrnCodeFundStock(ByVal v_sAssetClass As String, ByVal v_sTrnCode As String, ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_dtAccDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockRequest = New RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockRequest()
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_RadarPortFolio.GetTranbyAssetClassTrnCodeFundStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetTranbyAssetClassTrnCodeFundStock(inValue)
            Return retVal.GetTranbyAssetClassTrnCodeFundStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddCouponCapitalisation(ByVal request As RS_RadarPortFolio.AddCouponCapitalisationRequest) As RS_RadarPortFolio.AddCouponCapitalisationResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddCouponCapitalisation
            ' Message-level coupon capitalisation. No result is read from the response.
            Return MyBase.Channel.AddCouponCapitalisation(request)
        End Function
        
        ''' <summary>
        ''' Amount and expenses come before the date, and unit and price after it. All four are
        ''' Double, so a slip in order compiles and sends wrong figures.
        ''' </summary>
        Public Sub AddCouponCapitalisation(ByVal v_sEventID As String, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dtAccDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_sRemark As String)
            Dim inValue As RS_RadarPortFolio.AddCouponCapitalisationRequest = New RS_RadarPortFolio.AddCouponCapitalisationRequest()
            ' The event ID is the only key sent. The four Double amounts and the date are copied
            ' as given, so a zero or negative figure goes out like any other.
            inValue.v_sEventID = v_sEventID
            inValue.v_dAmount = v_dAmount
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dUnit = v_dUnit
            inValue.v_dPrice = v_dPrice
            inValue.v_sRemark = v_sRemark
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddCouponCapitalisation(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddBNDMultipurposeTrn(ByVal request As RS_RadarPortFolio.AddBNDMultipurposeTrnRequest) As RS_RadarPortFolio.AddBNDMultipurposeTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddBNDMultipurposeTrn
            ' Passes the bond multipurpose message through. The wrapper does not read the reply.
            Return MyBase.Channel.AddBNDMultipurposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes twenty-three positional arguments: eleven Doubles, four Dates, seven Strings and
        ''' one Integer. A slip in order compiles and sends wrong figures, so named arguments are
        ''' the safer way to call it. Every value is sent; a Date left as Nothing goes out as
        ''' Date.MinValue.
        ''' </summary>
        Public Sub AddBNDMultipurposeTrn(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sMasterID As String, ByVal v_iTrnMode As Integer, ByVal v_dtAccDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtReversalDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dAmorAccre As Double, ByVal v_dPreAcq As Double, ByVal v_sRemark As String, ByVal v_dtMaturityDate As Date, ByVal v_dExchangeRate As Double, ByVal v_dIncome As Double, ByVal v_sInvType As String, ByVal v_sParcelID As String, ByVal v_sCPCode As String, ByVal v_dCost As Double, ByVal v_dGains As Double)
            Dim inValue As RS_RadarPortFolio.AddBNDMultipurposeTrnRequest = New RS_RadarPortFolio.AddBNDMultipurposeTrnRequest()
            ' Each property is assigned by name, so a wrong order can only come from the call
            ' site. An argument placed in the wrong slot there is copied faithfully into the wrong
            ' property here.
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sMasterID = v_sMasterID
            ' v_iTrnMode is the only Integer among the twenty-three values. This proxy enforces no
            ' set of allowed modes.
            inValue.v_iTrnMode = v_iTrnMode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtReversalDate = v_dtReversalDate
            inValue.v_dUnit = v_dUnit
            inValue.v_dPrice = v_dPrice
            inValue.v_dYield = v_dYield
            inValue.v_dAmount = v_dAmount
            ' v_dAmount, v_dExpenses, v_dAmorAccre and v_dPreAcq are four adjacent Doubles. If an
            ' amount of 1000 and expenses of 5 are passed in swapped order, 5 is recorded as the
            ' amount and 1000 as the expenses, and no error is raised.
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dAmorAccre = v_dAmorAccre
            inValue.v_dPreAcq = v_dPreAcq
            inValue.v_sRemark = v_sRemark
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dExchangeRate = v_dExchangeRate
            inValue.v_dIncome = v_dIncome
            inValue.v_sInvType = v_sInvType
            inValue.v_sParcelID = v_sParcelID
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dCost = v_dCost
            inValue.v_dGains = v_dGains
            ' One blocking call sends all twenty-three values in a single message, so the service
            ' never receives only part of them.
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddBNDMultipurposeTrn(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddBNDP2PTrn(ByVal request As RS_RadarPortFolio.AddBNDP2PTrnRequest) As RS_RadarPortFolio.AddBNDP2PTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddBNDP2PTrn
            ' Message-level P2P bond transaction. The reply is not read.
            Return MyBase.Channel.AddBNDP2PTrn(request)
        End Function
        
        ''' <summary>
        ''' The first twenty-three arguments are the same, in the same order, as
        ''' AddBNDMultipurposeTrn, followed by v_dDailyProfit and v_dtLCD. A call moved from one
        ''' method to the other only needs the two trailing arguments added or removed.
        ''' </summary>
        Public Sub AddBNDP2PTrn(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sMasterID As String, ByVal v_iTrnMode As Integer, ByVal v_dtAccDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtReversalDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dAmorAccre As Double, ByVal v_dPreAcq As Double, ByVal v_sRemark As String, ByVal v_dtMaturityDate As Date, ByVal v_dExchangeRate As Double, ByVal v_dIncome As Double, ByVal v_sInvType As String, ByVal v_sParcelID As String, ByVal v_sCPCode As String, ByVal v_dCost As Double, ByVal v_dGains As Double, ByVal v_dDailyProfit As Double, ByVal v_dtLCD As Date)
            Dim inValue As RS_RadarPortFolio.AddBNDP2PTrnRequest = New RS_RadarPortFolio.AddBNDP2PTrnRequest()
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iTrnMode = v_iTrnMode
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtReversalDate = v_dtReversalDate
            inValue.v_dUnit = v_dUnit
            inValue.v_dPrice = v_dPrice
            inValue.v_dYield = v_dYield
            inValue.v_dAmount = v_dAmount
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dAmorAccre = v_dAmorAccre
            inValue.v_dPreAcq = v_dPreAcq
            inValue.v_sRemark = v_sRemark
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_dExchangeRate = v_dExchangeRate
            inValue.v_dIncome = v_dIncome
            inValue.v_sInvType = v_sInvType
            inValue.v_sParcelID = v_sParcelID
            inValue.v_sCPCode = v_sCPCode
            inValue.v_dCost = v_dCost
            inValue.v_dGains = v_dGains
            ' These are the two values added after the shared twenty-three. An unset v_dtLCD
            ' variable holds Date.MinValue, and that value is what gets sent.
            inValue.v_dDailyProfit = v_dDailyProfit
            inValue.v_dtLCD = v_dtLCD
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddBNDP2PTrn(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddMultiFRXTrn(ByVal request As RS_RadarPortFolio.AddMultiFRXTrnRequest) As RS_RadarPortFolio.AddMultiFRXTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddMultiFRXTrn
            ' Message-level FRX call. Unlike most updates in this class, its response carries a
            ' table, which the wrapper copies back.
            Return MyBase.Channel.AddMultiFRXTrn(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef. After the call the caller's variable is rebound to the table in the
        ''' response. Other references held to the table passed in are not redirected, so read the
        ''' results through the variable.
        ''' </summary>
        Public Sub AddMultiFRXTrn(ByRef v_DT As DataTable, ByVal v_dtAccDate As Date)
            Dim inValue As RS_RadarPortFolio.AddMultiFRXTrnRequest = New RS_RadarPortFolio.AddMultiFRXTrnRequest()
            ' The table the caller holds goes out in the request. The table that comes back is a
            ' separate object, built from the reply.
            inValue.v_DT = v_DT
            ' v_dtAccDate is the only other value sent, and it is not copied back.
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_RadarPortFolio.AddMultiFRXTrnResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddMultiFRXTrn(inValue)
            ' Runs only after the call returns, so an exception leaves v_DT pointing at the table
            ' the caller passed.
            v_DT = retVal.v_DT
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddMultipurposeTrn(ByVal request As RS_RadarPortFolio.AddMultipurposeTrnRequest) As RS_RadarPortFolio.AddMultipurposeTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddMultipurposeTrn
            ' Passes the multipurpose transaction, with its twenty-nine values, through. The reply
            ' is not read.
            Return MyBase.Channel.AddMultipurposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes twenty-nine positional arguments. The unit and money amounts are Decimal, while
        ''' price, exchange rate, both yields and the reference price are Double, so check each
        ''' slot's type when passing a value. Each Chg flag pairs with the value just before it, and
        ''' that value is sent even when the flag is False. v_DT is declared as a plain DataTable
        ''' and needs a TableName to serialize.
        ''' </summary>
        Public Sub AddMultipurposeTrn(ByVal v_DT As DataTable, ByVal v_sEditType As String, ByVal v_dtHstDate As Date, ByVal v_dtAccDate As Date, ByVal v_dUnit As Decimal, ByVal v_dExFaceValue As Decimal, ByVal v_dPrice As Double, ByVal v_dCostSC As Decimal, ByVal v_dPreAcqSC As Decimal, ByVal v_dIncome As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dAmortAccre As Decimal, ByVal v_dGains As Decimal, ByVal v_bImpairment As Boolean, ByVal v_dGrossProceed As Decimal, ByVal v_dNetProceed As Decimal, ByVal v_dExchgRate As Double, ByVal v_dPurchaseYTM As Double, ByVal v_dAmortYTM As Double, ByVal v_dRefPrice As Double, ByVal v_dtMatDate As Date, ByVal v_bChgMatDate As Boolean, ByVal v_sValMethod As String, ByVal v_bChgValMethod As Boolean, ByVal v_iCshMstAcrVal As Integer, ByVal v_bChgCshMstAcrVal As Boolean, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sRefNo As String)
            Dim inValue As RS_RadarPortFolio.AddMultipurposeTrnRequest = New RS_RadarPortFolio.AddMultipurposeTrnRequest()
            ' v_DT is assigned first, so its TableName and row states travel in the same message
            ' as all the scalar values below.
            inValue.v_DT = v_DT
            inValue.v_sEditType = v_sEditType
            inValue.v_dtHstDate = v_dtHstDate
            inValue.v_dtAccDate = v_dtAccDate
            ' v_dUnit and v_dExFaceValue take Decimal, while v_dPrice right after them takes
            ' Double, so three neighbouring numbers use two types. A literal written as 0.1D fits
            ' the Decimal slots directly.
            inValue.v_dUnit = v_dUnit
            inValue.v_dExFaceValue = v_dExFaceValue
            inValue.v_dPrice = v_dPrice
            inValue.v_dCostSC = v_dCostSC
            inValue.v_dPreAcqSC = v_dPreAcqSC
            inValue.v_dIncome = v_dIncome
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dAmortAccre = v_dAmortAccre
            inValue.v_dGains = v_dGains
            inValue.v_bImpairment = v_bImpairment
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
            ' Four Doubles run in a row, from v_dExchgRate to v_dRefPrice. A swap among them
            ' compiles, for example a yield of 4.5 passed where the exchange rate belongs.
            inValue.v_dExchgRate = v_dExchgRate
            inValue.v_dPurchaseYTM = v_dPurchaseYTM
            inValue.v_dAmortYTM = v_dAmortYTM
            inValue.v_dRefPrice = v_dRefPrice
            inValue.v_dtMatDate = v_dtMatDate
            inValue.v_bChgMatDate = v_bChgMatDate
            inValue.v_sValMethod = v_sValMethod
            inValue.v_bChgValMethod = v_bChgValMethod
            inValue.v_iCshMstAcrVal = v_iCshMstAcrVal
            inValue.v_bChgCshMstAcrVal = v_bChgCshMstAcrVal
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sRemarks = v_sRemarks
            inValue.v_sRefNo = v_sRefNo
            ' One message goes out and no reply is read, so only an exception signals a failure.
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddMultipurposeTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Calls the channel with the plain argument; no request class is used for this operation.
        ''' Nothing comes back besides normal completion or an exception.
        ''' </summary>
        Public Sub GenCSVRamEcl(ByVal GenDate As Date) Implements RS_RadarPortFolio.IRadarPortFolioService.GenCSVRamEcl
            ' GenDate is a plain parameter, so the channel turns it into the message itself. This
            ' operation has no message-level member and no response object to inspect.
            MyBase.Channel.GenCSVRamEcl(GenDate)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstWithSPPI(ByVal request As RS_RadarPortFolio.UpdateMstWithSPPIRequest) As RS_RadarPortFolio.UpdateMstWithSPPIResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstWithSPPI
            ' Passes the SPPI update through. Its response carries the message string that the
            ' wrapper copies back.
            Return MyBase.Channel.UpdateMstWithSPPI(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg travels both ways. The caller's current text is sent in the request, and the
        ''' reply's value replaces it only when the call returns normally, so clear it first if
        ''' stale text must not be sent.
        ''' </summary>
        Public Sub UpdateMstWithSPPI(ByVal dtProcessDate As Date, ByRef r_sMesg As String)
            Dim inValue As RS_RadarPortFolio.UpdateMstWithSPPIRequest = New RS_RadarPortFolio.UpdateMstWithSPPIRequest()
            ' dtProcessDate is the only value sent that does not come back.
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            Dim retVal As RS_RadarPortFolio.UpdateMstWithSPPIResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstWithSPPI(inValue)
            ' Assigned after the call, so an exception leaves the caller's text untouched.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstWithPSECL(ByVal request As RS_RadarPortFolio.UpdateMstWithPSECLRequest) As RS_RadarPortFolio.UpdateMstWithPSECLResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstWithPSECL
            ' Passes the PSECL update through. As with UpdateMstWithSPPI, the response carries
            ' r_sMesg.
            Return MyBase.Channel.UpdateMstWithPSECL(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is handled the same way as in UpdateMstWithSPPI: it is sent, then replaced only
        ''' on a normal return.
        ''' </summary>
        Public Sub UpdateMstWithPSECL(ByVal dtProcessDate As Date, ByRef r_sMesg As String)
            Dim inValue As RS_RadarPortFolio.UpdateMstWithPSECLRequest = New RS_RadarPortFolio.UpdateMstWithPSECLRequest()
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            Dim retVal As RS_RadarPortFolio.UpdateMstWithPSECLResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstWithPSECL(inValue)
            ' The assignment is unconditional. If the response carries Nothing, the caller's
            ' string becomes Nothing, even though text was passed in.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GenerateSPPIPassFailReport(ByVal request As RS_RadarPortFolio.GenerateSPPIPassFailReportRequest) As RS_RadarPortFolio.GenerateSPPIPassFailReportResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GenerateSPPIPassFailReport
            ' Message-level report call. The request carries only the report date.
            Return MyBase.Channel.GenerateSPPIPassFailReport(request)
        End Function
        
        ''' <summary>
        ''' The result table comes from RS_WelneRio.DsProBndBo, the same dataset that
        ''' GenerateECLDiminutionReport and GetBoAAASSPIHstByDateStock return from.
        ''' </summary>
        Public Function GenerateSPPIPassFailReport(ByVal v_dtReportDate As Date) As RS_WelneRio.DsProBndBo.SPPIPassFailReportDataTable
            Dim inValue As RS_RadarPortFolio.GenerateSPPIPassFailReportRequest = New RS_RadarPortFolio.GenerateSPPIPassFailReportRequest()
            inValue.v_dtReportDate = v_dtReportDate
            Dim retVal As RS_RadarPortFolio.GenerateSPPIPassFailReportResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GenerateSPPIPassFailReport(inValue)
            Return retVal.GenerateSPPIPassFailReportResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBoAAASSPIHstByDateStock(ByVal request As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockRequest) As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetBoAAASSPIHstByDateStock
            ' Passes the SPPI history lookup by date and stock through unchanged.
            Return MyBase.Channel.GetBoAAASSPIHstByDateStock(request)
        End Function
        
        ''' <summary>
        ''' Returns BoAAASPPIHstDataTable, the type that UpdateBoAAASSPIHst accepts, so rows read
        ''' here can be edited and sent back.
        ''' </summary>
        Public Function GetBoAAASSPIHstByDateStock(ByVal v_dtDate As Date, ByVal v_sStockCode As String) As RS_WelneRio.DsProBndBo.BoAAASPPIHstDataTable
            Dim inValue As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockRequest = New RS_RadarPortFolio.GetBoAAASSPIHstByDateStockRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_RadarPortFolio.GetBoAAASSPIHstByDateStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetBoAAASSPIHstByDateStock(inValue)
            Return retVal.GetBoAAASSPIHstByDateStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateBoAAASSPIHst(ByVal request As RS_RadarPortFolio.UpdateBoAAASSPIHstRequest) As RS_RadarPortFolio.UpdateBoAAASSPIHstResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateBoAAASSPIHst
            ' Message-level SPPI history update. Its reply is not read.
            Return MyBase.Channel.UpdateBoAAASSPIHst(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub UpdateBoAAASSPIHst(ByVal v_dt As RS_WelneRio.DsProBndBo.BoAAASPPIHstDataTable)
            Dim inValue As RS_RadarPortFolio.UpdateBoAAASSPIHstRequest = New RS_RadarPortFolio.UpdateBoAAASSPIHstRequest()
            ' The table reference goes into the request without being copied.
            ' UpdateMstFromSPPIHst, a separate call, takes only a date and no table.
            inValue.v_dt = v_dt
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateBoAAASSPIHst(inValue)
        End Sub
        
        ''' <summary>
        ''' A direct channel call with the plain argument. There is no request class and no return
        ''' value.
        ''' </summary>
        Public Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date) Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstFromSPPIHst
            ' No request object is built here. v_dtDate goes to the channel as the call's only
            ' parameter, and normal completion is the only result.
            MyBase.Channel.UpdateMstFromSPPIHst(v_dtDate)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportTmpBPAMERS_Staging(ByVal request As RS_RadarPortFolio.ImportTmpBPAMERS_StagingRequest) As RS_RadarPortFolio.ImportTmpBPAMERS_StagingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.ImportTmpBPAMERS_Staging
            ' Passes the import through. The response carries two strings and a Boolean.
            Return MyBase.Channel.ImportTmpBPAMERS_Staging(request)
        End Function
        
        ''' <summary>
        ''' Both message strings are sent and then replaced from the response; on an exception they
        ''' keep the caller's values. The Boolean result is separate from the messages and has to be
        ''' tested on its own.
        ''' </summary>
        Public Function ImportTmpBPAMERS_Staging(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.ImportTmpBPAMERS_StagingRequest = New RS_RadarPortFolio.ImportTmpBPAMERS_StagingRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            ' Both incoming strings are sent. A caller with fresh variables sends Nothing for
            ' each; a caller reusing variables from an earlier call sends the old texts along.
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As RS_RadarPortFolio.ImportTmpBPAMERS_StagingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).ImportTmpBPAMERS_Staging(inValue)
            ' Both assignments run unconditionally, so a message the caller passed in is replaced
            ' even when the reply's value is Nothing or empty.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportTmpBPAMERS_StagingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetMissingBPAMRatings(ByVal request As RS_RadarPortFolio.GetMissingBPAMRatingsRequest) As RS_RadarPortFolio.GetMissingBPAMRatingsResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetMissingBPAMRatings
            ' Message-level query. The result in the response is an untyped DataTable.
            Return MyBase.Channel.GetMissingBPAMRatings(request)
        End Function
        
        ''' <summary>
        ''' Returns a plain DataTable whose columns are set only by the response.
        ''' </summary>
        Public Function GetMissingBPAMRatings(ByVal v_dtBoBizDate As Date) As DataTable
            Dim inValue As RS_RadarPortFolio.GetMissingBPAMRatingsRequest = New RS_RadarPortFolio.GetMissingBPAMRatingsRequest()
            ' Only the business date is sent.
            inValue.v_dtBoBizDate = v_dtBoBizDate
            Dim retVal As RS_RadarPortFolio.GetMissingBPAMRatingsResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetMissingBPAMRatings(inValue)
            Return retVal.GetMissingBPAMRatingsResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportECL_StagingPolicy(ByVal request As RS_RadarPortFolio.ImportECL_StagingPolicyRequest) As RS_RadarPortFolio.ImportECL_StagingPolicyResponse Implements RS_RadarPortFolio.IRadarPortFolioService.ImportECL_StagingPolicy
            ' Passes the ECL staging import through. The reply carries r_sMesg, r_sErrMesg and the
            ' Boolean.
            Return MyBase.Channel.ImportECL_StagingPolicy(request)
        End Function
        
        ''' <summary>
        ''' Same in-and-out handling of r_sMesg and r_sErrMesg as ImportTmpBPAMERS_Staging, with a
        ''' separate Boolean result.
        ''' </summary>
        Public Function ImportECL_StagingPolicy(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.ImportECL_StagingPolicyRequest = New RS_RadarPortFolio.ImportECL_StagingPolicyRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As RS_RadarPortFolio.ImportECL_StagingPolicyResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).ImportECL_StagingPolicy(inValue)
            ' The copy-back matches ImportTmpBPAMERS_Staging: each string is overwritten from the
            ' reply before the Boolean is returned, so all three reflect the same response.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportECL_StagingPolicyResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GenerateECLDiminutionReport(ByVal request As RS_RadarPortFolio.GenerateECLDiminutionReportRequest) As RS_RadarPortFolio.GenerateECLDiminutionReportResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GenerateECLDiminutionReport
            ' Message-level report call, keyed by one date.
            Return MyBase.Channel.GenerateECLDiminutionReport(request)
        End Function
        
        ''' <summary>
        ''' Returns ECLDiminutionReportDataTable, from the same RS_WelneRio.DsProBndBo dataset as
        ''' GenerateSPPIPassFailReport.
        ''' </summary>
        Public Function GenerateECLDiminutionReport(ByVal v_dtReportDate As Date) As RS_WelneRio.DsProBndBo.ECLDiminutionReportDataTable
            Dim inValue As RS_RadarPortFolio.GenerateECLDiminutionReportRequest = New RS_RadarPortFolio.GenerateECLDiminutionReportRequest()
            inValue.v_dtReportDate = v_dtReportDate
            Dim retVal As RS_RadarPortFolio.GenerateECLDiminutionReportResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GenerateECLDiminutionReport(inValue)
            Return retVal.GenerateECLDiminutionReportResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMultiPurposeHolding(ByVal request As RS_RadarPortFolio.GetMultiPurposeHoldingRequest) As RS_RadarPortFolio.GetMultiPurposeHoldingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetMultiPurposeHolding
            ' Passes the multipurpose holding query through unchanged.
            Return MyBase.Channel.GetMultiPurposeHolding(request)
        End Function
        
        ''' <summary>
        ''' The history date comes first, then the fund and stock codes as adjacent Strings. The
        ''' result type, LorvoVexPositionMstHstDataTable, is shared with GetStock and
        ''' GetDataByStock.
        ''' </summary>
        Public Function GetMultiPurposeHolding(ByVal v_dtHistoryDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetMultiPurposeHoldingRequest = New RS_RadarPortFolio.GetMultiPurposeHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_RadarPortFolio.GetMultiPurposeHoldingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetMultiPurposeHolding(inValue)
            Return retVal.GetMultiPurposeHoldingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetModelPortfolioOverview(ByVal request As RS_RadarPortFolio.GetModelPortfolioOverviewRequest) As RS_RadarPortFolio.GetModelPortfolioOverviewResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetModelPortfolioOverview
            ' The request holds no values. The response carries the overview table.
            Return MyBase.Channel.GetModelPortfolioOverview(request)
        End Function
        
        ''' <summary>
        ''' Takes nothing and returns the overview table from RS_UtilityService.DsProGenFo. Every
        ''' call makes a fresh round trip.
        ''' </summary>
        Public Function GetModelPortfolioOverview() As RS_UtilityService.DsProGenFo.ModelPortfolioOverviewDataTable
            Dim inValue As RS_RadarPortFolio.GetModelPortfolioOverviewRequest = New RS_RadarPortFolio.GetModelPortfolioOverviewRequest()
            Dim retVal As RS_RadarPortFolio.GetModelPortfolioOverviewResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetModelPortfolioOverview(inValue)
            Return retVal.GetModelPortfolioOverviewResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetModelPortfolioFundList(ByVal request As RS_RadarPortFolio.GetModelPortfolioFundListRequest) As RS_RadarPortFolio.GetModelPortfolioFundListResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetModelPortfolioFundList
            ' Message-level fund list, keyed by model code.
            Return MyBase.Channel.GetModelPortfolioFundList(request)
        End Function
        
        ''' <summary>
        ''' One model code goes in. The result type comes from the same RS_UtilityService dataset as
        ''' GetModelPortfolioOverview and GetModelPortfolioFundDetail.
        ''' </summary>
        Public Function GetModelPortfolioFundList(ByVal v_sModelCode As String) As RS_UtilityService.DsProGenFo.ModelPortfolioFundListDataTable
            Dim inValue As RS_RadarPortFolio.GetModelPortfolioFundListRequest = New RS_RadarPortFolio.GetModelPortfolioFundListRequest()
            inValue.v_sModelCode = v_sModelCode
            Dim retVal As RS_RadarPortFolio.GetModelPortfolioFundListResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetModelPortfolioFundList(inValue)
            Return retVal.GetModelPortfolioFundListResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetModelPortfolioFundDetail(ByVal request As RS_RadarPortFolio.GetModelPortfolioFundDetailRequest) As RS_RadarPortFolio.GetModelPortfolioFundDetailResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetModelPortfolioFundDetail
            ' Message-level detail lookup by fund code.
            Return MyBase.Channel.GetModelPortfolioFundDetail(request)
        End Function
        
        ''' <summary>
        ''' Returns ModelPortfolioFundDetailsDataTable. The argument is a fund code, not the model
        ''' code that GetModelPortfolioFundList takes.
        ''' </summary>
        Public Function GetModelPortfolioFundDetail(ByVal v_sFundCode As String) As RS_UtilityService.DsProGenFo.ModelPortfolioFundDetailsDataTable
            Dim inValue As RS_RadarPortFolio.GetModelPortfolioFundDetailRequest = New RS_RadarPortFolio.GetModelPortfolioFundDetailRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_RadarPortFolio.GetModelPortfolioFundDetailResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetModelPortfolioFundDetail(inValue)
            Return retVal.GetModelPortfolioFundDetailResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Update_Workflow_API(ByVal request As RS_RadarPortFolio.Update_Workflow_APIRequest) As RS_RadarPortFolio.Update_Workflow_APIResponse Implements RS_RadarPortFolio.IRadarPortFolioService.Update_Workflow_API
            ' Passes the workflow update through. Its reply is not read.
            Return MyBase.Channel.Update_Workflow_API(request)
        End Function
        
        ''' <summary>
        ''' v_sIPAddress is whatever string the caller passes; this proxy does not look up any
        ''' address.
        ''' </summary>
        Public Sub Update_Workflow_API(ByVal v_sOrderNo As String, ByVal v_sClientCode As String, ByVal v_sWorkFlowCode As String, ByVal v_sIPAddress As String)
            Dim inValue As RS_RadarPortFolio.Update_Workflow_APIRequest = New RS_RadarPortFolio.Update_Workflow_APIRequest()
            ' Order number, client code and workflow code are three adjacent Strings ahead of the
            ' address string, so any two of them can be swapped without a compile error.
            inValue.v_sOrderNo = v_sOrderNo
            inValue.v_sClientCode = v_sClientCode
            inValue.v_sWorkFlowCode = v_sWorkFlowCode
            inValue.v_sIPAddress = v_sIPAddress
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).Update_Workflow_API(inValue)
        End Sub
        
        ''' <summary>
        ''' Despite the Get prefix, this takes no arguments and returns nothing to the caller.
        ''' </summary>
        Public Sub GetFPXEMandateRecord() Implements RS_RadarPortFolio.IRadarPortFolioService.GetFPXEMandateRecord
            ' No request object and no arguments. The call blocks until the service finishes, and
            ' only an exception shows that it failed.
            MyBase.Channel.GetFPXEMandateRecord()
        End Sub
        
        ''' <summary>
        ''' A direct channel call with no arguments and no return value.
        ''' </summary>
        Public Sub GenerateRSPRecord() Implements RS_RadarPortFolio.IRadarPortFolioService.GenerateRSPRecord
            ' Like GetFPXEMandateRecord, this call carries no input, so the service alone decides
            ' what it acts on.
            MyBase.Channel.GenerateRSPRecord()
        End Sub
        
        ''' <summary>
        ''' Despite the Get prefix, nothing is returned to the caller.
        ''' </summary>
        Public Sub GetActiveRSPRecord() Implements RS_RadarPortFolio.IRadarPortFolioService.GetActiveRSPRecord
            ' Blocks like every other call here, and no record data reaches the caller.
            MyBase.Channel.GetActiveRSPRecord()
        End Sub
        
        ''' <summary>
        ''' Despite the Get prefix, nothing is returned to the caller.
        ''' </summary>
        Public Sub GetPaymentGatewayRecord() Implements RS_RadarPortFolio.IRadarPortFolioService.GetPaymentGatewayRecord
            ' No data flows in either direction; the client learns only whether the call returned
            ' or threw.
            MyBase.Channel.GetPaymentGatewayRecord()
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SELDALIX_ProcessFundPrice(ByVal request As RS_RadarPortFolio.SELDALIX_ProcessFundPriceRequest) As RS_RadarPortFolio.SELDALIX_ProcessFundPriceResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_ProcessFundPrice
            ' Passes the fund price message through unchanged.
            Return MyBase.Channel.SELDALIX_ProcessFundPrice(request)
        End Function
        
        ''' <summary>
        ''' Takes the stock code, the price as a Double and the price date. The price is a Double,
        ''' unlike the Decimal amounts that AddMultipurposeTrn and
        ''' UpdateSettlementTrnBySettleIDForCshMaturity take.
        ''' </summary>
        Public Sub SELDALIX_ProcessFundPrice(ByVal qStockCode As String, ByVal v_dPrice As Double, ByVal v_dtPriceDate As Date)
            Dim inValue As RS_RadarPortFolio.SELDALIX_ProcessFundPriceRequest = New RS_RadarPortFolio.SELDALIX_ProcessFundPriceRequest()
            inValue.qStockCode = qStockCode
            inValue.v_dPrice = v_dPrice
            inValue.v_dtPriceDate = v_dtPriceDate
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SELDALIX_ProcessFundPrice(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SELDALIX_UpdateUTFStockDetail(ByVal request As RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailRequest) As RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_UpdateUTFStockDetail
            ' Passes the stock-detail update through unchanged.
            Return MyBase.Channel.SELDALIX_UpdateUTFStockDetail(request)
        End Function
        
        ''' <summary>
        ''' The stock code and the action are adjacent Strings. The action text is sent without any
        ''' check against a list of allowed values.
        ''' </summary>
        Public Sub SELDALIX_UpdateUTFStockDetail(ByVal v_sStockCode As String, ByVal v_sAction As String)
            Dim inValue As RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailRequest = New RS_RadarPortFolio.SELDALIX_UpdateUTFStockDetailRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sAction = v_sAction
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SELDALIX_UpdateUTFStockDetail(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_SELDALIX_RejectRSPOrder(ByVal request As RS_RadarPortFolio.SELDALIX_RejectRSPOrderRequest) As RS_RadarPortFolio.SELDALIX_RejectRSPOrderResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_RejectRSPOrder
            ' Message-level reject. The reply is not read.
            Return MyBase.Channel.SELDALIX_RejectRSPOrder(request)
        End Function
        
        ''' <summary>
        ''' One RSP number goes in and nothing comes back. SELDALIX_SuccessRSPOrder has the same
        ''' signature, so only the method name separates a reject from a success.
        ''' </summary>
        Public Sub SELDALIX_RejectRSPOrder(ByVal v_sRSPNo As String)
            Dim inValue As RS_RadarPortFolio.SELDALIX_RejectRSPOrderRequest = New RS_RadarPortFolio.SELDALIX_RejectRSPOrderRequest()
            inValue.v_sRSPNo = v_sRSPNo
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SELDALIX_RejectRSPOrder(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_SELDALIX_SuccessRSPOrder(ByVal request As RS_RadarPortFolio.SELDALIX_SuccessRSPOrderRequest) As RS_RadarPortFolio.SELDALIX_SuccessRSPOrderResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_SuccessRSPOrder
            ' Message-level success call. Its reply is not read.
            Return MyBase.Channel.SELDALIX_SuccessRSPOrder(request)
        End Function
        
        ''' <summary>
        ''' Takes the same single String as SELDALIX_RejectRSPOrder, so the method name alone
        ''' decides which operation the service runs.
        ''' </summary>
        Public Sub SELDALIX_SuccessRSPOrder(ByVal v_sRSPNo As String)
            Dim inValue As RS_RadarPortFolio.SELDALIX_SuccessRSPOrderRequest = New RS_RadarPortFolio.SELDALIX_SuccessRSPOrderRequest()
            inValue.v_sRSPNo = v_sRSPNo
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SELDALIX_SuccessRSPOrder(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_SELDALIX_MstClient_UpdateSI(ByVal request As RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIRequest) As RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_MstClient_UpdateSI
            ' Passes the SI update, keyed by fund code, through unchanged.
            Return MyBase.Channel.SELDALIX_MstClient_UpdateSI(request)
        End Function
        
        ''' <summary>
        ''' Only the fund code is sent. GetUOBKHSIFlag takes a fund code in the same way and returns
        ''' a table.
        ''' </summary>
        Public Sub SELDALIX_MstClient_UpdateSI(ByVal v_sFundCode As String)
            Dim inValue As RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIRequest = New RS_RadarPortFolio.SELDALIX_MstClient_UpdateSIRequest()
            inValue.v_sFundCode = v_sFundCode
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SELDALIX_MstClient_UpdateSI(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetUOBKHSIFlag(ByVal request As RS_RadarPortFolio.GetUOBKHSIFlagRequest) As RS_RadarPortFolio.GetUOBKHSIFlagResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetUOBKHSIFlag
            ' Message-level flag lookup by fund code.
            Return MyBase.Channel.GetUOBKHSIFlag(request)
        End Function
        
        ''' <summary>
        ''' Returns SELDALIX_MstClient_GetSIDataTable from RS_UtilityService.DsProGenFo. The fund
        ''' code is sent unchanged.
        ''' </summary>
        Public Function GetUOBKHSIFlag(ByVal v_sFundCode As String) As RS_UtilityService.DsProGenFo.SELDALIX_MstClient_GetSIDataTable
            Dim inValue As RS_RadarPortFolio.GetUOBKHSIFlagRequest = New RS_RadarPortFolio.GetUOBKHSIFlagRequest()
            inValue.v_sFundCode = v_sFundCode
            Dim retVal As RS_RadarPortFolio.GetUOBKHSIFlagResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetUOBKHSIFlag(inValue)
            Return retVal.GetUOBKHSIFlagResult
        End Function
        
        ''' <summary>
        ''' A direct channel call with no arguments and no return value.
        ''' </summary>
        Public Sub SELDALIX_LoadCSV_AgentMiscCommTran() Implements RS_RadarPortFolio.IRadarPortFolioService.SELDALIX_LoadCSV_AgentMiscCommTran
            ' The caller is blocked for as long as the service takes. A long-running load can
            ' exceed the binding's send timeout, which surfaces here as a TimeoutException.
            MyBase.Channel.SELDALIX_LoadCSV_AgentMiscCommTran()
        End Sub
        
        ''' <summary>
        ''' A direct channel call with no arguments and no return value.
        ''' </summary>
        Public Sub TemporaryqAgentCodeImport() Implements RS_RadarPortFolio.IRadarPortFolioService.TemporaryqAgentCodeImport
            ' Like SELDALIX_LoadCSV_AgentMiscCommTran, this operation has no message-level form,
            ' so there is no response object to inspect.
            MyBase.Channel.TemporaryqAgentCodeImport()
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_FENNODEX_ProcessBloombergAIMTradeFiles(ByVal request As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesRequest) As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_ProcessBloombergAIMTradeFiles
            ' Passes the trade-file processing through. The reply carries r_sMsg and the Boolean.
            Return MyBase.Channel.FENNODEX_ProcessBloombergAIMTradeFiles(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is sent and then replaced from the response. The Boolean result is independent of
        ''' the message and must be checked.
        ''' </summary>
        Public Function FENNODEX_ProcessBloombergAIMTradeFiles(ByRef r_sMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesRequest = New RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesRequest()
            ' The caller's current r_sMsg is sent. Text left over from an earlier call goes out
            ' with this one unless the variable is cleared first.
            inValue.r_sMsg = r_sMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_ProcessBloombergAIMTradeFilesResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_ProcessBloombergAIMTradeFiles(inValue)
            ' Overwritten unconditionally from the reply, before the Boolean is returned.
            r_sMsg = retVal.r_sMsg
            Return retVal.FENNODEX_ProcessBloombergAIMTradeFilesResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FENNODEX_AIMS_GenerateCorpAction_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_AIMS_GenerateCorpAction_Inc
            ' Message-level corp-action generation. Its reply carries v_sErrMsg and the Boolean.
            Return MyBase.Channel.FENNODEX_AIMS_GenerateCorpAction_Inc(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is ByRef despite its v_ prefix. It is sent in the request and replaced by the
        ''' response's value only on a normal return. The Boolean result must be checked separately.
        ''' </summary>
        Public Function FENNODEX_AIMS_GenerateCorpAction_Inc(ByVal v_dtDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncRequest = New RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncRequest()
            inValue.v_dtDate = v_dtDate
            ' v_sErrMsg goes out in the request too, so a variable reused across calls sends the
            ' previous error text to the service.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCorpAction_IncResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_AIMS_GenerateCorpAction_Inc(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FENNODEX_AIMS_GenerateCorpAction_IncResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FENNODEX_AIMS_GenerateNAV_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_AIMS_GenerateNAV_Inc
            ' Passes the NAV generation through. The reply has the same shape as the corp-action
            ' call.
            Return MyBase.Channel.FENNODEX_AIMS_GenerateNAV_Inc(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is handled the same way as in FENNODEX_AIMS_GenerateCorpAction_Inc.
        ''' </summary>
        Public Function FENNODEX_AIMS_GenerateNAV_Inc(ByVal v_dtDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncRequest = New RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNAV_IncResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_AIMS_GenerateNAV_Inc(inValue)
            ' Assigned unconditionally from the reply, so an error text the caller passed in is
            ' not kept after a normal return.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FENNODEX_AIMS_GenerateNAV_IncResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FENNODEX_AIMS_GenerateTSCF_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_AIMS_GenerateTSCF_Inc
            ' Passes the TSCF generation through, with the same reply shape again.
            Return MyBase.Channel.FENNODEX_AIMS_GenerateTSCF_Inc(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is handled the same way as in FENNODEX_AIMS_GenerateCorpAction_Inc.
        ''' </summary>
        Public Function FENNODEX_AIMS_GenerateTSCF_Inc(ByVal v_dtDate As Date, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncRequest = New RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncRequest()
            ' v_dtDate is the only value sent that is not returned.
            inValue.v_dtDate = v_dtDate
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_AIMS_GenerateTSCF_IncResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_AIMS_GenerateTSCF_Inc(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FENNODEX_AIMS_GenerateTSCF_IncResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FENNODEX_AIMS_GenerateCAVC_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_AIMS_GenerateCAVC_Inc
            ' Passes the CAVC generation through, with the date, fund group, stock and message.
            Return MyBase.Channel.FENNODEX_AIMS_GenerateCAVC_Inc(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is handled the same way as in FENNODEX_AIMS_GenerateCorpAction_Inc. The fund
        ''' group and stock code are adjacent Strings, so a swap compiles.
        ''' </summary>
        Public Function FENNODEX_AIMS_GenerateCAVC_Inc(ByVal v_dtDate As Date, ByVal v_sFundGrp As String, ByVal v_sStockCode As String, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncRequest = New RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sFundGrp = v_sFundGrp
            inValue.v_sStockCode = v_sStockCode
            ' The error string is sent after the two codes. Only the string and the Boolean come
            ' back.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_AIMS_GenerateCAVC_IncResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_AIMS_GenerateCAVC_Inc(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FENNODEX_AIMS_GenerateCAVC_IncResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_FENNODEX_AIMS_GenerateNewSecFiltering_Inc(ByVal request As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncRequest) As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_AIMS_GenerateNewSecFiltering_Inc
            ' Message-level call whose request holds only the message string.
            Return MyBase.Channel.FENNODEX_AIMS_GenerateNewSecFiltering_Inc(request)
        End Function
        
        ''' <summary>
        ''' Takes only the ByRef v_sErrMsg, which is sent and then replaced from the response.
        ''' </summary>
        Public Function FENNODEX_AIMS_GenerateNewSecFiltering_Inc(ByRef v_sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncRequest = New RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncRequest()
            ' No date is sent here, unlike the other FENNODEX_AIMS_Generate calls; the string is
            ' the only input.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As RS_RadarPortFolio.FENNODEX_AIMS_GenerateNewSecFiltering_IncResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_AIMS_GenerateNewSecFiltering_Inc(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.FENNODEX_AIMS_GenerateNewSecFiltering_IncResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FENNODEX_GetImportedTransactionProcessFlagX(ByVal request As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXRequest) As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXResponse Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_GetImportedTransactionProcessFlagX
            ' The request holds no values. The response holds the imported-trade table.
            Return MyBase.Channel.FENNODEX_GetImportedTransactionProcessFlagX(request)
        End Function
        
        ''' <summary>
        ''' Returns TmpFENNODEX_AIMS_TradeImportDataTable, the type that
        ''' UpdateTmpFENNODEX_AIMS_TradeImport accepts, so rows fetched here can be edited and sent
        ''' back.
        ''' </summary>
        Public Function FENNODEX_GetImportedTransactionProcessFlagX() As RS_UtilityService.DsProGenFo.TmpFENNODEX_AIMS_TradeImportDataTable
            Dim inValue As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXRequest = New RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXRequest()
            Dim retVal As RS_RadarPortFolio.FENNODEX_GetImportedTransactionProcessFlagXResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).FENNODEX_GetImportedTransactionProcessFlagX(inValue)
            Return retVal.FENNODEX_GetImportedTransactionProcessFlagXResult
        End Function
        
        ''' <summary>
        ''' A direct channel call returning an Integer. It is a separate round trip from
        ''' FENNODEX_GetImportedTransactionProcessFlagX, so the count and a later fetch can disagree
        ''' if rows change between the two calls.
        ''' </summary>
        Public Function FENNODEX_GetImportedTransactionProcessFlagX_Count() As Integer Implements RS_RadarPortFolio.IRadarPortFolioService.FENNODEX_GetImportedTransactionProcessFlagX_Count
            ' This member carries the Implements clause itself, so the operation has no
            ' message-level member and no response object to inspect.
            Return MyBase.Channel.FENNODEX_GetImportedTransactionProcessFlagX_Count()
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateTmpFENNODEX_AIMS_TradeImport(ByVal request As RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportRequest) As RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateTmpFENNODEX_AIMS_TradeImport
            ' Message-level update of the imported-trade table. The reply is not read.
            Return MyBase.Channel.UpdateTmpFENNODEX_AIMS_TradeImport(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub UpdateTmpFENNODEX_AIMS_TradeImport(ByVal v_DT As RS_UtilityService.DsProGenFo.TmpFENNODEX_AIMS_TradeImportDataTable)
            Dim inValue As RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportRequest = New RS_RadarPortFolio.UpdateTmpFENNODEX_AIMS_TradeImportRequest()
            ' The table reference is sent as it is. The caller's rows keep their states after the
            ' call, so passing the same table again resends the same changes.
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateTmpFENNODEX_AIMS_TradeImport(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_Update_aaEqtFreezeTrnLog(ByVal request As RS_RadarPortFolio.Update_aaEqtFreezeTrnLogRequest) As RS_RadarPortFolio.Update_aaEqtFreezeTrnLogResponse Implements RS_RadarPortFolio.IRadarPortFolioService.Update_aaEqtFreezeTrnLog
            ' Passes the freeze-log update through. The reply is not read.
            Return MyBase.Channel.Update_aaEqtFreezeTrnLog(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub Update_aaEqtFreezeTrnLog(ByVal v_DT As RS_MelbeVel.DsProEqtBo.aaEqtFreezeTrnLogDataTable)
            Dim inValue As RS_RadarPortFolio.Update_aaEqtFreezeTrnLogRequest = New RS_RadarPortFolio.Update_aaEqtFreezeTrnLogRequest()
            ' The typed log table goes in without being copied. Its type comes from
            ' RS_MelbeVel.DsProEqtBo.
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).Update_aaEqtFreezeTrnLog(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetExpPaymentByFundNExpNDateNUploaded(ByVal request As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedRequest) As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetExpPaymentByFundNExpNDateNUploaded
            ' Passes the expense-payment query through with its five values.
            Return MyBase.Channel.GetExpPaymentByFundNExpNDateNUploaded(request)
        End Function
        
        ''' <summary>
        ''' v_sUploaded is a String, unlike the Integer upload flag taken by
        ''' GetGSTTrnByFundNPayDate.
        ''' </summary>
        Public Function GetExpPaymentByFundNExpNDateNUploaded(ByVal v_sFundCode As String, ByVal v_sExpType As String, ByVal v_dtPayDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUploaded As String) As RS_CALSAVORateRef.DsProGenGST.LorvoVexExpPaymentTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedRequest = New RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedRequest()
            ' The fund code and expense type are adjacent Strings, followed by the pay and end
            ' dates as adjacent Dates. Either pair can be swapped without a compile error.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sExpType = v_sExpType
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sUploaded = v_sUploaded
            Dim retVal As RS_RadarPortFolio.GetExpPaymentByFundNExpNDateNUploadedResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetExpPaymentByFundNExpNDateNUploaded(inValue)
            Return retVal.GetExpPaymentByFundNExpNDateNUploadedResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveFundExpensesPayment(ByVal request As RS_RadarPortFolio.SaveFundExpensesPaymentRequest) As RS_RadarPortFolio.SaveFundExpensesPaymentResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SaveFundExpensesPayment
            ' Passes the save through. The reply carries sErrMsg and the Boolean.
            Return MyBase.Channel.SaveFundExpensesPayment(request)
        End Function
        
        ''' <summary>
        ''' sErrMsg is sent and then overwritten from the response. The Boolean result has to be
        ''' tested separately. Row states serialize with the table, so calling AcceptChanges before
        ''' this call changes what the service receives.
        ''' </summary>
        Public Function SaveFundExpensesPayment(ByVal v_DT As RS_CALSAVORateRef.DsProGenGST.LorvoVexExpPaymentTrnDataTable, ByRef sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.SaveFundExpensesPaymentRequest = New RS_RadarPortFolio.SaveFundExpensesPaymentRequest()
            ' The typed table is the one that GetExpPaymentByFundNExpNDateNUploaded returns and
            ' CancelFundExpensesPayment accepts, so rows read by the first can be passed here or
            ' to the cancel.
            inValue.v_DT = v_DT
            inValue.sErrMsg = sErrMsg
            Dim retVal As RS_RadarPortFolio.SaveFundExpensesPaymentResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SaveFundExpensesPayment(inValue)
            ' Replaced before the Boolean is read, so by the time the caller tests the result, the
            ' message already holds the reply's text.
            sErrMsg = retVal.sErrMsg
            Return retVal.SaveFundExpensesPaymentResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveFundExpensesPaymentByPaymentIDAction(ByVal request As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionRequest) As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SaveFundExpensesPaymentByPaymentIDAction
            ' Passes the save-by-payment-ID call through. The reply has the same shape as
            ' SaveFundExpensesPayment.
            Return MyBase.Channel.SaveFundExpensesPaymentByPaymentIDAction(request)
        End Function
        
        ''' <summary>
        ''' v_DT is declared as a plain DataTable and needs a TableName to serialize. sErrMsg
        ''' travels both ways, as in SaveFundExpensesPayment.
        ''' </summary>
        Public Function SaveFundExpensesPaymentByPaymentIDAction(ByVal v_DT As DataTable, ByRef sErrMsg As String) As Boolean
            Dim inValue As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionRequest = New RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionRequest()
            ' The untyped table goes in as it is. Unlike SaveFundExpensesPayment, nothing here
            ' ties it to LorvoVexExpPaymentTrnDataTable, so this side accepts any table that has a
            ' TableName.
            inValue.v_DT = v_DT
            inValue.sErrMsg = sErrMsg
            Dim retVal As RS_RadarPortFolio.SaveFundExpensesPaymentByPaymentIDActionResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SaveFundExpensesPaymentByPaymentIDAction(inValue)
            ' Overwritten from the reply even if the caller's text was not empty.
            sErrMsg = retVal.sErrMsg
            Return retVal.SaveFundExpensesPaymentByPaymentIDActionResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_CancelFundExpensesPayment(ByVal request As RS_RadarPortFolio.CancelFundExpensesPaymentRequest) As RS_RadarPortFolio.CancelFundExpensesPaymentResponse Implements RS_RadarPortFolio.IRadarPortFolioService.CancelFundExpensesPayment
            ' Passes the cancel through. The reply is not read.
            Return MyBase.Channel.CancelFundExpensesPayment(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back; only an exception signals that the call failed.
        ''' </summary>
        Public Sub CancelFundExpensesPayment(ByVal v_DT As RS_CALSAVORateRef.DsProGenGST.LorvoVexExpPaymentTrnDataTable)
            Dim inValue As RS_RadarPortFolio.CancelFundExpensesPaymentRequest = New RS_RadarPortFolio.CancelFundExpensesPaymentRequest()
            ' Takes the same typed table as SaveFundExpensesPayment, but returns no Boolean and no
            ' message.
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).CancelFundExpensesPayment(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundExpenses4TranApproval(ByVal request As RS_RadarPortFolio.GetFundExpenses4TranApprovalRequest) As RS_RadarPortFolio.GetFundExpenses4TranApprovalResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFundExpenses4TranApproval
            ' Passes the approval query through unchanged.
            Return MyBase.Channel.GetFundExpenses4TranApproval(request)
        End Function
        
        ''' <summary>
        ''' The pay date and business date are adjacent Dates, followed by the country and company
        ''' IDs as adjacent Strings. Either pair can be swapped without a compile error.
        ''' </summary>
        Public Function GetFundExpenses4TranApproval(ByVal v_dtPayDate As Date, ByVal v_dtBizDate As Date, ByVal v_sCountryID As String, ByVal v_sCompanyID As String) As RS_CALSAVORateRef.DsProGenGST.sp_GetFundExpenses4TranApprovalDataTable
            Dim inValue As RS_RadarPortFolio.GetFundExpenses4TranApprovalRequest = New RS_RadarPortFolio.GetFundExpenses4TranApprovalRequest()
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtBizDate = v_dtBizDate
            inValue.v_sCountryID = v_sCountryID
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As RS_RadarPortFolio.GetFundExpenses4TranApprovalResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFundExpenses4TranApproval(inValue)
            Return retVal.GetFundExpenses4TranApprovalResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByID(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByID
            ' Message-level lookup by one ID.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' Takes a single ID. GetFoDORDAVIOInstructionTrnByMultipleID also takes one String and
        ''' returns the same table type.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByID(ByVal v_sID As String) As RS_UtilityService.DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDRequest = New RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByID(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOInstructionTrn(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFoDORDAVIOInstructionTrn
            ' The request holds no values. The whole reply is the instruction table.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrn(request)
        End Function
        
        ''' <summary>
        ''' No filter is sent. GetFoDORDAVIOInstructionTrnByStatus also sends no value, so the two
        ''' differ only in which operation the service runs.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrn() As RS_UtilityService.DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnRequest = New RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnRequest()
            Dim retVal As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFoDORDAVIOInstructionTrn(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByProductType(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByProductType
            ' Message-level query. Unlike the other instruction lookups, its result is an untyped
            ' DataTable.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns a plain DataTable whose columns are set only by the response.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByProductType(ByVal v_sProductType As String) As DataTable
            Dim inValue As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeRequest = New RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeRequest()
            ' Only the product type is sent.
            inValue.v_sProductType = v_sProductType
            Dim retVal As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByProductTypeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByProductType(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByProductTypeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateFoDORDAVIOInstructionTrn(ByVal request As RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnRequest) As RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateFoDORDAVIOInstructionTrn
            ' Passes the instruction update through. The reply is not read.
            Return MyBase.Channel.UpdateFoDORDAVIOInstructionTrn(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOInstructionTrn(ByVal v_DT As RS_UtilityService.DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnRequest = New RS_RadarPortFolio.UpdateFoDORDAVIOInstructionTrnRequest()
            ' Takes the typed instruction table that the lookups return, so rows read there and
            ' edited come back here with their states.
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateFoDORDAVIOInstructionTrn(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFoDORDAVIOInstructionTrnByStatus(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByStatus
            ' The request holds no values.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByStatus(request)
        End Function
        
        ''' <summary>
        ''' No status value is sent. The request is empty, as in GetFoDORDAVIOInstructionTrn.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByStatus() As RS_UtilityService.DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusRequest = New RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusRequest()
            Dim retVal As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByStatusResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByStatus(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByStatusResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByMultipleID(ByVal request As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDRequest) As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByMultipleID
            ' Message-level lookup whose single String holds the IDs.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByMultipleID(request)
        End Function
        
        ''' <summary>
        ''' The whole ID list travels as one String. This proxy neither splits it nor checks it.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal v_sMultipleID As String) As RS_UtilityService.DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDRequest = New RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDRequest()
            inValue.v_sMultipleID = v_sMultipleID
            Dim retVal As RS_RadarPortFolio.GetFoDORDAVIOInstructionTrnByMultipleIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByMultipleID(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByMultipleIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstHstBNDMaturityDate(ByVal request As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateRequest) As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstHstBNDMaturityDate
            ' Passes the maturity-date update through unchanged.
            Return MyBase.Channel.UpdateMstHstBNDMaturityDate(request)
        End Function
        
        ''' <summary>
        ''' The date comes first and the stock code second. UpdateMstHstBNDMaturityDateMstFlagOne
        ''' has the same signature, so only the method name separates the two operations.
        ''' </summary>
        Public Sub UpdateMstHstBNDMaturityDate(ByVal v_dtMaturityDate As Date, ByVal v_sStockCode As String)
            Dim inValue As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateRequest = New RS_RadarPortFolio.UpdateMstHstBNDMaturityDateRequest()
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sStockCode = v_sStockCode
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstHstBNDMaturityDate(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstHstBNDMaturityDateMstFlagOne(ByVal request As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneRequest) As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstHstBNDMaturityDateMstFlagOne
            ' Message-level form of the second maturity-date update.
            Return MyBase.Channel.UpdateMstHstBNDMaturityDateMstFlagOne(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two values, in the same order, as UpdateMstHstBNDMaturityDate.
        ''' </summary>
        Public Sub UpdateMstHstBNDMaturityDateMstFlagOne(ByVal v_dtMaturityDate As Date, ByVal v_sStockCode As String)
            Dim inValue As RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneRequest = New RS_RadarPortFolio.UpdateMstHstBNDMaturityDateMstFlagOneRequest()
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sStockCode = v_sStockCode
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstHstBNDMaturityDateMstFlagOne(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal request As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest) As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetLorvovexPositionMstHstByMasterFlagMasterID
            ' Passes the lookup by master flag and ID through unchanged.
            Return MyBase.Channel.GetLorvovexPositionMstHstByMasterFlagMasterID(request)
        End Function
        
        ''' <summary>
        ''' The master flag comes first and the master ID second. GetDataByHistoryDateNMasterID puts
        ''' the flag last, after the ID.
        ''' </summary>
        Public Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal v_iMasterFlag As Integer, ByVal v_sMasterID As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest = New RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest()
            ' v_iMasterFlag is an Integer, and this proxy enforces no set of allowed flag values.
            inValue.v_iMasterFlag = v_iMasterFlag
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As RS_RadarPortFolio.GetLorvovexPositionMstHstByMasterFlagMasterIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetLorvovexPositionMstHstByMasterFlagMasterID(inValue)
            Return retVal.GetLorvovexPositionMstHstByMasterFlagMasterIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetMstByCommonCriteria(ByVal request As RS_RadarPortFolio.GetMstByCommonCriteriaRequest) As RS_RadarPortFolio.GetMstByCommonCriteriaResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetMstByCommonCriteria
            ' Message-level query. The request holds the String array.
            Return MyBase.Channel.GetMstByCommonCriteria(request)
        End Function
        
        ''' <summary>
        ''' The array is sent as it is. This proxy checks neither its length nor the contents of any
        ''' slot.
        ''' </summary>
        Public Function GetMstByCommonCriteria(ByVal v_sParam() As String) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Dim inValue As RS_RadarPortFolio.GetMstByCommonCriteriaRequest = New RS_RadarPortFolio.GetMstByCommonCriteriaRequest()
            ' The array reference goes into the request without being copied. An array of three
            ' criteria is sent with three elements, empty ones included.
            inValue.v_sParam = v_sParam
            Dim retVal As RS_RadarPortFolio.GetMstByCommonCriteriaResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetMstByCommonCriteria(inValue)
            Return retVal.GetMstByCommonCriteriaResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetValuation2SpecDate(ByVal request As RS_RadarPortFolio.GetValuation2SpecDateRequest) As RS_RadarPortFolio.GetValuation2SpecDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetValuation2SpecDate
            ' Passes the valuation query through with its two dates.
            Return MyBase.Channel.GetValuation2SpecDate(request)
        End Function
        
        ''' <summary>
        ''' v_dtValDate and v_dtLstValDate are adjacent Dates, so swapping them compiles and sends
        ''' the two dates reversed.
        ''' </summary>
        Public Function GetValuation2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetValuation2SpecDateRequest = New RS_RadarPortFolio.GetValuation2SpecDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As RS_RadarPortFolio.GetValuation2SpecDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetValuation2SpecDate(inValue)
            Return retVal.GetValuation2SpecDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStock(ByVal request As RS_RadarPortFolio.GetStockRequest) As RS_RadarPortFolio.GetStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetStock
            ' Passes the stock lookup through with its five values.
            Return MyBase.Channel.GetStock(request)
        End Function
        
        ''' <summary>
        ''' Four Strings in a row (fund, stock, master ID, product type), so a slip in order
        ''' compiles.
        ''' </summary>
        Public Function GetStock(ByVal qMasterFlag As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal qProductType As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetStockRequest = New RS_RadarPortFolio.GetStockRequest()
            ' qMasterFlag leads as an Integer, in the same way as v_iMasterFlag in
            ' GetLorvovexPositionMstHstByMasterFlagMasterID.
            inValue.qMasterFlag = qMasterFlag
            inValue.qFundCode = qFundCode
            inValue.qStockCode = qStockCode
            inValue.qMasterID = qMasterID
            inValue.qProductType = qProductType
            Dim retVal As RS_RadarPortFolio.GetStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetStock(inValue)
            Return retVal.GetStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetDataByStock(ByVal request As RS_RadarPortFolio.GetDataByStockRequest) As RS_RadarPortFolio.GetDataByStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetDataByStock
            ' Message-level lookup by stock code alone.
            Return MyBase.Channel.GetDataByStock(request)
        End Function
        
        ''' <summary>
        ''' Takes only the stock code. Compared with GetStock, no fund, master or product filter is
        ''' sent.
        ''' </summary>
        Public Function GetDataByStock(ByVal qStockCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetDataByStockRequest = New RS_RadarPortFolio.GetDataByStockRequest()
            inValue.qStockCode = qStockCode
            Dim retVal As RS_RadarPortFolio.GetDataByStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetDataByStock(inValue)
            Return retVal.GetDataByStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddPositionMstHst(ByVal request As RS_RadarPortFolio.AddPositionMstHstRequest) As RS_RadarPortFolio.AddPositionMstHstResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddPositionMstHst
            ' Passes the position history add through. The reply is not read.
            Return MyBase.Channel.AddPositionMstHst(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub AddPositionMstHst(ByVal DT As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable)
            Dim inValue As RS_RadarPortFolio.AddPositionMstHstRequest = New RS_RadarPortFolio.AddPositionMstHstRequest()
            ' The typed table is the one that GetStock, GetDataByStock and GetMultiPurposeHolding
            ' return. Rows keep their states after the call.
            inValue.DT = DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddPositionMstHst(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstHst_UnderlyingUpload(ByVal request As RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadRequest) As RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstHst_UnderlyingUpload
            ' Passes the underlying upload through unchanged.
            Return MyBase.Channel.UpdateMstHst_UnderlyingUpload(request)
        End Function
        
        ''' <summary>
        ''' v_DT is declared as a plain DataTable and needs a TableName to serialize. Nothing is
        ''' returned.
        ''' </summary>
        Public Sub UpdateMstHst_UnderlyingUpload(ByVal v_dtHistoryDate As Date, ByVal v_iType As Integer, ByVal v_DT As DataTable)
            Dim inValue As RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadRequest = New RS_RadarPortFolio.UpdateMstHst_UnderlyingUploadRequest()
            ' Here the table comes last, after the date and the Integer type. In
            ' EInvoiceTmpInsert, SaveSplitCorpEvtTrn and ReverseIRSEvent the table comes first.
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_iType = v_iType
            inValue.v_DT = v_DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstHst_UnderlyingUpload(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByHistoryDateNMasterID(ByVal request As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDRequest) As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetDataByHistoryDateNMasterID
            ' Passes the lookup by history date and master ID through unchanged.
            Return MyBase.Channel.GetDataByHistoryDateNMasterID(request)
        End Function
        
        ''' <summary>
        ''' The master flag comes last here, after the ID.
        ''' GetLorvovexPositionMstHstByMasterFlagMasterID takes the flag first.
        ''' </summary>
        Public Function GetDataByHistoryDateNMasterID(ByVal v_dtHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_iMasterFlag As Integer) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDRequest = New RS_RadarPortFolio.GetDataByHistoryDateNMasterIDRequest()
            ' Returns the same result type as GetLorvovexPositionMstHstByMasterFlagMasterID, with
            ' the history date added in front.
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iMasterFlag = v_iMasterFlag
            Dim retVal As RS_RadarPortFolio.GetDataByHistoryDateNMasterIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetDataByHistoryDateNMasterID(inValue)
            Return retVal.GetDataByHistoryDateNMasterIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetBonusFreezeTrnBYStockCode(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeRequest) As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetBonusFreezeTrnBYStockCode
            ' Message-level bonus-freeze lookup by stock code.
            Return MyBase.Channel.GetBonusFreezeTrnBYStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the view table pvaaEqtBonusFreezeUnitTrnViewDataTable. This is a different type
        ''' from aaEqtBonusFreezeUnitTrnDataTable, which the ByMasterID and ByqFreezeID lookups
        ''' return and AddNewBonusFreezeTrn accepts.
        ''' </summary>
        Public Function GetBonusFreezeTrnBYStockCode(ByVal StockCode As String) As RS_MelbeVel.DsProEqtBo.pvaaEqtBonusFreezeUnitTrnViewDataTable
            Dim inValue As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeRequest = New RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_RadarPortFolio.GetBonusFreezeTrnBYStockCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetBonusFreezeTrnBYStockCode(inValue)
            Return retVal.GetBonusFreezeTrnBYStockCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranSettMasterDetails(ByVal request As RS_RadarPortFolio.GetTranSettMasterDetailsRequest) As RS_RadarPortFolio.GetTranSettMasterDetailsResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetTranSettMasterDetails
            ' Passes the transaction settlement-master detail query through unchanged.
            Return MyBase.Channel.GetTranSettMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list as GetSettMasterDetails; only the returned table type
        ''' differs.
        ''' </summary>
        Public Function GetTranSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Dim inValue As RS_RadarPortFolio.GetTranSettMasterDetailsRequest = New RS_RadarPortFolio.GetTranSettMasterDetailsRequest()
            ' TrnID, FundCode and StockCode are three adjacent Strings, so any two can be swapped
            ' without a compile error.
            inValue.TrnID = TrnID
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.TradeDate = TradeDate
            Dim retVal As RS_RadarPortFolio.GetTranSettMasterDetailsResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetTranSettMasterDetails(inValue)
            Return retVal.GetTranSettMasterDetailsResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenAccountMov(ByVal request As RS_RadarPortFolio.GenAccountMovRequest) As RS_RadarPortFolio.GenAccountMovResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GenAccountMov
            ' Passes the account-movement generation through with its seven values.
            Return MyBase.Channel.GenAccountMov(request)
        End Function
        
        ''' <summary>
        ''' Takes the same seven kinds of value as AccountMovDtl in a different order. Here the two
        ''' dates come second and third and the GL code fifth; in AccountMovDtl the GL code is
        ''' second. coID, fundcode, GLcode and tranID are all Strings, so a slip in order compiles.
        ''' </summary>
        Public Function GenAccountMov(ByVal coID As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fundcode As String, ByVal GLcode As String, ByVal ishowrelatedGL As Integer, ByVal tranID As String) As RS_JALVIVIK.DsProGenBo.sp_GenAccountMovementDataTable
            Dim inValue As RS_RadarPortFolio.GenAccountMovRequest = New RS_RadarPortFolio.GenAccountMovRequest()
            inValue.coID = coID
            inValue.MaxTBDate = MaxTBDate
            inValue.BoBizDate = BoBizDate
            inValue.fundcode = fundcode
            inValue.GLcode = GLcode
            ' ishowrelatedGL is an Integer. AccountMovDtl takes the same kind of value as
            ' showRelated.
            inValue.ishowrelatedGL = ishowrelatedGL
            inValue.tranID = tranID
            Dim retVal As RS_RadarPortFolio.GenAccountMovResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GenAccountMov(inValue)
            Return retVal.GenAccountMovResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AccountMovement(ByVal request As RS_RadarPortFolio.AccountMovementRequest) As RS_RadarPortFolio.AccountMovementResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AccountMovement
            ' Passes the account-movement query through unchanged.
            Return MyBase.Channel.AccountMovement(request)
        End Function
        
        ''' <summary>
        ''' The two dates come first, then criteria, fund and company ID as Strings. coID comes last
        ''' here but first in GenAccountMov and AccountMovDtl.
        ''' </summary>
        Public Function AccountMovement(ByVal fromDate As Date, ByVal toDate As Date, ByVal criteria As String, ByVal fund As String, ByVal coID As String) As RS_JALVIVIK.DsProGenBo.sp_AccountMovementDataTable
            Dim inValue As RS_RadarPortFolio.AccountMovementRequest = New RS_RadarPortFolio.AccountMovementRequest()
            inValue.fromDate = fromDate
            inValue.toDate = toDate
            inValue.criteria = criteria
            inValue.fund = fund
            inValue.coID = coID
            Dim retVal As RS_RadarPortFolio.AccountMovementResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AccountMovement(inValue)
            Return retVal.AccountMovementResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AccountMovDtl(ByVal request As RS_RadarPortFolio.AccountMovDtlRequest) As RS_RadarPortFolio.AccountMovDtlResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AccountMovDtl
            ' Passes the movement-detail query through unchanged.
            Return MyBase.Channel.AccountMovDtl(request)
        End Function
        
        ''' <summary>
        ''' The GL code sits in second place here, while GenAccountMov puts it after the dates and
        ''' the fund. Check the order when moving a call between the two.
        ''' </summary>
        Public Function AccountMovDtl(ByVal coID As String, ByVal GLcode As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fund As String, ByVal showRelated As Integer, ByVal TranID As String) As RS_JALVIVIK.DsProGenBo.sp_AccMovementDtlDataTable
            Dim inValue As RS_RadarPortFolio.AccountMovDtlRequest = New RS_RadarPortFolio.AccountMovDtlRequest()
            inValue.coID = coID
            inValue.GLcode = GLcode
            inValue.MaxTBDate = MaxTBDate
            inValue.BoBizDate = BoBizDate
            inValue.fund = fund
            ' TranID is the last value here, as it is in GenAccountMov.
            inValue.showRelated = showRelated
            inValue.TranID = TranID
            Dim retVal As RS_RadarPortFolio.AccountMovDtlResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AccountMovDtl(inValue)
            Return retVal.AccountMovDtlResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettMasterDetails(ByVal request As RS_RadarPortFolio.GetSettMasterDetailsRequest) As RS_RadarPortFolio.GetSettMasterDetailsResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettMasterDetails
            ' Passes the settlement master query through unchanged.
            Return MyBase.Channel.GetSettMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' TradeDate is the only Date and comes last. The three Strings before it are adjacent, so
        ''' a swap among them compiles.
        ''' </summary>
        Public Function GetSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionSettMasterDetailSelectDataTable
            Dim inValue As RS_RadarPortFolio.GetSettMasterDetailsRequest = New RS_RadarPortFolio.GetSettMasterDetailsRequest()
            inValue.TrnID = TrnID
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.TradeDate = TradeDate
            Dim retVal As RS_RadarPortFolio.GetSettMasterDetailsResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettMasterDetails(inValue)
            Return retVal.GetSettMasterDetailsResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettlementMasterDetails(ByVal request As RS_RadarPortFolio.GetSettlementMasterDetailsRequest) As RS_RadarPortFolio.GetSettlementMasterDetailsResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettlementMasterDetails
            ' Passes the settlement master query, keyed by settlement ID, through unchanged.
            Return MyBase.Channel.GetSettlementMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' Same shape as GetSettMasterDetails, but the third String is a CP code rather than a
        ''' stock code, and the ID is a settlement ID.
        ''' </summary>
        Public Function GetSettlementMasterDetails(ByVal SettleID As String, ByVal FundCode As String, ByVal CPCode As String, ByVal SettleDate As Date) As RS_JALVIVIK.DsProGenBo.pLorvoVexSettlementMasterDetailSelectDataTable
            Dim inValue As RS_RadarPortFolio.GetSettlementMasterDetailsRequest = New RS_RadarPortFolio.GetSettlementMasterDetailsRequest()
            ' SettleID, FundCode and CPCode are adjacent Strings, so a swap among them compiles.
            inValue.SettleID = SettleID
            inValue.FundCode = FundCode
            inValue.CPCode = CPCode
            inValue.SettleDate = SettleDate
            Dim retVal As RS_RadarPortFolio.GetSettlementMasterDetailsResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettlementMasterDetails(inValue)
            Return retVal.GetSettlementMasterDetailsResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnsettleTrnByPayDateandProductType(ByVal request As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeRequest) As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetUnsettleTrnByPayDateandProductType
            ' Passes the unsettled-transaction query through unchanged.
            Return MyBase.Channel.GetUnsettleTrnByPayDateandProductType(request)
        End Function
        
        ''' <summary>
        ''' Takes the pay date, then the product type.
        ''' GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag returns the same table type and
        ''' adds three more Strings.
        ''' </summary>
        Public Function GetUnsettleTrnByPayDateandProductType(ByVal PayDate As Date, ByVal ProductType As String) As RS_JALVIVIK.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeRequest = New RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeRequest()
            inValue.PayDate = PayDate
            inValue.ProductType = ProductType
            Dim retVal As RS_RadarPortFolio.GetUnsettleTrnByPayDateandProductTypeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetUnsettleTrnByPayDateandProductType(inValue)
            Return retVal.GetUnsettleTrnByPayDateandProductTypeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag(ByVal request As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagRequest) As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag
            ' Message-level query with five values.
            Return MyBase.Channel.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag(request)
        End Function
        
        ''' <summary>
        ''' The request carries only these five values; there is no separate UT flag argument.
        ''' </summary>
        Public Function GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag(ByVal PayDate As Date, ByVal ProductType As String, ByVal FundCode As String, ByVal StockCode As String, ByVal CPCode As String) As RS_JALVIVIK.DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagRequest = New RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagRequest()
            inValue.PayDate = PayDate
            inValue.ProductType = ProductType
            ' FundCode, StockCode and CPCode follow ProductType, making four adjacent Strings, so
            ' a swap among them compiles.
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.CPCode = CPCode
            Dim retVal As RS_RadarPortFolio.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlag(inValue)
            Return retVal.GetUnsettleTrnByPayDateProdtypeFundStockCPCodeUTFlagResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnReversedTrnByTradeDateandProductType(ByVal request As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeRequest) As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetUnReversedTrnByTradeDateandProductType
            ' Passes the unreversed-transaction query through unchanged.
            Return MyBase.Channel.GetUnReversedTrnByTradeDateandProductType(request)
        End Function
        
        ''' <summary>
        ''' Takes the trade date, then the product type, in the same order as
        ''' GetUnsettleTrnByPayDateandProductType.
        ''' </summary>
        Public Function GetUnReversedTrnByTradeDateandProductType(ByVal TradeDate As Date, ByVal ProductType As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeRequest = New RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeRequest()
            inValue.TradeDate = TradeDate
            inValue.ProductType = ProductType
            Dim retVal As RS_RadarPortFolio.GetUnReversedTrnByTradeDateandProductTypeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetUnReversedTrnByTradeDateandProductType(inValue)
            Return retVal.GetUnReversedTrnByTradeDateandProductTypeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetTranByEventID(ByVal request As RS_RadarPortFolio.GetTranByEventIDRequest) As RS_RadarPortFolio.GetTranByEventIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetTranByEventID
            ' Message-level lookup by one transaction ID.
            Return MyBase.Channel.GetTranByEventID(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named TranID, and its value goes into the request's TranID property.
        ''' </summary>
        Public Function GetTranByEventID(ByVal TranID As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetTranByEventIDRequest = New RS_RadarPortFolio.GetTranByEventIDRequest()
            inValue.TranID = TranID
            Dim retVal As RS_RadarPortFolio.GetTranByEventIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetTranByEventID(inValue)
            Return retVal.GetTranByEventIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetTranByEInvoiceCode(ByVal request As RS_RadarPortFolio.GetTranByEInvoiceCodeRequest) As RS_RadarPortFolio.GetTranByEInvoiceCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetTranByEInvoiceCode
            ' Message-level lookup by e-invoice code.
            Return MyBase.Channel.GetTranByEInvoiceCode(request)
        End Function
        
        ''' <summary>
        ''' Returns TmpEInvoiceHstDataTable from RS_CALSAVORateRef.DsProGenGST.
        ''' </summary>
        Public Function GetTranByEInvoiceCode(ByVal EInvoiceCode As String) As RS_CALSAVORateRef.DsProGenGST.TmpEInvoiceHstDataTable
            Dim inValue As RS_RadarPortFolio.GetTranByEInvoiceCodeRequest = New RS_RadarPortFolio.GetTranByEInvoiceCodeRequest()
            inValue.EInvoiceCode = EInvoiceCode
            Dim retVal As RS_RadarPortFolio.GetTranByEInvoiceCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetTranByEInvoiceCode(inValue)
            Return retVal.GetTranByEInvoiceCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_DeleteEInvoiceCPByCPCode(ByVal request As RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeRequest) As RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.DeleteEInvoiceCPByCPCode
            ' Passes the delete through. The reply is not read.
            Return MyBase.Channel.DeleteEInvoiceCPByCPCode(request)
        End Function
        
        ''' <summary>
        ''' One counterparty code goes in and nothing comes back. GetEInvoiceCPByCPCode takes the
        ''' same code and can show the row it refers to before the delete.
        ''' </summary>
        Public Sub DeleteEInvoiceCPByCPCode(ByVal v_sCPCode As String)
            Dim inValue As RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeRequest = New RS_RadarPortFolio.DeleteEInvoiceCPByCPCodeRequest()
            inValue.v_sCPCode = v_sCPCode
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).DeleteEInvoiceCPByCPCode(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEInvoiceCP(ByVal request As RS_RadarPortFolio.GetEInvoiceCPRequest) As RS_RadarPortFolio.GetEInvoiceCPResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetEInvoiceCP
            ' The request holds no values. The reply carries the counterparty table.
            Return MyBase.Channel.GetEInvoiceCP(request)
        End Function
        
        ''' <summary>
        ''' Returns the rows the service sends, in the counterparty table type; the by-code lookup
        ''' returns the same type.
        ''' </summary>
        Public Function GetEInvoiceCP() As RS_CALSAVORateRef.DsProGenGST.aaAAAEInvoiceCounterPartyCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetEInvoiceCPRequest = New RS_RadarPortFolio.GetEInvoiceCPRequest()
            Dim retVal As RS_RadarPortFolio.GetEInvoiceCPResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetEInvoiceCP(inValue)
            Return retVal.GetEInvoiceCPResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetSettBySettID(ByVal request As RS_RadarPortFolio.GetSettBySettIDRequest) As RS_RadarPortFolio.GetSettBySettIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettBySettID
            ' Message-level settlement lookup.
            Return MyBase.Channel.GetSettBySettID(request)
        End Function
        
        ''' <summary>
        ''' Sett is copied into the request property of the same name. The result is
        ''' LorvoVexSettlementTrnDataTable, the type that GetsettleTrnByAccDate also returns.
        ''' </summary>
        Public Function GetSettBySettID(ByVal Sett As String) As RS_JALVIVIK.DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetSettBySettIDRequest = New RS_RadarPortFolio.GetSettBySettIDRequest()
            inValue.Sett = Sett
            Dim retVal As RS_RadarPortFolio.GetSettBySettIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettBySettID(inValue)
            Return retVal.GetSettBySettIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTranByTradeDate(ByVal request As RS_RadarPortFolio.GetTranByTradeDateRequest) As RS_RadarPortFolio.GetTranByTradeDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetTranByTradeDate
            ' Passes the trade-date query through unchanged.
            Return MyBase.Channel.GetTranByTradeDate(request)
        End Function
        
        ''' <summary>
        ''' The three ov_ Strings follow the date, in fund, stock, product type order.
        ''' GetSettByAccDate uses the same order.
        ''' </summary>
        Public Function GetTranByTradeDate(ByVal v_dtTradeDate As Date, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sProductType As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetTranByTradeDateRequest = New RS_RadarPortFolio.GetTranByTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sProductType = ov_sProductType
            Dim retVal As RS_RadarPortFolio.GetTranByTradeDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetTranByTradeDate(inValue)
            Return retVal.GetTranByTradeDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettByAccDate(ByVal request As RS_RadarPortFolio.GetSettByAccDateRequest) As RS_RadarPortFolio.GetSettByAccDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettByAccDate
            ' Passes the accounting-date settlement query through unchanged.
            Return MyBase.Channel.GetSettByAccDate(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as GetTranByTradeDate but is keyed by the accounting date. The result
        ''' is pLorvoVexSettTranDataTable.
        ''' </summary>
        Public Function GetSettByAccDate(ByVal v_dtAccDate As Date, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sProductType As String) As RS_JALVIVIK.DsProGenBo.pLorvoVexSettTranDataTable
            Dim inValue As RS_RadarPortFolio.GetSettByAccDateRequest = New RS_RadarPortFolio.GetSettByAccDateRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sProductType = ov_sProductType
            Dim retVal As RS_RadarPortFolio.GetSettByAccDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettByAccDate(inValue)
            Return retVal.GetSettByAccDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateTranReverse(ByVal request As RS_RadarPortFolio.UpdateTranReverseRequest) As RS_RadarPortFolio.UpdateTranReverseResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateTranReverse
            ' Passes the transaction reversal update through unchanged.
            Return MyBase.Channel.UpdateTranReverse(request)
        End Function
        
        ''' <summary>
        ''' Takes a transaction ID and a reversal date. UpdateSettReverse has the same signature, so
        ''' only the method name separates the two.
        ''' </summary>
        Public Sub UpdateTranReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)
            Dim inValue As RS_RadarPortFolio.UpdateTranReverseRequest = New RS_RadarPortFolio.UpdateTranReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateTranReverse(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettReverse(ByVal request As RS_RadarPortFolio.UpdateSettReverseRequest) As RS_RadarPortFolio.UpdateSettReverseResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateSettReverse
            ' Message-level settlement reversal update.
            Return MyBase.Channel.UpdateSettReverse(request)
        End Function
        
        ''' <summary>
        ''' The ID parameter is named v_sTranID here too, the same name as in UpdateTranReverse.
        ''' </summary>
        Public Sub UpdateSettReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)
            Dim inValue As RS_RadarPortFolio.UpdateSettReverseRequest = New RS_RadarPortFolio.UpdateSettReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateSettReverse(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateTranPayDate(ByVal request As RS_RadarPortFolio.UpdateTranPayDateRequest) As RS_RadarPortFolio.UpdateTranPayDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateTranPayDate
            ' Passes the pay-date update through unchanged.
            Return MyBase.Channel.UpdateTranPayDate(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as UpdateTranReverse, an ID then a Date, so calling the wrong one of
        ''' the two compiles and sends the date to the other operation.
        ''' </summary>
        Public Sub UpdateTranPayDate(ByVal v_sTranID As String, ByVal v_dtPayDate As Date)
            Dim inValue As RS_RadarPortFolio.UpdateTranPayDateRequest = New RS_RadarPortFolio.UpdateTranPayDateRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtPayDate = v_dtPayDate
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateTranPayDate(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettlementTrnBySettleIDForCshMaturity(ByVal request As RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityRequest) As RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateSettlementTrnBySettleIDForCshMaturity
            ' Passes the settlement update for cash maturity through unchanged.
            Return MyBase.Channel.UpdateSettlementTrnBySettleIDForCshMaturity(request)
        End Function
        
        ''' <summary>
        ''' The proceed amount travels as Decimal.
        ''' </summary>
        Public Sub UpdateSettlementTrnBySettleIDForCshMaturity(ByVal v_sSettleID As String, ByVal v_dbProceed As Decimal)
            Dim inValue As RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityRequest = New RS_RadarPortFolio.UpdateSettlementTrnBySettleIDForCshMaturityRequest()
            inValue.v_sSettleID = v_sSettleID
            ' A Double amount such as 1234.56 has to be converted to Decimal for this slot. Once
            ' converted, the Decimal holds the two decimal places exactly.
            inValue.v_dbProceed = v_dbProceed
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateSettlementTrnBySettleIDForCshMaturity(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettlementView(ByVal request As RS_RadarPortFolio.GetSettlementViewRequest) As RS_RadarPortFolio.GetSettlementViewResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettlementView
            ' Passes the settlement view query through unchanged.
            Return MyBase.Channel.GetSettlementView(request)
        End Function
        
        ''' <summary>
        ''' The product type comes first here, then the date, fund and stock. GetSettByAccDate and
        ''' GetTranByTradeDate take the product type last.
        ''' </summary>
        Public Function GetSettlementView(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, ByVal ov_sFund As String, ByVal ov_sStock As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexSettlementTrnReversalDataTable
            Dim inValue As RS_RadarPortFolio.GetSettlementViewRequest = New RS_RadarPortFolio.GetSettlementViewRequest()
            ' The product type goes first as a String, then the Date, then the two ov_ Strings.
            inValue.v_sProdType = v_sProdType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.ov_sFund = ov_sFund
            inValue.ov_sStock = ov_sStock
            Dim retVal As RS_RadarPortFolio.GetSettlementViewResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettlementView(inValue)
            Return retVal.GetSettlementViewResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSettlementViewbyTrnCode(ByVal request As RS_RadarPortFolio.GetSettlementViewbyTrnCodeRequest) As RS_RadarPortFolio.GetSettlementViewbyTrnCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetSettlementViewbyTrnCode
            ' Message-level view query that includes the transaction code.
            Return MyBase.Channel.GetSettlementViewbyTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Same order as GetSettlementView, with v_sTrnCode inserted after the date.
        ''' </summary>
        Public Function GetSettlementViewbyTrnCode(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, ByVal v_sTrnCode As String, ByVal ov_sFund As String, ByVal ov_sStock As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexSettlementTrnReversalDataTable
            Dim inValue As RS_RadarPortFolio.GetSettlementViewbyTrnCodeRequest = New RS_RadarPortFolio.GetSettlementViewbyTrnCodeRequest()
            inValue.v_sProdType = v_sProdType
            inValue.v_dtAccDate = v_dtAccDate
            ' v_sTrnCode sits between the date and the fund. Moving a call over from
            ' GetSettlementView means inserting it in third place.
            inValue.v_sTrnCode = v_sTrnCode
            inValue.ov_sFund = ov_sFund
            inValue.ov_sStock = ov_sStock
            Dim retVal As RS_RadarPortFolio.GetSettlementViewbyTrnCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetSettlementViewbyTrnCode(inValue)
            Return retVal.GetSettlementViewbyTrnCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettlementTrnbyTrnID(ByVal request As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDRequest) As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateSettlementTrnbyTrnID
            ' Passes the settlement update through. The reply carries the Boolean.
            Return MyBase.Channel.UpdateSettlementTrnbyTrnID(request)
        End Function
        
        ''' <summary>
        ''' Several transaction IDs go out in one call as v_sTrnArr. The single Boolean result
        ''' covers the whole call, so no per-ID outcome is reported here.
        ''' </summary>
        Public Function UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String) As Boolean
            Dim inValue As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDRequest = New RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDRequest()
            ' The array is sent whole. An empty array still makes a full round trip.
            inValue.v_sTrnArr = v_sTrnArr
            ' v_bBackDated and v_dtAccDate are sent together, and the date goes out whatever the
            ' flag's value.
            inValue.v_bBackDated = v_bBackDated
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sPayRef = v_sPayRef
            inValue.v_sRemarks = v_sRemarks
            Dim retVal As RS_RadarPortFolio.UpdateSettlementTrnbyTrnIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateSettlementTrnbyTrnID(inValue)
            Return retVal.UpdateSettlementTrnbyTrnIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TranReverse(ByVal request As RS_RadarPortFolio.TranReverseRequest) As RS_RadarPortFolio.TranReverseResponse Implements RS_RadarPortFolio.IRadarPortFolioService.TranReverse
            ' Passes the reversal through unchanged.
            Return MyBase.Channel.TranReverse(request)
        End Function
        
        ''' <summary>
        ''' The new accounting date comes before the reversal date. SettReverse takes these two
        ''' dates in the opposite order. Both are Date, so a swap compiles and sends the wrong
        ''' dates.
        ''' </summary>
        Public Sub TranReverse(ByVal v_sTranID As String, ByVal v_dtNewAccDate As Date, ByVal v_dtRevDate As Date)
            Dim inValue As RS_RadarPortFolio.TranReverseRequest = New RS_RadarPortFolio.TranReverseRequest()
            inValue.v_sTranID = v_sTranID
            ' The new accounting date comes first, then the reversal date. Each is copied into its
            ' own property by name.
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).TranReverse(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CouponCapitaliseReverse(ByVal request As RS_RadarPortFolio.CouponCapitaliseReverseRequest) As RS_RadarPortFolio.CouponCapitaliseReverseResponse Implements RS_RadarPortFolio.IRadarPortFolioService.CouponCapitaliseReverse
            ' Passes the coupon-capitalisation reversal through unchanged.
            Return MyBase.Channel.CouponCapitaliseReverse(request)
        End Function
        
        ''' <summary>
        ''' The dates are in the same order as TranReverse: new accounting date, then reversal date.
        ''' v_sOriEventID is added last.
        ''' </summary>
        Public Sub CouponCapitaliseReverse(ByVal v_sTranID As String, ByVal v_dtNewAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sOriEventID As String)
            Dim inValue As RS_RadarPortFolio.CouponCapitaliseReverseRequest = New RS_RadarPortFolio.CouponCapitaliseReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_dtRevDate = v_dtRevDate
            ' v_sOriEventID is a String like v_sTranID, so the two IDs can be swapped without a
            ' compile error even though one is first and the other last.
            inValue.v_sOriEventID = v_sOriEventID
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).CouponCapitaliseReverse(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddAcc(ByVal request As RS_RadarPortFolio.AddAccRequest) As RS_RadarPortFolio.AddAccResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddAcc
            ' Message-level add. Its response carries the table that is copied back into r_DRTran.
            Return MyBase.Channel.AddAcc(request)
        End Function
        
        ''' <summary>
        ''' ByRef. After the call r_DRTran refers to the table from the response, so results must be
        ''' read through this variable, not through an earlier reference to the table passed in. An
        ''' exception leaves it unchanged.
        ''' </summary>
        Public Sub AddAcc(ByRef r_DRTran As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_RadarPortFolio.AddAccRequest = New RS_RadarPortFolio.AddAccRequest()
            ' The caller's table goes out, and a new table object built from the reply replaces it
            ' in the variable. Event handlers or bindings attached to the old table do not move to
            ' the new one.
            inValue.r_DRTran = r_DRTran
            Dim retVal As RS_RadarPortFolio.AddAccResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddAcc(inValue)
            r_DRTran = retVal.r_DRTran
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_CommitTran(ByVal request As RS_RadarPortFolio.CommitTranRequest) As RS_RadarPortFolio.CommitTranResponse Implements RS_RadarPortFolio.IRadarPortFolioService.CommitTran
            ' Message-level commit. Its response carries the table that is copied back into
            ' r_DTTran.
            Return MyBase.Channel.CommitTran(request)
        End Function
        
        ''' <summary>
        ''' Same ByRef handling as AddAcc: r_DTTran is rebound to the response table only when the
        ''' call returns normally.
        ''' </summary>
        Public Sub CommitTran(ByRef r_DTTran As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_RadarPortFolio.CommitTranRequest = New RS_RadarPortFolio.CommitTranRequest()
            ' AddAcc and CommitTran both take this table type ByRef, so a table returned by one
            ' can be passed straight to the other.
            inValue.r_DTTran = r_DTTran
            Dim retVal As RS_RadarPortFolio.CommitTranResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).CommitTran(inValue)
            r_DTTran = retVal.r_DTTran
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetBonusFreezeTrnByMasterID(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDRequest) As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetBonusFreezeTrnByMasterID
            ' Message-level lookup by master ID.
            Return MyBase.Channel.GetBonusFreezeTrnByMasterID(request)
        End Function
        
        ''' <summary>
        ''' Returns aaEqtBonusFreezeUnitTrnDataTable, the type that AddNewBonusFreezeTrn takes.
        ''' </summary>
        Public Function GetBonusFreezeTrnByMasterID(ByVal MasterID As String) As RS_MelbeVel.DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDRequest = New RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDRequest()
            inValue.MasterID = MasterID
            Dim retVal As RS_RadarPortFolio.GetBonusFreezeTrnByMasterIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetBonusFreezeTrnByMasterID(inValue)
            Return retVal.GetBonusFreezeTrnByMasterIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetBonusFreezeTrnByqFreezeID(ByVal request As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDRequest) As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetBonusFreezeTrnByqFreezeID
            ' Message-level lookup by freeze ID.
            Return MyBase.Channel.GetBonusFreezeTrnByqFreezeID(request)
        End Function
        
        ''' <summary>
        ''' Returns the same type as GetBonusFreezeTrnByMasterID; only the key differs.
        ''' </summary>
        Public Function GetBonusFreezeTrnByqFreezeID(ByVal qFreezeID As String) As RS_MelbeVel.DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDRequest = New RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDRequest()
            inValue.qFreezeID = qFreezeID
            Dim retVal As RS_RadarPortFolio.GetBonusFreezeTrnByqFreezeIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetBonusFreezeTrnByqFreezeID(inValue)
            Return retVal.GetBonusFreezeTrnByqFreezeIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddNewBonusFreezeTrn(ByVal request As RS_RadarPortFolio.AddNewBonusFreezeTrnRequest) As RS_RadarPortFolio.AddNewBonusFreezeTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddNewBonusFreezeTrn
            ' Passes the bonus-freeze add through. The reply is not read.
            Return MyBase.Channel.AddNewBonusFreezeTrn(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub AddNewBonusFreezeTrn(ByVal DT As RS_MelbeVel.DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable)
            Dim inValue As RS_RadarPortFolio.AddNewBonusFreezeTrnRequest = New RS_RadarPortFolio.AddNewBonusFreezeTrnRequest()
            ' The table goes in with its row states, and the caller's object keeps those states
            ' after the call.
            inValue.DT = DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddNewBonusFreezeTrn(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetAllTrnByCommonCriteria(ByVal request As RS_RadarPortFolio.GetAllTrnByCommonCriteriaRequest) As RS_RadarPortFolio.GetAllTrnByCommonCriteriaResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetAllTrnByCommonCriteria
            ' Message-level query with the criteria array.
            Return MyBase.Channel.GetAllTrnByCommonCriteria(request)
        End Function
        
        ''' <summary>
        ''' The array is sent as it is, as in GetMstByCommonCriteria.
        ''' </summary>
        Public Function GetAllTrnByCommonCriteria(ByVal v_sParam() As String) As RS_JALVIVIK.DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetAllTrnByCommonCriteriaRequest = New RS_RadarPortFolio.GetAllTrnByCommonCriteriaRequest()
            ' Returns v_LorvoVexPositionTrnDataTable, the view type that GetCorpEvtSplitList and
            ' GetUnReversedTrnByTradeDateandProductType also return.
            inValue.v_sParam = v_sParam
            Dim retVal As RS_RadarPortFolio.GetAllTrnByCommonCriteriaResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetAllTrnByCommonCriteria(inValue)
            Return retVal.GetAllTrnByCommonCriteriaResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pPriceChangeCheck(ByVal request As RS_RadarPortFolio.pPriceChangeCheckRequest) As RS_RadarPortFolio.pPriceChangeCheckResponse Implements RS_RadarPortFolio.IRadarPortFolioService.pPriceChangeCheck
            ' Passes the price change check through unchanged.
            Return MyBase.Channel.pPriceChangeCheck(request)
        End Function
        
        ''' <summary>
        ''' UTFlag is a Short, not a Boolean or an Integer. date1 and date2 are adjacent Dates, so a
        ''' swap compiles.
        ''' </summary>
        Public Function pPriceChangeCheck(ByVal date1 As Date, ByVal date2 As Date, ByVal companyID As String, ByVal fund As String, ByVal corpEvent As String, ByVal UTFlag As Short) As RS_JALVIVIK.DsProGenBo.pPriceChangeCheckDataTable
            Dim inValue As RS_RadarPortFolio.pPriceChangeCheckRequest = New RS_RadarPortFolio.pPriceChangeCheckRequest()
            inValue.date1 = date1
            inValue.date2 = date2
            inValue.companyID = companyID
            inValue.fund = fund
            inValue.corpEvent = corpEvent
            ' UTFlag is a Short, with a range of -32768 to 32767. An Integer such as 40000 cannot
            ' be narrowed into it.
            inValue.UTFlag = UTFlag
            Dim retVal As RS_RadarPortFolio.pPriceChangeCheckResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).pPriceChangeCheck(inValue)
            Return retVal.pPriceChangeCheckResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function pGetLimitPercentage(ByVal request As RS_RadarPortFolio.pGetLimitPercentageRequest) As RS_RadarPortFolio.pGetLimitPercentageResponse Implements RS_RadarPortFolio.IRadarPortFolioService.pGetLimitPercentage
            ' The request holds no values. The reply carries the limit table.
            Return MyBase.Channel.pGetLimitPercentage(request)
        End Function
        
        ''' <summary>
        ''' Takes nothing. GetPriceChangeLimitByCorpEvtType returns the same table type, filtered by
        ''' one event type.
        ''' </summary>
        Public Function pGetLimitPercentage() As RS_JALVIVIK.DsProGenBo.pGetLimitPercentageDataTable
            Dim inValue As RS_RadarPortFolio.pGetLimitPercentageRequest = New RS_RadarPortFolio.pGetLimitPercentageRequest()
            Dim retVal As RS_RadarPortFolio.pGetLimitPercentageResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).pGetLimitPercentage(inValue)
            Return retVal.pGetLimitPercentageResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetPriceChangeLimitByCorpEvtType(ByVal request As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeRequest) As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetPriceChangeLimitByCorpEvtType
            ' Message-level limit lookup.
            Return MyBase.Channel.GetPriceChangeLimitByCorpEvtType(request)
        End Function
        
        Public Function GetPriceChangeLimitByCorpEvtType(ByVal ABFCorpEvent As String) As RS_JALVIVIK.DsProGenBo.pGetLimitPercentageDataTable
            Dim inValue As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeRequest = New RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeRequest()
            inValue.ABFCorpEvent = ABFCorpEvent
            Dim retVal As RS_RadarPortFolio.GetPriceChangeLimitByCorpEvtTypeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetPriceChangeLimitByCorpEvtType(inValue)
            Return retVal.GetPriceChangeLimitByCorpEvtTypeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_AddPositionTrn(ByVal request As RS_RadarPortFolio.AddPositionTrnRequest) As RS_RadarPortFolio.AddPositionTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AddPositionTrn
            ' Passes the position transaction add through unchanged.
            Return MyBase.Channel.AddPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub AddPositionTrn(ByVal DT As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_RadarPortFolio.AddPositionTrnRequest = New RS_RadarPortFolio.AddPositionTrnRequest()
            ' The typed table is LorvoVexPositionTrnDataTable, the type that GetTranByEventID and
            ' GetTranByTradeDate return.
            inValue.DT = DT
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AddPositionTrn(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCshTranLookUp(ByVal request As RS_RadarPortFolio.GetCshTranLookUpRequest) As RS_RadarPortFolio.GetCshTranLookUpResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetCshTranLookUp
            ' Passes the lookup through unchanged.
            Return MyBase.Channel.GetCshTranLookUp(request)
        End Function
        
        ''' <summary>
        ''' Takes the fund code, then the trade date; only these two values are sent.
        ''' </summary>
        Public Function GetCshTranLookUp(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.pLorvoVexPositionTrnLookUpDataTable
            Dim inValue As RS_RadarPortFolio.GetCshTranLookUpRequest = New RS_RadarPortFolio.GetCshTranLookUpRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_RadarPortFolio.GetCshTranLookUpResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetCshTranLookUp(inValue)
            Return retVal.GetCshTranLookUpResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckExtUpload(ByVal request As RS_RadarPortFolio.CheckExtUploadRequest) As RS_RadarPortFolio.CheckExtUploadResponse Implements RS_RadarPortFolio.IRadarPortFolioService.CheckExtUpload
            ' Passes the upload check through. The reply carries the Boolean.
            Return MyBase.Channel.CheckExtUpload(request)
        End Function
        
        ''' <summary>
        ''' Takes the product type, then the trade date. The Boolean is the service's answer,
        ''' returned as it comes.
        ''' </summary>
        Public Function CheckExtUpload(ByVal v_sProdType As String, ByVal v_dtTradeDate As Date) As Boolean
            Dim inValue As RS_RadarPortFolio.CheckExtUploadRequest = New RS_RadarPortFolio.CheckExtUploadRequest()
            inValue.v_sProdType = v_sProdType
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_RadarPortFolio.CheckExtUploadResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).CheckExtUpload(inValue)
            Return retVal.CheckExtUploadResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDashBoardInfo(ByVal request As RS_RadarPortFolio.GetDashBoardInfoRequest) As RS_RadarPortFolio.GetDashBoardInfoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetDashBoardInfo
            ' Message-level form. Both the request and the response carry all fourteen values.
            Return MyBase.Channel.GetDashBoardInfo(request)
        End Function
        
        ''' <summary>
        ''' All fourteen arguments are ByRef. Their current values are sent in the request, and each
        ''' is overwritten from the response once the call returns.
        ''' </summary>
        Public Sub GetDashBoardInfo(ByRef r_iCycleSeq1 As Integer, ByRef r_sCycleDesc1 As String, ByRef r_bEODFlagCycle1 As Boolean, ByRef r_dtBizDate1 As Date, ByRef r_iMaxCycle1 As Integer, ByRef r_bCycle2 As Boolean, ByRef r_iCycleSeq2 As Integer, ByRef r_sCycleDesc2 As String, ByRef r_bEODFlagCycle2 As Boolean, ByRef r_dtBizDate2 As Date, ByRef r_iMaxCycle2 As Integer, ByRef r_iInAppPending As Integer, ByRef r_iOutAppPending As Integer, ByRef r_iOutApp As Integer)
            Dim inValue As RS_RadarPortFolio.GetDashBoardInfoRequest = New RS_RadarPortFolio.GetDashBoardInfoRequest()
            ' The inputs are sent too. Fresh variables send 0 for each Integer, False for each
            ' Boolean, Date.MinValue for each Date and Nothing for each String.
            inValue.r_iCycleSeq1 = r_iCycleSeq1
            inValue.r_sCycleDesc1 = r_sCycleDesc1
            inValue.r_bEODFlagCycle1 = r_bEODFlagCycle1
            inValue.r_dtBizDate1 = r_dtBizDate1
            inValue.r_iMaxCycle1 = r_iMaxCycle1
            inValue.r_bCycle2 = r_bCycle2
            inValue.r_iCycleSeq2 = r_iCycleSeq2
            inValue.r_sCycleDesc2 = r_sCycleDesc2
            inValue.r_bEODFlagCycle2 = r_bEODFlagCycle2
            inValue.r_dtBizDate2 = r_dtBizDate2
            inValue.r_iMaxCycle2 = r_iMaxCycle2
            inValue.r_iInAppPending = r_iInAppPending
            inValue.r_iOutAppPending = r_iOutAppPending
            inValue.r_iOutApp = r_iOutApp
            ' The copy-back below runs only after a normal return. An exception leaves every
            ' argument as passed, so values from an earlier call can remain.
            Dim retVal As RS_RadarPortFolio.GetDashBoardInfoResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetDashBoardInfo(inValue)
            ' The copy-back follows the parameter order and reads from one response object, so
            ' after a normal return every argument reflects the same reply.
            r_iCycleSeq1 = retVal.r_iCycleSeq1
            r_sCycleDesc1 = retVal.r_sCycleDesc1
            r_bEODFlagCycle1 = retVal.r_bEODFlagCycle1
            r_dtBizDate1 = retVal.r_dtBizDate1
            r_iMaxCycle1 = retVal.r_iMaxCycle1
            r_bCycle2 = retVal.r_bCycle2
            r_iCycleSeq2 = retVal.r_iCycleSeq2
            r_sCycleDesc2 = retVal.r_sCycleDesc2
            r_bEODFlagCycle2 = retVal.r_bEODFlagCycle2
            r_dtBizDate2 = retVal.r_dtBizDate2
            r_iMaxCycle2 = retVal.r_iMaxCycle2
            r_iInAppPending = retVal.r_iInAppPending
            r_iOutAppPending = retVal.r_iOutAppPending
            r_iOutApp = retVal.r_iOutApp
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateMstLCDNCDByStock(ByVal request As RS_RadarPortFolio.UpdateMstLCDNCDByStockRequest) As RS_RadarPortFolio.UpdateMstLCDNCDByStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateMstLCDNCDByStock
            ' Passes the LCD and NCD update through unchanged.
            Return MyBase.Channel.UpdateMstLCDNCDByStock(request)
        End Function
        
        ''' <summary>
        ''' NCD comes before LCD here, while UpdateBndTrnNCDduringSecurityChange and IRSInterest
        ''' take LCD first. All are Dates, so a swap compiles.
        ''' </summary>
        Public Sub UpdateMstLCDNCDByStock(ByVal v_strStockCode As String, ByVal v_dtNCD As Date, ByVal v_dtLCD As Date)
            Dim inValue As RS_RadarPortFolio.UpdateMstLCDNCDByStockRequest = New RS_RadarPortFolio.UpdateMstLCDNCDByStockRequest()
            inValue.v_strStockCode = v_strStockCode
            ' v_dtNCD is assigned before v_dtLCD, matching the parameter order. Each date goes
            ' into its own property by name.
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dtLCD = v_dtLCD
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateMstLCDNCDByStock(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetsettleTrnByAccDate(ByVal request As RS_RadarPortFolio.GetsettleTrnByAccDateRequest) As RS_RadarPortFolio.GetsettleTrnByAccDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetsettleTrnByAccDate
            ' Message-level settlement lookup by accounting date.
            Return MyBase.Channel.GetsettleTrnByAccDate(request)
        End Function
        
        ''' <summary>
        ''' Takes one Date. The result is LorvoVexSettlementTrnDataTable, the type that
        ''' UpdateSettleTranByDate takes ByRef, so rows read here can be edited and passed on.
        ''' </summary>
        Public Function GetsettleTrnByAccDate(ByVal AccDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetsettleTrnByAccDateRequest = New RS_RadarPortFolio.GetsettleTrnByAccDateRequest()
            inValue.AccDate = AccDate
            Dim retVal As RS_RadarPortFolio.GetsettleTrnByAccDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetsettleTrnByAccDate(inValue)
            Return retVal.GetsettleTrnByAccDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateSettleTranByDate(ByVal request As RS_RadarPortFolio.UpdateSettleTranByDateRequest) As RS_RadarPortFolio.UpdateSettleTranByDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateSettleTranByDate
            ' Message-level update. Its response carries both the table and the Boolean.
            Return MyBase.Channel.UpdateSettleTranByDate(request)
        End Function
        
        ''' <summary>
        ''' r_DTSettleTran is rebound to the response table, and the Boolean result is returned
        ''' separately. Both come from the same response, so on an exception neither is set.
        ''' </summary>
        Public Function UpdateSettleTranByDate(ByRef r_DTSettleTran As RS_JALVIVIK.DsProGenBo.LorvoVexSettlementTrnDataTable) As Boolean
            Dim inValue As RS_RadarPortFolio.UpdateSettleTranByDateRequest = New RS_RadarPortFolio.UpdateSettleTranByDateRequest()
            ' After a normal return, the variable points to the reply's table even when the
            ' Boolean is False.
            inValue.r_DTSettleTran = r_DTSettleTran
            Dim retVal As RS_RadarPortFolio.UpdateSettleTranByDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateSettleTranByDate(inValue)
            r_DTSettleTran = retVal.r_DTSettleTran
            Return retVal.UpdateSettleTranByDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PerfAttrProcess(ByVal request As RS_RadarPortFolio.PerfAttrProcessRequest) As RS_RadarPortFolio.PerfAttrProcessResponse Implements RS_RadarPortFolio.IRadarPortFolioService.PerfAttrProcess
            ' Passes the performance attribution process through unchanged.
            Return MyBase.Channel.PerfAttrProcess(request)
        End Function
        
        ''' <summary>
        ''' Takes the start and end dates, then the fund and stock codes. Nothing is returned, so
        ''' normal completion is the only result.
        ''' </summary>
        Public Sub PerfAttrProcess(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            Dim inValue As RS_RadarPortFolio.PerfAttrProcessRequest = New RS_RadarPortFolio.PerfAttrProcessRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).PerfAttrProcess(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetIRSCashFlow(ByVal request As RS_RadarPortFolio.GetIRSCashFlowRequest) As RS_RadarPortFolio.GetIRSCashFlowResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetIRSCashFlow
            ' Message-level cash-flow lookup.
            Return MyBase.Channel.GetIRSCashFlow(request)
        End Function
        
        ''' <summary>
        ''' Keyed by master ID alone. IRSCshFlow takes fund, stock, master ID and type, and returns
        ''' a different table from the same RS_GarleNo.DsProDevBo dataset.
        ''' </summary>
        Public Function GetIRSCashFlow(ByVal v_sMasterID As String) As RS_GarleNo.DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetIRSCashFlowRequest = New RS_RadarPortFolio.GetIRSCashFlowRequest()
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As RS_RadarPortFolio.GetIRSCashFlowResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetIRSCashFlow(inValue)
            Return retVal.GetIRSCashFlowResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SettReverse(ByVal request As RS_RadarPortFolio.SettReverseRequest) As RS_RadarPortFolio.SettReverseResponse Implements RS_RadarPortFolio.IRadarPortFolioService.SettReverse
            ' Passes the settlement reversal through. The reply carries the Boolean.
            Return MyBase.Channel.SettReverse(request)
        End Function
        
        ''' <summary>
        ''' The reversal date comes before the new accounting date here, the opposite of TranReverse
        ''' and CouponCapitaliseReverse. The Boolean result has to be tested, because the call can
        ''' return False without throwing.
        ''' </summary>
        Public Function SettReverse(ByVal v_sSettleID As String, ByVal v_dtRevDate As Date, ByVal v_dtNewAccDate As Date, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As RS_RadarPortFolio.SettReverseRequest = New RS_RadarPortFolio.SettReverseRequest()
            ' The ID here is a settlement ID, and v_sTrnCode comes last, after both dates.
            inValue.v_sSettleID = v_sSettleID
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_RadarPortFolio.SettReverseResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).SettReverse(inValue)
            Return retVal.SettReverseResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateHstStockCode(ByVal request As RS_RadarPortFolio.UpdateHstStockCodeRequest) As RS_RadarPortFolio.UpdateHstStockCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateHstStockCode
            ' Passes the historical stock-code update through unchanged.
            Return MyBase.Channel.UpdateHstStockCode(request)
        End Function
        
        ''' <summary>
        ''' OriginMasterID and MasterID are both Strings, in the second and last places. A mix-up
        ''' compiles.
        ''' </summary>
        Public Sub UpdateHstStockCode(ByVal StockCode As String, ByVal OriginMasterID As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal MasterID As String)
            Dim inValue As RS_RadarPortFolio.UpdateHstStockCodeRequest = New RS_RadarPortFolio.UpdateHstStockCodeRequest()
            inValue.StockCode = StockCode
            inValue.OriginMasterID = OriginMasterID
            ' KeyInBy and KeyInDate are copied as given. This proxy does not fill in the current
            ' user or the current time.
            inValue.KeyInBy = KeyInBy
            inValue.KeyInDate = KeyInDate
            inValue.MasterID = MasterID
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateHstStockCode(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateBndTrnNCDduringSecurityChange(ByVal request As RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeRequest) As RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateBndTrnNCDduringSecurityChange
            ' Passes the NCD update during a security change through unchanged.
            Return MyBase.Channel.UpdateBndTrnNCDduringSecurityChange(request)
        End Function
        
        ''' <summary>
        ''' LCD comes first, then the changed NCD, which is the reverse of UpdateMstLCDNCDByStock.
        ''' v_iChk is sent as a plain Integer.
        ''' </summary>
        Public Sub UpdateBndTrnNCDduringSecurityChange(ByVal v_sStock As String, ByVal v_dtLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_iChk As Integer)
            Dim inValue As RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeRequest = New RS_RadarPortFolio.UpdateBndTrnNCDduringSecurityChangeRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtChgNCD = v_dtChgNCD
            ' v_iChk is the last value, and this proxy enforces no range on it.
            inValue.v_iChk = v_iChk
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateBndTrnNCDduringSecurityChange(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetLorvoVexPositionTrnByStockCode(ByVal request As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeRequest) As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetLorvoVexPositionTrnByStockCode
            ' Message-level lookup by stock code.
            Return MyBase.Channel.GetLorvoVexPositionTrnByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Takes the same parameter and returns the same type as GetDataByStockCodeWithdrawalFlag;
        ''' only the operation differs.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnByStockCode(ByVal StockCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeRequest = New RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_RadarPortFolio.GetLorvoVexPositionTrnByStockCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetLorvoVexPositionTrnByStockCode(inValue)
            Return retVal.GetLorvoVexPositionTrnByStockCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetDataByStockCodeWithdrawalFlag(ByVal request As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagRequest) As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetDataByStockCodeWithdrawalFlag
            ' Message-level lookup by stock code.
            Return MyBase.Channel.GetDataByStockCodeWithdrawalFlag(request)
        End Function
        
        ''' <summary>
        ''' The signature offers no way to pass a withdrawal flag; only the stock code is sent.
        ''' </summary>
        Public Function GetDataByStockCodeWithdrawalFlag(ByVal StockCode As String) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagRequest = New RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_RadarPortFolio.GetDataByStockCodeWithdrawalFlagResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetDataByStockCodeWithdrawalFlag(inValue)
            Return retVal.GetDataByStockCodeWithdrawalFlagResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetLorvoVexPositionTrnCPListByTradeDate(ByVal request As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateRequest) As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetLorvoVexPositionTrnCPListByTradeDate
            ' Message-level counterparty list query.
            Return MyBase.Channel.GetLorvoVexPositionTrnCPListByTradeDate(request)
        End Function
        
        ''' <summary>
        ''' Takes one trade date. The result type is
        ''' LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnCPListByTradeDate(ByVal v_dtTradeDate As Date) As RS_JALVIVIK.DsProGenBo.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Dim inValue As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateRequest = New RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_RadarPortFolio.GetLorvoVexPositionTrnCPListByTradeDateResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetLorvoVexPositionTrnCPListByTradeDate(inValue)
            Return retVal.GetLorvoVexPositionTrnCPListByTradeDateResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateStockCode(ByVal request As RS_RadarPortFolio.UpdateStockCodeRequest) As RS_RadarPortFolio.UpdateStockCodeResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateStockCode
            ' Passes the stock-code update through. The reply carries an Integer.
            Return MyBase.Channel.UpdateStockCode(request)
        End Function
        
        ''' <summary>
        ''' v_sStockCode and v_sNewStockCode are adjacent Strings, so swapping them compiles. The
        ''' Integer result comes straight from the response.
        ''' </summary>
        Public Function UpdateStockCode(ByVal v_sStockCode As String, ByVal v_sNewStockCode As String, ByVal v_sKeyInBy As String, ByVal v_sStockName As String, ByVal v_sDescription As String) As Integer
            Dim inValue As RS_RadarPortFolio.UpdateStockCodeRequest = New RS_RadarPortFolio.UpdateStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sNewStockCode = v_sNewStockCode
            ' v_sKeyInBy, v_sStockName and v_sDescription are three more adjacent Strings. All
            ' five parameters are Strings, so any slip in order compiles.
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_sStockName = v_sStockName
            inValue.v_sDescription = v_sDescription
            Dim retVal As RS_RadarPortFolio.UpdateStockCodeResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateStockCode(inValue)
            ' The Integer is returned as the service sent it. This proxy gives no meaning to
            ' particular values.
            Return retVal.UpdateStockCodeResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_UpdateaaDORDAVIOSqlEnqCalsavo(ByVal request As RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoRequest) As RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateaaDORDAVIOSqlEnqCalsavo
            ' Message-level SQL-enquiry update. The reply is not read.
            Return MyBase.Channel.UpdateaaDORDAVIOSqlEnqCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Nothing comes back, and the rows' states travel with the table.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOSqlEnqCalsavo(ByVal v_dtTable As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOSqlEnqCalsavoDataTable)
            Dim inValue As RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoRequest = New RS_RadarPortFolio.UpdateaaDORDAVIOSqlEnqCalsavoRequest()
            ' The table type comes from RS_RadarReport.dsCALSAVOGeneral and is the same type that
            ' GetaaDORDAVIOSqlEnqCalsavoByID returns.
            inValue.v_dtTable = v_dtTable
            CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateaaDORDAVIOSqlEnqCalsavo(inValue)
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetaaDORDAVIOSqlEnqCalsavoByID(ByVal request As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDRequest) As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetaaDORDAVIOSqlEnqCalsavoByID
            ' Message-level lookup by ID.
            Return MyBase.Channel.GetaaDORDAVIOSqlEnqCalsavoByID(request)
        End Function
        
        Public Function GetaaDORDAVIOSqlEnqCalsavoByID(ByVal v_strID As String) As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOSqlEnqCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDRequest = New RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDRequest()
            inValue.v_strID = v_strID
            Dim retVal As RS_RadarPortFolio.GetaaDORDAVIOSqlEnqCalsavoByIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetaaDORDAVIOSqlEnqCalsavoByID(inValue)
            Return retVal.GetaaDORDAVIOSqlEnqCalsavoByIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetaaDORDAVIOEnquiryCalsavoByID(ByVal request As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDRequest) As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetaaDORDAVIOEnquiryCalsavoByID
            ' Message-level enquiry lookup by ID.
            Return MyBase.Channel.GetaaDORDAVIOEnquiryCalsavoByID(request)
        End Function
        
        ''' <summary>
        ''' Takes the same String ID as GetaaDORDAVIOSqlEnqCalsavoByID but returns the
        ''' aaDORDAVIOEnquiryCalsavoDataTable type instead.
        ''' </summary>
        Public Function GetaaDORDAVIOEnquiryCalsavoByID(ByVal v_strID As String) As RS_RadarReport.dsCALSAVOGeneral.aaDORDAVIOEnquiryCalsavoDataTable
            Dim inValue As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDRequest = New RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDRequest()
            inValue.v_strID = v_strID
            Dim retVal As RS_RadarPortFolio.GetaaDORDAVIOEnquiryCalsavoByIDResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetaaDORDAVIOEnquiryCalsavoByID(inValue)
            Return retVal.GetaaDORDAVIOEnquiryCalsavoByIDResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AssignIRSVetoandLimitTable(ByVal request As RS_RadarPortFolio.AssignIRSVetoandLimitTableRequest) As RS_RadarPortFolio.AssignIRSVetoandLimitTableResponse Implements RS_RadarPortFolio.IRadarPortFolioService.AssignIRSVetoandLimitTable
            ' Message-level form. The response carries the table that is copied back to r_DT.
            Return MyBase.Channel.AssignIRSVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT is rebound to the table in the response. The currency comes last here but third in
        ''' IRSDTwithLimit and second in LoadIRSHoldingbyStock; all three are Strings, so mind the
        ''' order.
        ''' </summary>
        Public Sub AssignIRSVetoandLimitTable(ByRef r_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sStockCurr As String)
            Dim inValue As RS_RadarPortFolio.AssignIRSVetoandLimitTableRequest = New RS_RadarPortFolio.AssignIRSVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            ' v_iRange is the only Integer, sitting between the transaction and the trade date.
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStockCurr = v_sStockCurr
            Dim retVal As RS_RadarPortFolio.AssignIRSVetoandLimitTableResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).AssignIRSVetoandLimitTable(inValue)
            r_DT = retVal.r_DT
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadIRSHoldingbyStock(ByVal request As RS_RadarPortFolio.LoadIRSHoldingbyStockRequest) As RS_RadarPortFolio.LoadIRSHoldingbyStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.LoadIRSHoldingbyStock
            ' Passes the holding query through unchanged.
            Return MyBase.Channel.LoadIRSHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' The argument order is stock, currency, accounting date, range. The result is a plain
        ''' DataTable whose columns are set only by what the service sends.
        ''' </summary>
        Public Function LoadIRSHoldingbyStock(ByVal v_sStockCode As String, ByVal v_sStockCurr As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer) As DataTable
            Dim inValue As RS_RadarPortFolio.LoadIRSHoldingbyStockRequest = New RS_RadarPortFolio.LoadIRSHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtAccDate = v_dtAccDate
            ' v_iRange comes last here, after the date. In AssignIRSVetoandLimitTable and
            ' IRSDTwithLimit it comes before the trade date.
            inValue.v_iRange = v_iRange
            Dim retVal As RS_RadarPortFolio.LoadIRSHoldingbyStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).LoadIRSHoldingbyStock(inValue)
            Return retVal.LoadIRSHoldingbyStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IRSDTwithLimit(ByVal request As RS_RadarPortFolio.IRSDTwithLimitRequest) As RS_RadarPortFolio.IRSDTwithLimitResponse Implements RS_RadarPortFolio.IRadarPortFolioService.IRSDTwithLimit
            ' Message-level form. The response carries v_DT back.
            Return MyBase.Channel.IRSDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef despite its prefix and is replaced from the response. ov_bLimit is ByVal
        ''' and is only sent, never returned.
        ''' </summary>
        Public Sub IRSDTwithLimit(ByRef v_DT As DataTable, ByVal v_sStockCode As String, ByVal v_sStockCurr As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal ov_bLimit As Boolean)
            Dim inValue As RS_RadarPortFolio.IRSDTwithLimitRequest = New RS_RadarPortFolio.IRSDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            ' ov_bLimit is the last value sent. The reply's table is the only thing copied back.
            inValue.ov_bLimit = ov_bLimit
            Dim retVal As RS_RadarPortFolio.IRSDTwithLimitResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).IRSDTwithLimit(inValue)
            v_DT = retVal.v_DT
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIRSTrnListing(ByVal request As RS_RadarPortFolio.GetIRSTrnListingRequest) As RS_RadarPortFolio.GetIRSTrnListingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetIRSTrnListing
            ' Passes the listing query through with its seven values.
            Return MyBase.Channel.GetIRSTrnListing(request)
        End Function
        
        ''' <summary>
        ''' ov_sMasterID is sent whatever the value of ov_bGetByMasterID.
        ''' </summary>
        Public Function GetIRSTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String, ByVal ov_bGetByMasterID As Boolean, ByVal ov_sMasterID As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable
            ' The fund and stock codes come first as adjacent Strings, then the start and end
            ' dates as adjacent Dates. Either pair can be swapped without a compile error.
            Dim inValue As RS_RadarPortFolio.GetIRSTrnListingRequest = New RS_RadarPortFolio.GetIRSTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.ov_bGetByMasterID = ov_bGetByMasterID
            inValue.ov_sMasterID = ov_sMasterID
            Dim retVal As RS_RadarPortFolio.GetIRSTrnListingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetIRSTrnListing(inValue)
            Return retVal.GetIRSTrnListingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseIRSEvent(ByVal request As RS_RadarPortFolio.ReverseIRSEventRequest) As RS_RadarPortFolio.ReverseIRSEventResponse Implements RS_RadarPortFolio.IRadarPortFolioService.ReverseIRSEvent
            ' Passes the reversal through. The reply carries the Boolean.
            Return MyBase.Channel.ReverseIRSEvent(request)
        End Function
        
        ''' <summary>
        ''' The accounting date comes before the reversal date. v_DT is declared as a plain
        ''' DataTable and must have a TableName, or it cannot be serialized. The Boolean result has
        ''' to be tested.
        ''' </summary>
        Public Function ReverseIRSEvent(ByVal v_DT As DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_bReverseAll As Boolean) As Boolean
            Dim inValue As RS_RadarPortFolio.ReverseIRSEventRequest = New RS_RadarPortFolio.ReverseIRSEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtRevDate = v_dtRevDate
            ' v_bReverseAll is copied as given. This proxy does not look at the table's rows to
            ' decide it.
            inValue.v_bReverseAll = v_bReverseAll
            Dim retVal As RS_RadarPortFolio.ReverseIRSEventResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).ReverseIRSEvent(inValue)
            Return retVal.ReverseIRSEventResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IRSInterest(ByVal request As RS_RadarPortFolio.IRSInterestRequest) As RS_RadarPortFolio.IRSInterestResponse Implements RS_RadarPortFolio.IRadarPortFolioService.IRSInterest
            ' Passes the interest calculation through. The reply carries one Double.
            Return MyBase.Channel.IRSInterest(request)
        End Function
        
        ''' <summary>
        ''' Takes fifteen positional arguments and returns one Double. v_dUnit, v_dFloatRate and
        ''' v_dFixRate are adjacent Doubles, five Dates follow, and v_iBasis and v_iFrequency are
        ''' adjacent Integers, so a swap compiles. LCD precedes NCD here. v_dDiscRate is sent
        ''' whatever the value of v_bPV.
        ''' </summary>
        Public Function IRSInterest(ByVal v_sMasterID As String, ByVal v_dUnit As Double, ByVal v_dFloatRate As Double, ByVal v_dFixRate As Double, ByVal v_dtValDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, ByVal v_dtMatDate As Date, ByVal v_iBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sSettleCurr As String, ByVal v_bPV As Boolean, ByVal v_dtPayDate As Date, ByVal v_dDiscRate As Double) As Double
            Dim inValue As RS_RadarPortFolio.IRSInterestRequest = New RS_RadarPortFolio.IRSInterestRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dUnit = v_dUnit
            inValue.v_dFloatRate = v_dFloatRate
            inValue.v_dFixRate = v_dFixRate
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dtPurchaseDate = v_dtPurchaseDate
            inValue.v_dtMatDate = v_dtMatDate
            inValue.v_iBasis = v_iBasis
            inValue.v_iFrequency = v_iFrequency
            ' v_sSettleCurr is the only String after the master ID.
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_bPV = v_bPV
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dDiscRate = v_dDiscRate
            Dim retVal As RS_RadarPortFolio.IRSInterestResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).IRSInterest(inValue)
            ' The result is a Double. As with any Double, a sum such as 0.1 + 0.2 comes out as
            ' 0.30000000000000004, so an exact = comparison with a written amount can fail where a
            ' comparison after rounding would succeed.
            Return retVal.IRSInterestResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadIRSHoldingbyFundNStock(ByVal request As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockRequest) As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.LoadIRSHoldingbyFundNStock
            ' Message-level holding query.
            Return MyBase.Channel.LoadIRSHoldingbyFundNStock(request)
        End Function
        
        ''' <summary>
        ''' Takes only the fund and stock codes, as adjacent Strings. The result type is
        ''' pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable.
        ''' </summary>
        Public Function LoadIRSHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Dim inValue As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockRequest = New RS_RadarPortFolio.LoadIRSHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_RadarPortFolio.LoadIRSHoldingbyFundNStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).LoadIRSHoldingbyFundNStock(inValue)
            Return retVal.LoadIRSHoldingbyFundNStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IRSFixing(ByVal request As RS_RadarPortFolio.IRSFixingRequest) As RS_RadarPortFolio.IRSFixingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.IRSFixing
            ' Message-level fixing. The response carries r_DT.
            Return MyBase.Channel.IRSFixing(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef and is rebound to the response table. v_bAutoSettle and v_bIntInAdv are
        ''' adjacent Booleans, so a swap compiles.
        ''' </summary>
        Public Sub IRSFixing(ByRef r_DT As DataTable, ByVal v_dtFixDate As Date, ByVal v_bAutoSettle As Boolean, ByVal v_bIntInAdv As Boolean)
            Dim inValue As RS_RadarPortFolio.IRSFixingRequest = New RS_RadarPortFolio.IRSFixingRequest()
            ' The caller's table is sent. After a normal return, r_DT points to the reply's table,
            ' and the old object is left as it was.
            inValue.r_DT = r_DT
            inValue.v_dtFixDate = v_dtFixDate
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bIntInAdv = v_bIntInAdv
            Dim retVal As RS_RadarPortFolio.IRSFixingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).IRSFixing(inValue)
            r_DT = retVal.r_DT
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function LoadFWDHoldingbyFundNStock(ByVal request As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockRequest) As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockResponse Implements RS_RadarPortFolio.IRadarPortFolioService.LoadFWDHoldingbyFundNStock
            ' Passes the FWD holding query through unchanged.
            Return MyBase.Channel.LoadFWDHoldingbyFundNStock(request)
        End Function
        
        Public Function LoadFWDHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_MasterID As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Dim inValue As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockRequest = New RS_RadarPortFolio.LoadFWDHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' v_MasterID is a String, like the two v_ codes before it, making three adjacent
            ' Strings in all.
            inValue.v_MasterID = v_MasterID
            Dim retVal As RS_RadarPortFolio.LoadFWDHoldingbyFundNStockResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).LoadFWDHoldingbyFundNStock(inValue)
            Return retVal.LoadFWDHoldingbyFundNStockResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFWDTrnListing(ByVal request As RS_RadarPortFolio.GetFWDTrnListingRequest) As RS_RadarPortFolio.GetFWDTrnListingResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetFWDTrnListing
            ' Passes the FWD listing query through unchanged.
            Return MyBase.Channel.GetFWDTrnListing(request)
        End Function
        
        ''' <summary>
        ''' Takes the same first five values, in the same order, as GetIRSTrnListing, without the
        ''' two ov_ values. The result type differs.
        ''' </summary>
        Public Function GetFWDTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String) As RS_JALVIVIK.DsProGenBo.pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Dim inValue As RS_RadarPortFolio.GetFWDTrnListingRequest = New RS_RadarPortFolio.GetFWDTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_RadarPortFolio.GetFWDTrnListingResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetFWDTrnListing(inValue)
            Return retVal.GetFWDTrnListingResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ReverseFWDEvent(ByVal request As RS_RadarPortFolio.ReverseFWDEventRequest) As RS_RadarPortFolio.ReverseFWDEventResponse Implements RS_RadarPortFolio.IRadarPortFolioService.ReverseFWDEvent
            ' Passes the FWD reversal through unchanged.
            Return MyBase.Channel.ReverseFWDEvent(request)
        End Function
        
        ''' <summary>
        ''' The reversal accounting date comes before the reversal date, the same order as
        ''' TranReverse.
        ''' </summary>
        Public Function ReverseFWDEvent(ByVal v_sMasterID As String, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sStockCode As String) As Boolean
            Dim inValue As RS_RadarPortFolio.ReverseFWDEventRequest = New RS_RadarPortFolio.ReverseFWDEventRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_sStockCode = v_sStockCode
            ' v_sStockCode comes last here, after the dates, while the master ID comes first.
            Dim retVal As RS_RadarPortFolio.ReverseFWDEventResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).ReverseFWDEvent(inValue)
            Return retVal.ReverseFWDEventResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function IRSCshFlow(ByVal request As RS_RadarPortFolio.IRSCshFlowRequest) As RS_RadarPortFolio.IRSCshFlowResponse Implements RS_RadarPortFolio.IRadarPortFolioService.IRSCshFlow
            ' Passes the cash-flow query through unchanged.
            Return MyBase.Channel.IRSCshFlow(request)
        End Function
        
        Public Function IRSCshFlow(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_sIRSType As String) As RS_GarleNo.DsProDevBo.spGenIRSCashFlowDataTable
            Dim inValue As RS_RadarPortFolio.IRSCshFlowRequest = New RS_RadarPortFolio.IRSCshFlowRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            ' Takes four Strings in all: fund, stock, master ID and type. Any two can be swapped
            ' without a compile error.
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sIRSType = v_sIRSType
            Dim retVal As RS_RadarPortFolio.IRSCshFlowResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).IRSCshFlow(inValue)
            Return retVal.IRSCshFlowResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateInvEventTrn(ByVal request As RS_RadarPortFolio.UpdateInvEventTrnRequest) As RS_RadarPortFolio.UpdateInvEventTrnResponse Implements RS_RadarPortFolio.IRadarPortFolioService.UpdateInvEventTrn
            ' Passes the event update through. The reply carries a String.
            Return MyBase.Channel.UpdateInvEventTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes a table and a group ID and returns a String. GetInvEvtGrpRec takes a group ID and
        ''' returns the same table type.
        ''' </summary>
        Public Function UpdateInvEventTrn(ByVal v_DTInvEvt As RS_MelbeVel.DsProEqtBo.LorvoVexInvEventTrnDataTable, ByVal v_sGroupID As String) As String
            Dim inValue As RS_RadarPortFolio.UpdateInvEventTrnRequest = New RS_RadarPortFolio.UpdateInvEventTrnRequest()
            inValue.v_DTInvEvt = v_DTInvEvt
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As RS_RadarPortFolio.UpdateInvEventTrnResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).UpdateInvEventTrn(inValue)
            Return retVal.UpdateInvEventTrnResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetInvEvtGrpIDLookup(ByVal request As RS_RadarPortFolio.GetInvEvtGrpIDLookupRequest) As RS_RadarPortFolio.GetInvEvtGrpIDLookupResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetInvEvtGrpIDLookup
            ' Passes the lookup through unchanged.
            Return MyBase.Channel.GetInvEvtGrpIDLookup(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is an Integer despite its prefix.
        ''' </summary>
        Public Function GetInvEvtGrpIDLookup(ByVal v_sEvtDecID As String, ByVal v_sTop As Integer) As RS_MelbeVel.DsProEqtBo.InvEventLookupDataTable
            ' Only two values go out: the ID String and the Integer.
            Dim inValue As RS_RadarPortFolio.GetInvEvtGrpIDLookupRequest = New RS_RadarPortFolio.GetInvEvtGrpIDLookupRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_sTop = v_sTop
            Dim retVal As RS_RadarPortFolio.GetInvEvtGrpIDLookupResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetInvEvtGrpIDLookup(inValue)
            Return retVal.GetInvEvtGrpIDLookupResult
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_RadarPortFolio_IRadarPortFolioService_GetInvEvtGrpRec(ByVal request As RS_RadarPortFolio.GetInvEvtGrpRecRequest) As RS_RadarPortFolio.GetInvEvtGrpRecResponse Implements RS_RadarPortFolio.IRadarPortFolioService.GetInvEvtGrpRec
            ' Message-level lookup by group ID.
            Return MyBase.Channel.GetInvEvtGrpRec(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexInvEventTrnDataTable, the type that UpdateInvEventTrn accepts, so a
        ''' group read here can be edited and sent back along with a group ID.
        ''' </summary>
        Public Function GetInvEvtGrpRec(ByVal v_sGroupID As String) As RS_MelbeVel.DsProEqtBo.LorvoVexInvEventTrnDataTable
            Dim inValue As RS_RadarPortFolio.GetInvEvtGrpRecRequest = New RS_RadarPortFolio.GetInvEvtGrpRecRequest()
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As RS_RadarPortFolio.GetInvEvtGrpRecResponse = CType(Me,RS_RadarPortFolio.IRadarPortFolioService).GetInvEvtGrpRec(inValue)
            Return retVal.GetInvEvtGrpRecResult
        End Function
    End Class
End Namespace
