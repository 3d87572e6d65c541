Namespace RS_DrabeTix
    
    ''' <summary>
    ''' Client for the IDrabeTixService contract. Every operation appears twice: a member that takes
    ''' the request message object and hands it straight to the channel, and a public member that
    ''' takes plain arguments, fills a new request, calls the first member through the interface and
    ''' unwraps the reply. Each call blocks until the reply arrives or the binding's send timeout
    ''' runs out. A service fault surfaces as a FaultException and a transport failure as a
    ''' CommunicationException or TimeoutException; neither is turned into a False or empty return
    ''' here. Once the channel enters the Faulted state, every later call on this instance fails, so
    ''' a fresh client is needed. Dispose closes the channel and can itself throw on a faulted
    ''' channel, while Abort does not. DebuggerStepThrough makes the debugger step over all of these
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DrabeTixServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_DrabeTix.IDrabeTixService)
        Implements PelnoVik.RS_DrabeTix.IDrabeTixService
        
        ''' <summary>
        ''' Uses the single endpoint in the configuration file whose contract is IDrabeTixService.
        ''' If there is no such endpoint, or there is more than one and no name is given,
        ''' construction throws InvalidOperationException.
        ''' </summary>
        Public Sub New()
            ' The base constructor builds the channel factory but opens no connection. The first
            ' operation call, or an explicit Open, does that, so a wrong address shows up then and
            ' not here.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element by its name attribute. An unknown name throws
        ''' InvalidOperationException when the client is constructed.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' WCF also accepts "*" as the name. It then picks the first endpoint configured for
            ' this contract instead of requiring exactly one.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress. A string that is not a valid absolute URI throws UriFormatException.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Security, timeouts and message size limits still come from the named element. The
            ' address passed in must use a scheme that the configured binding supports.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, but takes an EndpointAddress that is already built, so it
        ''' can also carry identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The EndpointAddress is used exactly as passed, so its identity takes the place of
            ' any identity set in the configuration file.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Ignores the configuration file entirely: the binding and the address come only from the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Behaviours from the configuration file are not applied here. Any behaviour the
            ' caller needs must be added to Endpoint.Behaviors before the first call opens the
            ' channel.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this request-object form from IntelliSense by default. It
        ''' is still callable from outside, because a method declared without an access modifier in
        ''' a VB class is Public. It is also the member the interface routes to.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRSPByFundCodeNPayRefNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetRSPByFundCodeNPayRefNo
            ' Request-object members do no work of their own. MyBase.Channel is the proxy that
            ' ClientBase builds from the endpoint, and every such member in this class forwards
            ' through it. If Open was never called, ClientBase opens the channel on the first call
            ' that goes through it. Fields the caller left unset in the request go out at their
            ' defaults, because nothing here fills in or validates members.
            Return MyBase.Channel.GetRSPByFundCodeNPayRefNo(request)
        End Function
        
        ''' <summary>
        ''' Both keys travel in one request and the filtering happens on the service. The returned
        ''' table is rebuilt from the reply, so edits to it reach the service only when the table is
        ''' passed to UpdateRSPCalsavo, which takes this table type.
        ''' </summary>
        Public Function GetRSPByFundCodeNPayRefNo(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String) As DsProUTFFo.aaUTFRSPCalsavoDataTable
            ' A new request object is built on every call, so no values carry over from one call
            ' to the next. The class declares no fields, so the only state that calls share is the
            ' channel that ClientBase holds.
            Dim inValue As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoRequest = New PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoRequest()
            ' Both keys are copied exactly as passed. A Nothing string stays Nothing in the
            ' request and an empty string stays empty. This method gives neither case any special
            ' meaning.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPayRefNo = v_sPayRefNo
            ' The call goes through the interface so it reaches whichever member implements the
            ' operation, whatever that member is called. Some implementing members are named
            ' RS_DrabeTix_IDrabeTixService_..., and renaming one does not break its wrapper as
            ' long as its Implements clause stays.
            Dim retVal As PelnoVik.RS_DrabeTix.GetRSPByFundCodeNPayRefNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetRSPByFundCodeNPayRefNo(inValue)
            ' The table is read from the response's result member and returned without a check. If
            ' that member is Nothing, the caller receives Nothing rather than an empty table.
            Return retVal.GetRSPByFundCodeNPayRefNoResult
        End Function
        
        ''' <summary>
        ''' This member's name differs from the public wrapper's name. The Implements clause, not
        ''' the name, ties it to the contract operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetDataByRSPNo(ByVal request As PelnoVik.RS_DrabeTix.GetDataByRSPNoRequest) As PelnoVik.RS_DrabeTix.GetDataByRSPNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByRSPNo
            ' This member's name differs from the public wrapper's. GetDataByRSPNo therefore has a
            ' single overload, and VB overload resolution can never route a call here by argument
            ' type. Only the interface cast in the wrapper reaches it.
            Return MyBase.Channel.GetDataByRSPNo(request)
        End Function
        
        ''' <summary>
        ''' Returns the same table type as GetRSPByFundCodeNPayRefNo, so rows from either lookup can
        ''' be sent to UpdateRSPCalsavo.
        ''' </summary>
        Public Function GetDataByRSPNo(ByVal v_sRSPNo As String) As DsProUTFFo.aaUTFRSPCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByRSPNoRequest = New PelnoVik.RS_DrabeTix.GetDataByRSPNoRequest()
            ' v_sRSPNo is the only filter. GetRSPByRSPNo takes a key with the same member name,
            ' but it returns TrnRSPDataTable. Which of the two to call depends on the update the
            ' rows are meant for.
            inValue.v_sRSPNo = v_sRSPNo
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByRSPNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByRSPNo(inValue)
            Return retVal.GetDataByRSPNoResult
        End Function
        
        ''' <summary>
        ''' This member and the public GetRSPTable differ only in arity. A call written
        ''' GetRSPTable(Nothing) therefore binds here, because this is the only one-argument
        ''' overload, and that Nothing is passed on to the channel as the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRSPTable(ByVal request As PelnoVik.RS_DrabeTix.GetRSPTableRequest) As PelnoVik.RS_DrabeTix.GetRSPTableResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetRSPTable
            Return MyBase.Channel.GetRSPTable(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields, so the service applies no caller-supplied filter. The reply
        ''' size is bounded only by the binding's MaxReceivedMessageSize; a larger reply throws
        ''' CommunicationException instead of returning a partial table.
        ''' </summary>
        Public Function GetRSPTable() As DsProUTFFo.aaUTFRSPCalsavoDataTable
            ' The request has no members, but it is still created and sent. The interface member
            ' takes a request parameter, and the wrapper reaches the channel only through that
            ' member.
            Dim inValue As PelnoVik.RS_DrabeTix.GetRSPTableRequest = New PelnoVik.RS_DrabeTix.GetRSPTableRequest()
            Dim retVal As PelnoVik.RS_DrabeTix.GetRSPTableResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetRSPTable(inValue)
            ' The whole table comes back in one reply. No paging parameter exists, so every call
            ' transfers the full result.
            Return retVal.GetRSPTableResult
        End Function
        
        ''' <summary>
        ''' The overloads are told apart by arity, as with GetRSPTable. One argument of type
        ''' GetRSPOrderTableRequest, or Nothing, selects this member. No arguments select the public
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetRSPOrderTable(ByVal request As PelnoVik.RS_DrabeTix.GetRSPOrderTableRequest) As PelnoVik.RS_DrabeTix.GetRSPOrderTableResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetRSPOrderTable
            Return MyBase.Channel.GetRSPOrderTable(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields. The returned aaUTFRSPOrderHstDataTable is the type
        ''' UpdateRSPOrderHst accepts.
        ''' </summary>
        Public Function GetRSPOrderTable() As DsProUTFFo.aaUTFRSPOrderHstDataTable
            ' Every call sends an identical empty request. If two calls in a row return different
            ' rows, the difference comes from the data behind the service, not from anything this
            ' client sends.
            Dim inValue As PelnoVik.RS_DrabeTix.GetRSPOrderTableRequest = New PelnoVik.RS_DrabeTix.GetRSPOrderTableRequest()
            Dim retVal As PelnoVik.RS_DrabeTix.GetRSPOrderTableResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetRSPOrderTable(inValue)
            ' The table comes back as aaUTFRSPOrderHstDataTable. It can be edited locally and sent
            ' back through UpdateRSPOrderHst, which takes exactly that type.
            Return retVal.GetRSPOrderTableResult
        End Function
        
        ''' <summary>
        ''' The contract member returns a response object, so the operation is request-reply; a
        ''' one-way operation cannot return a value. The public Sub below therefore still waits for
        ''' the reply before returning, even though it throws the reply away.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateRSPOrderHst(ByVal request As PelnoVik.RS_DrabeTix.UpdateRSPOrderHstRequest) As PelnoVik.RS_DrabeTix.UpdateRSPOrderHstResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateRSPOrderHst
            Return MyBase.Channel.UpdateRSPOrderHst(request)
        End Function
        
        ''' <summary>
        ''' The whole table is serialized together with its row states and original values. Calling
        ''' AcceptChanges before this call therefore changes what is sent. Nothing comes back, so
        ''' failure is visible only as an exception.
        ''' </summary>
        Public Sub UpdateRSPOrderHst(ByVal v_DT As DsProUTFFo.aaUTFRSPOrderHstDataTable)
            ' v_DT goes into the request without any check. Passing Nothing puts Nothing in the
            ' request member.
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateRSPOrderHstRequest = New PelnoVik.RS_DrabeTix.UpdateRSPOrderHstRequest()
            inValue.v_DT = v_DT
            ' The response from the interface call is not kept. The only sign of success is that
            ' the call returns without an exception, because the wrapper reads nothing from the
            ' reply.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateRSPOrderHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Like the other update members, this returns a response type. The caller of
        ''' UpdateRSPCalsavo is therefore blocked until the service answers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateRSPCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateRSPCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateRSPCalsavoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateRSPCalsavo
            Return MyBase.Channel.UpdateRSPCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes aaUTFRSPCalsavoDataTable, the type returned by GetDataByRSPNo,
        ''' GetRSPByFundCodeNPayRefNo and GetRSPTable. Row states travel with the table, as in
        ''' UpdateRSPOrderHst.
        ''' </summary>
        Public Sub UpdateRSPCalsavo(ByVal v_DT As DsProUTFFo.aaUTFRSPCalsavoDataTable)
            ' Only one table goes per call. Rows gathered from several of the lookups that return
            ' this type must first be put into one table instance, for example with
            ' DataTable.Merge, before they can be sent together.
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateRSPCalsavoRequest = New PelnoVik.RS_DrabeTix.UpdateRSPCalsavoRequest()
            inValue.v_DT = v_DT
            ' The response is discarded, so a call that changes no rows on the service looks the
            ' same here as one that changes many.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateRSPCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' This member keeps the contract operation's name. The two overloads differ by parameter
        ''' count: one request object here, two Strings in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateStatusByImpFileGroupMapping(ByVal request As PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingRequest) As PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateStatusByImpFileGroupMapping
            Return MyBase.Channel.UpdateStatusByImpFileGroupMapping(request)
        End Function
        
        ''' <summary>
        ''' Both values are plain strings and are not checked here. An empty or mistyped status is
        ''' sent as it is.
        ''' </summary>
        Public Sub UpdateStatusByImpFileGroupMapping(ByVal v_sImpFileGroupMapping As String, ByVal v_sStatus As String)
            ' Worked case: UpdateStatusByImpFileGroupMapping(m, s) puts m in
            ' v_sImpFileGroupMapping and s in v_sStatus. Calling it as (s, m) also compiles, and
            ' then sends the status text as the mapping.
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingRequest = New PelnoVik.RS_DrabeTix.UpdateStatusByImpFileGroupMappingRequest()
            inValue.v_sImpFileGroupMapping = v_sImpFileGroupMapping
            inValue.v_sStatus = v_sStatus
            ' The interface call's result is dropped, so no status or count comes back to the
            ' caller.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateStatusByImpFileGroupMapping(inValue)
        End Sub
        
        ''' <summary>
        ''' The prefixed name keeps this member out of the UpdateTrnImportFile overload set. Callers
        ''' see only the public Sub under that name, and the Implements clause alone ties this
        ''' member to the operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateTrnImportFile(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnImportFileRequest) As PelnoVik.RS_DrabeTix.UpdateTrnImportFileResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateTrnImportFile
            Return MyBase.Channel.UpdateTrnImportFile(request)
        End Function
        
        ''' <summary>
        ''' Takes TrnImportFileDataTable, the type GetDataByImportFileGroupNType returns. Row states
        ''' travel with the table.
        ''' </summary>
        Public Sub UpdateTrnImportFile(ByVal v_DT As DsProUTFFo.TrnImportFileDataTable)
            ' Only v_DT is carried. No check is made on it, so a Nothing table reaches the request
            ' as Nothing.
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateTrnImportFileRequest = New PelnoVik.RS_DrabeTix.UpdateTrnImportFileRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateTrnImportFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Only the interface cast in the wrapper below calls this member. Its own name plays no
        ''' part in routing the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateTrnImportFileMap(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapRequest) As PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateTrnImportFileMap
            Return MyBase.Channel.UpdateTrnImportFileMap(request)
        End Function
        
        ''' <summary>
        ''' Takes TrnImportFileMapDataTable, the type returned by GetDataByStatusNImportFileType and
        ''' GetDataByImpFileGroupMapping.
        ''' </summary>
        Public Sub UpdateTrnImportFileMap(ByVal v_DT As DsProUTFFo.TrnImportFileMapDataTable)
            ' GetDataByStatusNImportFileType and GetDataByImpFileGroupMapping both return
            ' TrnImportFileMapDataTable, so rows from either can be edited and passed here. Rows
            ' from GetDataByImportFileGroupNType cannot, because that lookup returns
            ' TrnImportFileDataTable.
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapRequest = New PelnoVik.RS_DrabeTix.UpdateTrnImportFileMapRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateTrnImportFileMap(inValue)
        End Sub
        
        ''' <summary>
        ''' This member shares its name with the public wrapper and is told apart by arity: one
        ''' request argument here, two Strings there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByStatusNImportFileType(ByVal request As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeRequest) As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByStatusNImportFileType
            Return MyBase.Channel.GetDataByStatusNImportFileType(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are Strings in status-then-type order, so swapping them at a call site
        ''' compiles.
        ''' </summary>
        Public Function GetDataByStatusNImportFileType(ByVal v_sStatus As String, ByVal v_sImportFileType As String) As DsProUTFFo.TrnImportFileMapDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeRequest = New PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeRequest()
            inValue.v_sStatus = v_sStatus
            inValue.v_sImportFileType = v_sImportFileType
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByStatusNImportFileTypeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByStatusNImportFileType(inValue)
            ' The result type, TrnImportFileMapDataTable, is the one UpdateTrnImportFileMap
            ' accepts, so these rows can be changed and written back through that operation.
            Return retVal.GetDataByStatusNImportFileTypeResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetDataByImpFileGroupMapping has a single
        ''' overload, and its one String argument can never bind to this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetDataByImpFileGroupMapping(ByVal request As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingRequest) As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByImpFileGroupMapping
            Return MyBase.Channel.GetDataByImpFileGroupMapping(request)
        End Function
        
        ''' <summary>
        ''' The request member is v_sImpFileGroupMapping, which has the same name as the first
        ''' argument of UpdateStatusByImpFileGroupMapping. The result is TrnImportFileMapDataTable,
        ''' the type UpdateTrnImportFileMap takes back.
        ''' </summary>
        Public Function GetDataByImpFileGroupMapping(ByVal v_sImpFileGroupMapping As String) As DsProUTFFo.TrnImportFileMapDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingRequest = New PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingRequest()
            inValue.v_sImpFileGroupMapping = v_sImpFileGroupMapping
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByImpFileGroupMappingResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByImpFileGroupMapping(inValue)
            Return retVal.GetDataByImpFileGroupMappingResult
        End Function
        
        ''' <summary>
        ''' This is a same-name overload of the public wrapper: one request argument here against
        ''' two Strings there.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByImportFileGroupNType(ByVal request As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeRequest) As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByImportFileGroupNType
            Return MyBase.Channel.GetDataByImportFileGroupNType(request)
        End Function
        
        ''' <summary>
        ''' The group comes first and the type second; both are Strings, so a swap is not caught by
        ''' the compiler.
        ''' </summary>
        Public Function GetDataByImportFileGroupNType(ByVal v_sImportFileGroup As String, ByVal v_sImportFileType As String) As DsProUTFFo.TrnImportFileDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeRequest = New PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeRequest()
            ' v_sImportFileType has the same member name as in GetDataByStatusNImportFileType.
            ' Here it is paired with a file group instead of a status, and the result is a
            ' different table type, TrnImportFileDataTable.
            inValue.v_sImportFileGroup = v_sImportFileGroup
            inValue.v_sImportFileType = v_sImportFileType
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByImportFileGroupNTypeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByImportFileGroupNType(inValue)
            Return retVal.GetDataByImportFileGroupNTypeResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, GetDataByClientBankNo has a single public overload. The
        ''' wrapper reaches this member through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetDataByClientBankNo(ByVal request As PelnoVik.RS_DrabeTix.GetDataByClientBankNoRequest) As PelnoVik.RS_DrabeTix.GetDataByClientBankNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByClientBankNo
            Return MyBase.Channel.GetDataByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' Returns TrnClientBankDataTable. No operation in this client takes that type back.
        ''' </summary>
        Public Function GetDataByClientBankNo(ByVal v_sClientBankNo As String) As DsProUTFFo.TrnClientBankDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByClientBankNoRequest = New PelnoVik.RS_DrabeTix.GetDataByClientBankNoRequest()
            ' v_sClientBankNo is also the key that GetRSPByClientBankNo takes. The same key passed
            ' to the two operations gives two tables of different types.
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByClientBankNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByClientBankNo(inValue)
            Return retVal.GetDataByClientBankNoResult
        End Function
        
        ''' <summary>
        ''' This member is reached only through the interface cast in the wrapper below. Its name
        ''' does not affect which service operation runs; the Implements clause decides that.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetRSPByClientBankNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetRSPByClientBankNo
            Return MyBase.Channel.GetRSPByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' Returns TrnRSPDataTable, not the aaUTFRSPCalsavoDataTable returned by GetDataByRSPNo, even
        ''' though both are looked up by a plan key. Pick the lookup by the update that will receive
        ''' the rows.
        ''' </summary>
        Public Function GetRSPByClientBankNo(ByVal v_sClientBankNo As String) As DsProUTFFo.TrnRSPDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoRequest = New PelnoVik.RS_DrabeTix.GetRSPByClientBankNoRequest()
            ' Pass the same client bank number here and to GetDataByClientBankNo, and only this
            ' method's TrnRSPDataTable can go on to UpdateTrnRSPCalsavo.
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RS_DrabeTix.GetRSPByClientBankNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetRSPByClientBankNo(inValue)
            Return retVal.GetRSPByClientBankNoResult
        End Function
        
        ''' <summary>
        ''' The prefixed name means a call to GetRSPByRSPNo with one String argument always binds to
        ''' the public wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetRSPByRSPNo(ByVal request As PelnoVik.RS_DrabeTix.GetRSPByRSPNoRequest) As PelnoVik.RS_DrabeTix.GetRSPByRSPNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetRSPByRSPNo
            Return MyBase.Channel.GetRSPByRSPNo(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetRSPByClientBankNo; rows from either lookup can go to
        ''' UpdateTrnRSPCalsavo.
        ''' </summary>
        Public Function GetRSPByRSPNo(ByVal v_sRSPNo As String) As DsProUTFFo.TrnRSPDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetRSPByRSPNoRequest = New PelnoVik.RS_DrabeTix.GetRSPByRSPNoRequest()
            ' The key member v_sRSPNo has the same name as in GetDataByRSPNo, but this request
            ' type is GetRSPByRSPNoRequest. The request type selects both the operation invoked
            ' and the table type that comes back.
            inValue.v_sRSPNo = v_sRSPNo
            Dim retVal As PelnoVik.RS_DrabeTix.GetRSPByRSPNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetRSPByRSPNo(inValue)
            Return retVal.GetRSPByRSPNoResult
        End Function
        
        ''' <summary>
        ''' The response type makes this operation request-reply. The Sub below waits for the answer
        ''' and then drops it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateTrnRSPCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateTrnRSPCalsavo
            Return MyBase.Channel.UpdateTrnRSPCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Despite the Calsavo in its name, this takes TrnRSPDataTable, not aaUTFRSPCalsavoDataTable.
        ''' Passing the wrong table does not compile.
        ''' </summary>
        Public Sub UpdateTrnRSPCalsavo(ByVal v_DT As DsProUTFFo.TrnRSPDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoRequest = New PelnoVik.RS_DrabeTix.UpdateTrnRSPCalsavoRequest()
            ' The TrnRSPDataTable is sent together with its row states. Rows added, modified or
            ' deleted since the last AcceptChanges are marked as such in what is serialized.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateTrnRSPCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' The public overload takes nine values, so the two never collide. This member is chosen
        ''' only when a GetUTFOrderByFundHouseNTradeDtRequest, or Nothing, is the single argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFOrderByFundHouseNTradeDt(ByVal request As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtRequest) As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFOrderByFundHouseNTradeDt
            Return MyBase.Channel.GetUTFOrderByFundHouseNTradeDt(request)
        End Function
        
        ''' <summary>
        ''' Nine positional arguments. v_dtTradeDate and v_BusinessDate are both Date, and most of
        ''' the rest are Strings, so a misplaced argument compiles. Every value is sent whether or
        ''' not it is filled.
        ''' </summary>
        Public Function GetUTFOrderByFundHouseNTradeDt(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String, ByVal v_BusinessDate As Date, ByVal v_sStockCode As String, ByVal v_iGroup As Integer, ByVal v_sFundCoID As String, ByVal v_sUTFTrnID As String, ByVal v_sAccType As String, ByVal v_sUTFProcessGrpID As String) As DsProUTFFo.sp_GetUTFOrderByFundHouseNTradeDtDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtRequest = New PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtRequest()
            ' v_dtTradeDate is a Date value type, so a caller cannot leave it out. Passing Nothing
            ' sends Date.MinValue, because that is what VB converts Nothing to for Date.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_BusinessDate = v_BusinessDate
            inValue.v_sStockCode = v_sStockCode
            ' v_iGroup is an Integer. Nothing converts to 0 and is sent as 0, and any other
            ' Integer goes out unchanged because this client attaches no meaning to the number.
            inValue.v_iGroup = v_iGroup
            inValue.v_sFundCoID = v_sFundCoID
            inValue.v_sUTFTrnID = v_sUTFTrnID
            inValue.v_sAccType = v_sAccType
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFOrderByFundHouseNTradeDtResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFOrderByFundHouseNTradeDt(inValue)
            ' The result is an sp_GetUTFOrderByFundHouseNTradeDtDataTable. No operation in this
            ' client takes that type back, so edits to these rows cannot be sent through this
            ' class.
            Return retVal.GetUTFOrderByFundHouseNTradeDtResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is picked by arity: one request object here, thirteen Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddFeeAccrualToGrid(ByVal request As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridRequest) As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.AddFeeAccrualToGrid
            Return MyBase.Channel.AddFeeAccrualToGrid(request)
        End Function
        
        ''' <summary>
        ''' Thirteen String parameters in a row, so any two can be swapped without a compile error.
        ''' The result is a table from dsCALSAVOAccounting, not DsProUTFFo.
        ''' </summary>
        Public Function AddFeeAccrualToGrid(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sFeeCalcMethod As String, ByVal v_sBaseValue As String, ByVal v_sAssetClass As String, ByVal v_sSettleCode As String, ByVal v_sFormula As String, ByVal v_sFormulaField As String, ByVal v_sCloseCycle As String, ByVal v_sFrequency As String, ByVal v_sLeapYearMethod As String, ByVal v_sCurrency As String, ByVal v_sIndexBenchmark As String) As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridRequest = New PelnoVik.RS_DrabeTix.AddFeeAccrualToGridRequest()
            ' Each String goes to the request member with the same name, in parameter order:
            ' position 1 is v_sFundCode and position 13 is v_sIndexBenchmark. Worked case: a fee
            ' type written in position 4 lands in v_sBaseValue.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sFeeCalcMethod = v_sFeeCalcMethod
            ' v_sBaseValue travels as text. No parsing or number formatting is applied, so a
            ' culture-specific decimal separator in the caller's string goes out unchanged.
            inValue.v_sBaseValue = v_sBaseValue
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sSettleCode = v_sSettleCode
            inValue.v_sFormula = v_sFormula
            inValue.v_sFormulaField = v_sFormulaField
            inValue.v_sCloseCycle = v_sCloseCycle
            inValue.v_sFrequency = v_sFrequency
            inValue.v_sLeapYearMethod = v_sLeapYearMethod
            inValue.v_sCurrency = v_sCurrency
            inValue.v_sIndexBenchmark = v_sIndexBenchmark
            Dim retVal As PelnoVik.RS_DrabeTix.AddFeeAccrualToGridResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).AddFeeAccrualToGrid(inValue)
            ' The table belongs to dsCALSAVOAccounting, and no operation in this client accepts
            ' that type, so these rows cannot be passed to any of the DsProUTFFo updates here.
            Return retVal.AddFeeAccrualToGridResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFFOListing(ByVal request As PelnoVik.RS_DrabeTix.GetUTFFOListingRequest) As PelnoVik.RS_DrabeTix.GetUTFFOListingResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFFOListing
            Return MyBase.Channel.GetUTFFOListing(request)
        End Function
        
        ''' <summary>
        ''' Four String filters sent as given. An empty string is sent as an empty string, not as
        ''' Nothing.
        ''' </summary>
        Public Function GetUTFFOListing(ByVal v_sCPCode As String, ByVal v_sAccType As String, ByVal v_sTranType As String, ByVal v_sUploadedFlag As String) As DsProUTFFo.spUTFFoListingDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFFOListingRequest = New PelnoVik.RS_DrabeTix.GetUTFFOListingRequest()
            ' v_sCPCode and v_sAccType also appear in GetUTFOrderByFundHouseNTradeDt under the
            ' same names. Each operation has its own request type, though, so values set here
            ' never carry over to another call.
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sAccType = v_sAccType
            inValue.v_sTranType = v_sTranType
            inValue.v_sUploadedFlag = v_sUploadedFlag
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFFOListingResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFFOListing(inValue)
            ' No update in this client takes spUTFFoListingDataTable, so the listing is for
            ' reading only as far as this class goes.
            Return retVal.GetUTFFOListingResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, five parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFGetInterSwitchView(ByVal request As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewRequest) As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFGetInterSwitchView
            Return MyBase.Channel.GetUTFGetInterSwitchView(request)
        End Function
        
        ''' <summary>
        ''' v_iMode is sent unchanged; this client attaches no meaning to its values.
        ''' </summary>
        Public Function GetUTFGetInterSwitchView(ByVal v_sCPCode As String, ByVal v_sFundGrpCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer, ByVal v_sCurrency As String) As DsProUTFFo.sp_UTFGetInterSwitchViewDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewRequest = New PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sStockCode = v_sStockCode
            ' v_iMode sits between String parameters. With Option Strict On, swapping it with a
            ' neighbouring String does not compile. With Option Strict Off, VB converts the value
            ' at run time, and a String that is not numeric throws InvalidCastException.
            inValue.v_iMode = v_iMode
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFGetInterSwitchViewResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFGetInterSwitchView(inValue)
            ' The view comes back as sp_UTFGetInterSwitchViewDataTable. The InterSwitch save,
            ' update and cancel operations take a plain DataTable instead, so this typed table
            ' compiles as their argument.
            Return retVal.GetUTFGetInterSwitchViewResult
        End Function
        
        ''' <summary>
        ''' This is a same-name overload: one request object here, four parameters in the public
        ''' form, one of them ByRef. A caller using this member directly reads the message from the
        ''' response object rather than from a ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.SaveInterSwitchRequest) As PelnoVik.RS_DrabeTix.SaveInterSwitchResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveInterSwitch
            Return MyBase.Channel.SaveInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' The table is untyped. A DataTable with an empty TableName cannot be serialized, so the
        ''' call throws during serialization. The Boolean result and the message both come from the
        ''' reply, and a False result does not raise an exception here.
        ''' </summary>
        Public Function SaveInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_sRemarks As String, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveInterSwitchRequest = New PelnoVik.RS_DrabeTix.SaveInterSwitchRequest()
            ' The parameter type is DataTable, so any table compiles here, whether untyped or one
            ' of the typed tables from the InterSwitch lookups.
            inValue.v_DT = v_DT
            inValue.v_sRemarks = v_sRemarks
            ' v_iMode is sent unchanged. UpdateInterSwitch and CancelInterSwitch take an Integer
            ' mode too, and nothing in this client maps its values to meanings.
            inValue.v_iMode = v_iMode
            ' The caller's current message text is sent as well, because the request carries it as
            ' an in-out member. A stale message left over from an earlier call therefore travels
            ' with this one unless the caller clears it first.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.SaveInterSwitchResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveInterSwitch(inValue)
            ' The caller's variable is overwritten only after a reply arrives. If the call throws,
            ' the variable keeps whatever it held before.
            v_sErrMsg = retVal.v_sErrMsg
            ' The message was already copied back on the line above, so a caller that checks the
            ' returned Boolean can read v_sErrMsg straight away.
            Return retVal.SaveInterSwitchResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUTFEditingByqTrnCode has no same-name rival.
        ''' Calling it with one String always binds to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUTFEditingByqTrnCode(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeRequest) As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFEditingByqTrnCode
            Return MyBase.Channel.GetUTFEditingByqTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Returns sp_UTFGetInterSwitchEditingDataTable, a different type from the view returned by
        ''' GetUTFGetInterSwitchView.
        ''' </summary>
        Public Function GetUTFEditingByqTrnCode(ByVal v_sTrnCode As String) As DsProUTFFo.sp_UTFGetInterSwitchEditingDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeRequest = New PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeRequest()
            ' v_sTrnCode is the only key. Nothing trims it, so a code with trailing spaces is sent
            ' with those spaces.
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFEditingByqTrnCodeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFEditingByqTrnCode(inValue)
            Return retVal.GetUTFEditingByqTrnCodeResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.UpdateInterSwitchRequest) As PelnoVik.RS_DrabeTix.UpdateInterSwitchResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateInterSwitch
            Return MyBase.Channel.UpdateInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' Same parameter shape as CancelInterSwitch, so calling the wrong one of the two compiles.
        ''' The table must have a TableName, and the message round-trips as in SaveInterSwitch.
        ''' </summary>
        Public Function UpdateInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateInterSwitchRequest = New PelnoVik.RS_DrabeTix.UpdateInterSwitchRequest()
            inValue.v_DT = v_DT
            inValue.v_iMode = v_iMode
            ' The caller's current message is sent in, as in SaveInterSwitch. To avoid echoing an
            ' old message, set the variable to an empty string or Nothing before calling.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.UpdateInterSwitchResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateInterSwitch(inValue)
            ' VB passes ByRef property arguments by copy-in copy-out. If the caller passes a
            ' control's Text property, this assignment is written back to it when the method
            ' returns. If the caller passes a literal or a function result, the message lands in a
            ' temporary and is lost.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.UpdateInterSwitchResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity. Since the request type is what picks the
        ''' operation, building a CancelInterSwitchRequest and passing it here invokes the cancel
        ''' operation even from code that never calls the public wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelInterSwitch(ByVal request As PelnoVik.RS_DrabeTix.CancelInterSwitchRequest) As PelnoVik.RS_DrabeTix.CancelInterSwitchResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.CancelInterSwitch
            Return MyBase.Channel.CancelInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' Same shape as UpdateInterSwitch. Only the operation invoked differs.
        ''' </summary>
        Public Function CancelInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.CancelInterSwitchRequest = New PelnoVik.RS_DrabeTix.CancelInterSwitchRequest()
            inValue.v_DT = v_DT
            ' v_iMode is an Integer; passing Nothing sends 0. The table and mode go out exactly as
            ' given, with nothing cleared or changed even when the same table was just sent to
            ' UpdateInterSwitch.
            inValue.v_iMode = v_iMode
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.CancelInterSwitchResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).CancelInterSwitch(inValue)
            ' The message is replaced only after a reply arrives, in the same way as
            ' UpdateInterSwitch does it, so the two methods leave the caller's variable in the
            ' same state for the same reply.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelInterSwitchResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ProcessRSPUploadBatch(ByVal request As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchRequest) As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.ProcessRSPUploadBatch
            Return MyBase.Channel.ProcessRSPUploadBatch(request)
        End Function
        
        ''' <summary>
        ''' Both tables are untyped and each needs a TableName to serialize. They share a type, and
        ''' so do bizDate and defaultDate, so swapped arguments compile. Only a Boolean comes back,
        ''' with no message.
        ''' </summary>
        Public Function ProcessRSPUploadBatch(ByVal dtUploaded As System.Data.DataTable, ByVal dtRawUploadFile As System.Data.DataTable, ByVal bizDate As Date, ByVal defaultDate As Date) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchRequest = New PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchRequest()
            ' dtUploaded comes first and dtRawUploadFile second. Worked case: calling with (raw,
            ' uploaded) compiles and sends the raw file table in dtUploaded.
            inValue.dtUploaded = dtUploaded
            inValue.dtRawUploadFile = dtRawUploadFile
            ' bizDate precedes defaultDate. Passing Nothing for either one sends Date.MinValue for
            ' that one only.
            inValue.bizDate = bizDate
            inValue.defaultDate = defaultDate
            Dim retVal As PelnoVik.RS_DrabeTix.ProcessRSPUploadBatchResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).ProcessRSPUploadBatch(inValue)
            Return retVal.ProcessRSPUploadBatchResult
        End Function
        
        ''' <summary>
        ''' This member is reached through the interface cast. Its prefixed name leaves
        ''' GenerateRSPDeductionFile with a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GenerateRSPDeductionFile(ByVal request As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileRequest) As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GenerateRSPDeductionFile
            Return MyBase.Channel.GenerateRSPDeductionFile(request)
        End Function
        
        ''' <summary>
        ''' Only userId is sent. The String result is whatever the service returns.
        ''' </summary>
        Public Function GenerateRSPDeductionFile(ByVal userId As String) As String
            Dim inValue As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileRequest = New PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileRequest()
            ' userId is the only input. The request supplies nothing else, such as a date or a
            ' list of plans.
            inValue.userId = userId
            Dim retVal As PelnoVik.RS_DrabeTix.GenerateRSPDeductionFileResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GenerateRSPDeductionFile(inValue)
            ' The String is passed back with no trimming and no checks. Nothing stays Nothing, and
            ' an empty string stays empty.
            Return retVal.GenerateRSPDeductionFileResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadIMERFile(ByVal request As PelnoVik.RS_DrabeTix.UploadIMERFileRequest) As PelnoVik.RS_DrabeTix.UploadIMERFileResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UploadIMERFile
            Return MyBase.Channel.UploadIMERFile(request)
        End Function
        
        ''' <summary>
        ''' The Integer result comes straight from the reply. dtExcel is untyped and needs a
        ''' TableName.
        ''' </summary>
        Public Function UploadIMERFile(ByVal dtExcel As System.Data.DataTable, ByVal userId As String) As Integer
            Dim inValue As PelnoVik.RS_DrabeTix.UploadIMERFileRequest = New PelnoVik.RS_DrabeTix.UploadIMERFileRequest()
            ' dtExcel is a plain DataTable, so its columns are whatever the caller built. No
            ' schema check happens before the table is serialized.
            inValue.dtExcel = dtExcel
            inValue.userId = userId
            Dim retVal As PelnoVik.RS_DrabeTix.UploadIMERFileResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UploadIMERFile(inValue)
            ' An Integer result cannot be Nothing. A reply value of 0 reaches the caller as 0, and
            ' no exception is raised here for any value.
            Return retVal.UploadIMERFileResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUTFOrderList has a single overload. Only the
        ''' wrapper's interface cast calls this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUTFOrderList(ByVal request As PelnoVik.RS_DrabeTix.GetUTFOrderListRequest) As PelnoVik.RS_DrabeTix.GetUTFOrderListResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFOrderList
            Return MyBase.Channel.GetUTFOrderList(request)
        End Function
        
        ''' <summary>
        ''' Returns FoUTFPositionTrnDataTable, the type UpdateFoUTFPositionTrn takes, so rows can be
        ''' edited and sent back.
        ''' </summary>
        Public Function GetUTFOrderList(ByVal vs_FundGrp As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFOrderListRequest = New PelnoVik.RS_DrabeTix.GetUTFOrderListRequest()
            ' The request member is vs_FundGrp, spelt differently from v_sFundGrpCode in
            ' GetUTFGetInterSwitchView and EmailOrderSlip. Each request type has its own members,
            ' so the names do not have to match.
            inValue.vs_FundGrp = vs_FundGrp
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFOrderListResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFOrderList(inValue)
            Return retVal.GetUTFOrderListResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetFoUTFPositionTrnForTranApproval has a single
        ''' overload, and one Date argument always binds to it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFoUTFPositionTrnForTranApproval(ByVal request As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalRequest) As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFoUTFPositionTrnForTranApproval
            Return MyBase.Channel.GetFoUTFPositionTrnForTranApproval(request)
        End Function
        
        ''' <summary>
        ''' A Date is sent with its Kind. A Local value, such as Date.Today, carries the client's
        ''' UTC offset and is shifted to the receiver's local time. An Unspecified value, such as a
        ''' Date literal, is sent as written. A trade date can therefore move across midnight when
        ''' the two sides sit in different time zones.
        ''' </summary>
        Public Function GetFoUTFPositionTrnForTranApproval(ByVal v_dtTradeDate As Date) As DsProUTFFo.pGetFoUTFTranApprovalByTradeDateDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalRequest = New PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalRequest()
            ' The Date keeps whatever Kind it has when it arrives. To send the calendar value as
            ' written, a caller can pass Date.SpecifyKind(d, DateTimeKind.Unspecified).
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_DrabeTix.GetFoUTFPositionTrnForTranApprovalResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFoUTFPositionTrnForTranApproval(inValue)
            ' The result is a pGetFoUTFTranApprovalByTradeDateDataTable, and no operation in this
            ' client takes that type back.
            Return retVal.GetFoUTFPositionTrnForTranApprovalResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUTFFoTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFFoTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFFoTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFFoTrn
            Return MyBase.Channel.SaveUTFFoTrn(request)
        End Function
        
        ''' <summary>
        ''' v_DT is untyped and needs a TableName. Only a Boolean comes back; there is no message
        ''' parameter.
        ''' </summary>
        Public Function SaveUTFFoTrn(ByVal v_DT As System.Data.DataTable, ByVal v_sUTFOrderID As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFFoTrnRequest = New PelnoVik.RS_DrabeTix.SaveUTFFoTrnRequest()
            inValue.v_DT = v_DT
            ' v_sUTFOrderID is sent beside the table. Nothing here checks that the rows in v_DT
            ' belong to that order.
            inValue.v_sUTFOrderID = v_sUTFOrderID
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFFoTrnResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFFoTrn(inValue)
            ' False is returned as False, and nothing else in the reply is read. The caller gets
            ' no reason for a failure through this method.
            Return retVal.SaveUTFFoTrnResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public UpdateFoUTFPositionTrn has a single overload.
        ''' Its response is received and then discarded.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateFoUTFPositionTrn(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateFoUTFPositionTrn
            Return MyBase.Channel.UpdateFoUTFPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Row states and original values travel with the table, so AcceptChanges before this call
        ''' changes what is sent.
        ''' </summary>
        Public Sub UpdateFoUTFPositionTrn(ByVal v_DT As DsProUTFFo.FoUTFPositionTrnDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnRequest = New PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnRequest()
            ' Seven lookups here return this table type: GetUTFOrderList,
            ' GetFOUTFTrnByFundNDateNStatus, GetFOUTFTrnByOrderID, GetFOUTFTrnByTrnID,
            ' GetFOUTFTrnByBreachID, GetFOUTFTrnByGrpID and GetFOUTFTrnByTrnCodeStatusNUser. Rows
            ' from any of them can be edited and passed here.
            inValue.v_DT = v_DT
            ' The Sub returns only after the service answers, because the operation is
            ' request-reply.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateFoUTFPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' This member is reached through the interface cast. The prefixed name leaves
        ''' GetFoUTFLoadDataOrder with one public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFoUTFLoadDataOrder(ByVal request As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderRequest) As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFoUTFLoadDataOrder
            Return MyBase.Channel.GetFoUTFLoadDataOrder(request)
        End Function
        
        ''' <summary>
        ''' The parameter fundgrpCode, in lower case, fills the request member with the same
        ''' spelling. FoUTFLoaddataorderDataTable is a different type from
        ''' FoUTFPositionTrnDataTable, so these rows cannot go to UpdateFoUTFPositionTrn.
        ''' </summary>
        Public Function GetFoUTFLoadDataOrder(ByVal fundgrpCode As String) As DsProUTFFo.FoUTFLoaddataorderDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderRequest = New PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderRequest()
            inValue.fundgrpCode = fundgrpCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetFoUTFLoadDataOrderResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFoUTFLoadDataOrder(inValue)
            Return retVal.GetFoUTFLoadDataOrderResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFoUTFPositionTrnStatusByTrnID(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateFoUTFPositionTrnStatusByTrnID
            Return MyBase.Channel.UpdateFoUTFPositionTrnStatusByTrnID(request)
        End Function
        
        ''' <summary>
        ''' Status comes first and transaction ID second. Both are Strings, so a swap compiles.
        ''' </summary>
        Public Sub UpdateFoUTFPositionTrnStatusByTrnID(ByVal v_sStatus As String, ByVal v_sTrnID As String)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDRequest = New PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnStatusByTrnIDRequest()
            ' Worked case: ("X", "T1") fills v_sStatus with "X" and v_sTrnID with "T1". Reversing
            ' the arguments sends "T1" as the status.
            inValue.v_sStatus = v_sStatus
            inValue.v_sTrnID = v_sTrnID
            ' This changes one transaction by its ID without sending a table, unlike
            ' UpdateFoUTFPositionTrn, which sends whole rows.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateFoUTFPositionTrnStatusByTrnID(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal request As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest) As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateFoUTFPositionTrnOrderIDByTrnID
            Return MyBase.Channel.UpdateFoUTFPositionTrnOrderIDByTrnID(request)
        End Function
        
        ''' <summary>
        ''' v_DT needs a TableName. r_sMsg is sent and then replaced from the reply; if the call
        ''' throws, it is left unchanged.
        ''' </summary>
        Public Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal v_DT As System.Data.DataTable, ByVal v_sMode As String, ByVal v_dtValueDate As Date, ByRef r_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest = New PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest()
            inValue.v_DT = v_DT
            ' v_sMode is a String here, while the InterSwitch operations take an Integer mode.
            ' With Option Strict On, an Integer passed here does not compile.
            inValue.v_sMode = v_sMode
            inValue.v_dtValueDate = v_dtValueDate
            ' The name begins with r_, but the current value of r_sMsg is still sent as an in-out
            ' member. Clear it before calling to avoid sending an earlier message.
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_DrabeTix.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateFoUTFPositionTrnOrderIDByTrnID(inValue)
            r_sMsg = retVal.r_sMsg
            ' r_sMsg has already been replaced when the Boolean is returned, so both results come
            ' from the same reply.
            Return retVal.UpdateFoUTFPositionTrnOrderIDByTrnIDResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFOUTFTrnByFundNDateNStatus(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByFundNDateNStatus
            Return MyBase.Channel.GetFOUTFTrnByFundNDateNStatus(request)
        End Function
        
        ''' <summary>
        ''' v_dtTradeDate is subject to the Date Kind rule noted at
        ''' GetFoUTFPositionTrnForTranApproval.
        ''' </summary>
        Public Function GetFOUTFTrnByFundNDateNStatus(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sUploaded As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusRequest()
            ' The Date sits between two Strings. With Option Strict On, a swap with either
            ' neighbour is a compile error, because Date and String do not convert implicitly in
            ' either direction.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            ' v_sUploaded is a String flag, not a Boolean, so any text is accepted.
            ' GetFOUTFTrnByTrnCodeStatusNUser takes a member of the same name.
            inValue.v_sUploaded = v_sUploaded
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByFundNDateNStatusResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByFundNDateNStatus(inValue)
            Return retVal.GetFOUTFTrnByFundNDateNStatusResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetFOUTFTrnByOrderID has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFOUTFTrnByOrderID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByOrderID
            Return MyBase.Channel.GetFOUTFTrnByOrderID(request)
        End Function
        
        ''' <summary>
        ''' This is one of five single-key lookups returning FoUTFPositionTrnDataTable, alongside
        ''' GetUTFOrderList and the lookups by transaction, breach and group. Only the request type,
        ''' and therefore the operation, differs between them.
        ''' </summary>
        Public Function GetFOUTFTrnByOrderID(ByVal v_sOrderID As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDRequest()
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByOrderIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByOrderID(inValue)
            Return retVal.GetFOUTFTrnByOrderIDResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetFOUTFTrnByTrnID has a single overload. Only
        ''' the interface cast reaches this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFOUTFTrnByTrnID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByTrnID
            Return MyBase.Channel.GetFOUTFTrnByTrnID(request)
        End Function
        
        ''' <summary>
        ''' v_sTrnID has the same name as the second parameter of
        ''' UpdateFoUTFPositionTrnStatusByTrnID. The result can be edited and sent back through
        ''' UpdateFoUTFPositionTrn.
        ''' </summary>
        Public Function GetFOUTFTrnByTrnID(ByVal v_sTrnID As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDRequest()
            inValue.v_sTrnID = v_sTrnID
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByTrnID(inValue)
            Return retVal.GetFOUTFTrnByTrnIDResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetFOUTFTrnByBreachID has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFOUTFTrnByBreachID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByBreachID
            Return MyBase.Channel.GetFOUTFTrnByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Passing Nothing sends a request whose v_sBreachID is Nothing. No empty string is
        ''' substituted here.
        ''' </summary>
        Public Function GetFOUTFTrnByBreachID(ByVal v_sBreachID As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByBreachIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByBreachID(inValue)
            Return retVal.GetFOUTFTrnByBreachIDResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetFOUTFTrnByGrpID has a single overload. The
        ''' Implements clause ties this member to the group operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetFOUTFTrnByGrpID(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByGrpID
            Return MyBase.Channel.GetFOUTFTrnByGrpID(request)
        End Function
        
        ''' <summary>
        ''' The single argument is sent in the request member named v_sBreachID, the same member
        ''' GetFOUTFTrnByBreachID fills. The two wrappers differ only in the operation invoked.
        ''' </summary>
        Public Function GetFOUTFTrnByGrpID(ByVal v_sBreachID As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDRequest()
            ' Worked case: GetFOUTFTrnByGrpID("G1") builds a GetFOUTFTrnByGrpIDRequest whose
            ' v_sBreachID is "G1". The request type, not the member name, sends it to the group
            ' operation.
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByGrpIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByGrpID(inValue)
            Return retVal.GetFOUTFTrnByGrpIDResult
        End Function
        
        ''' <summary>
        ''' This member is reached through the interface cast. Its prefixed name keeps
        ''' CancelFOUTFTrn to one public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_CancelFOUTFTrn(ByVal request As PelnoVik.RS_DrabeTix.CancelFOUTFTrnRequest) As PelnoVik.RS_DrabeTix.CancelFOUTFTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.CancelFOUTFTrn
            Return MyBase.Channel.CancelFOUTFTrn(request)
        End Function
        
        ''' <summary>
        ''' The Boolean comes from the reply. A communication failure throws instead of returning
        ''' False.
        ''' </summary>
        Public Function CancelFOUTFTrn(ByVal v_sUTFTrnID As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.CancelFOUTFTrnRequest = New PelnoVik.RS_DrabeTix.CancelFOUTFTrnRequest()
            ' Only the transaction ID goes out. The cancel request carries no table, mode or
            ' reason.
            inValue.v_sUTFTrnID = v_sUTFTrnID
            Dim retVal As PelnoVik.RS_DrabeTix.CancelFOUTFTrnResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).CancelFOUTFTrn(inValue)
            ' The reply's Boolean is returned exactly as it is. The wrapper adds no retry and
            ' raises nothing when it is False.
            Return retVal.CancelFOUTFTrnResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurentUTFHolding(ByVal request As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingRequest) As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetCurentUTFHolding
            Return MyBase.Channel.GetCurentUTFHolding(request)
        End Function
        
        ''' <summary>
        ''' The return is a Decimal, a value type, so this wrapper never yields Nothing.
        ''' </summary>
        Public Function GetCurentUTFHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Decimal
            Dim inValue As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingRequest = New PelnoVik.RS_DrabeTix.GetCurentUTFHoldingRequest()
            ' The fund code comes first and the stock code second, both Strings.
            ' GetIncomeDistMethodByFundByStock uses the same order.
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetCurentUTFHoldingResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetCurentUTFHolding(inValue)
            ' Decimal holds the value without binary rounding, unlike the Double values used
            ' elsewhere in this client.
            Return retVal.GetCurentUTFHoldingResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserRequest) As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFTrnByTrnCodeStatusNUser
            Return MyBase.Channel.GetFOUTFTrnByTrnCodeStatusNUser(request)
        End Function
        
        ''' <summary>
        ''' The request carries only these two values.
        ''' </summary>
        Public Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal v_sTrnCode As String, ByVal v_sUploaded As String) As DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserRequest = New PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserRequest()
            ' v_sUploaded is the same String flag that GetFOUTFTrnByFundNDateNStatus takes. Here
            ' it is paired with a transaction code instead of a fund and a date.
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUploaded = v_sUploaded
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFTrnByTrnCodeStatusNUserResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFTrnByTrnCodeStatusNUser(inValue)
            Return retVal.GetFOUTFTrnByTrnCodeStatusNUserResult
        End Function
        
        ''' <summary>
        ''' The overloads differ by arity, zero against one. A call with one argument of the request
        ''' type, or Nothing, binds here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFOUTFSwitchTrnByUser(ByVal request As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserRequest) As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetFOUTFSwitchTrnByUser
            Return MyBase.Channel.GetFOUTFSwitchTrnByUser(request)
        End Function
        
        ''' <summary>
        ''' The request has no fields, so the result depends only on service-side state and on what
        ''' the binding sends with the call.
        ''' </summary>
        Public Function GetFOUTFSwitchTrnByUser() As DsProUTFFo.pFoUTFSwitchTrnDataTable
            ' The table comes back as pFoUTFSwitchTrnDataTable, which no operation here takes
            ' back. SaveUTFSwitchTrn takes a plain DataTable instead.
            Dim inValue As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserRequest = New PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserRequest()
            Dim retVal As PelnoVik.RS_DrabeTix.GetFOUTFSwitchTrnByUserResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetFOUTFSwitchTrnByUser(inValue)
            Return retVal.GetFOUTFSwitchTrnByUserResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrentUnitsValueforRedemption(ByVal request As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionRequest) As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetCurrentUnitsValueforRedemption
            Return MyBase.Channel.GetCurrentUnitsValueforRedemption(request)
        End Function
        
        ''' <summary>
        ''' Six positional parameters, five of them Strings, so a misplaced argument compiles.
        ''' </summary>
        Public Function GetCurrentUnitsValueforRedemption(ByVal v_dtAccDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sOrderID As String, ByVal v_sAgent As String, ByVal v_sCompanyID As String) As DsProUTFFo.sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionRequest = New PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionRequest()
            ' v_dtAccDate is the only Date and comes first. The five Strings after it are fund,
            ' stock, order, agent and company ID, in that order.
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sAgent = v_sAgent
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_DrabeTix.GetCurrentUnitsValueforRedemptionResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetCurrentUnitsValueforRedemption(inValue)
            ' No operation in this client takes sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
            ' back, so the result is read-only as far as this class goes.
            Return retVal.GetCurrentUnitsValueforRedemptionResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, SaveUTFSwitchTrn has a single public overload. Its one
        ''' DataTable argument always binds to the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_SaveUTFSwitchTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFSwitchTrn
            Return MyBase.Channel.SaveUTFSwitchTrn(request)
        End Function
        
        ''' <summary>
        ''' The table is untyped and needs a TableName. Only a Boolean comes back.
        ''' </summary>
        Public Function SaveUTFSwitchTrn(ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnRequest = New PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnRequest()
            ' The table is the only input. No order or event key is sent alongside it.
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFSwitchTrnResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFSwitchTrn(inValue)
            Return retVal.SaveUTFSwitchTrnResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUnitTransferByGroupID has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUnitTransferByGroupID(ByVal request As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDRequest) As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUnitTransferByGroupID
            Return MyBase.Channel.GetUnitTransferByGroupID(request)
        End Function
        
        ''' <summary>
        ''' The table type's name, sp_GetUnitTransferByDateNGroupIDDataTable, mentions a date, but
        ''' only v_sGrpID is sent. The request carries no date.
        ''' </summary>
        Public Function GetUnitTransferByGroupID(ByVal v_sGrpID As String) As DsProUTFFo.sp_GetUnitTransferByDateNGroupIDDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDRequest = New PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDRequest()
            inValue.v_sGrpID = v_sGrpID
            Dim retVal As PelnoVik.RS_DrabeTix.GetUnitTransferByGroupIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUnitTransferByGroupID(inValue)
            Return retVal.GetUnitTransferByGroupIDResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, five parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFSettDate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFSettDateRequest) As PelnoVik.RS_DrabeTix.GetUTFSettDateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFSettDate
            Return MyBase.Channel.GetUTFSettDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a Date, a value type, so there is no Nothing result. v_iActual is sent
        ''' unchanged.
        ''' </summary>
        Public Function GetUTFSettDate(ByVal v_sStockCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValueDate As Date, ByVal v_iActual As Integer) As Date
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFSettDateRequest = New PelnoVik.RS_DrabeTix.GetUTFSettDateRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            ' v_dtValueDate is sent with its Kind, as described at
            ' GetFoUTFPositionTrnForTranApproval. The returned Date is whatever the reply
            ' deserializes to, and no check is made on it.
            inValue.v_dtValueDate = v_dtValueDate
            ' v_iActual is an Integer. Passing Nothing sends 0.
            inValue.v_iActual = v_iActual
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFSettDateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFSettDate(inValue)
            Return retVal.GetUTFSettDateResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFEntryView(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEntryViewRequest) As PelnoVik.RS_DrabeTix.GetUTFEntryViewResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFEntryView
            Return MyBase.Channel.GetUTFEntryView(request)
        End Function
        
        ''' <summary>
        ''' startDate and endDate are both Date, so reversing them compiles.
        ''' </summary>
        Public Function GetUTFEntryView(ByVal fundCode As String, ByVal stockCode As String, ByVal startDate As Date, ByVal endDate As Date) As DsProUTFFo.UTFEntryViewDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFEntryViewRequest = New PelnoVik.RS_DrabeTix.GetUTFEntryViewRequest()
            ' fundCode and stockCode use lower-camel names here, unlike the v_s-prefixed names in
            ' most other requests. Each one maps to the request member with the same spelling.
            inValue.fundCode = fundCode
            inValue.stockCode = stockCode
            ' Passing Nothing for either date sends Date.MinValue. For example, GetUTFEntryView(f,
            ' s, Nothing, d) sends Date.MinValue as startDate.
            inValue.startDate = startDate
            inValue.endDate = endDate
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFEntryViewResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFEntryView(inValue)
            Return retVal.GetUTFEntryViewResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUTFEntry(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFEntryRequest) As PelnoVik.RS_DrabeTix.SaveUTFEntryResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFEntry
            Return MyBase.Channel.SaveUTFEntry(request)
        End Function
        
        ''' <summary>
        ''' v_ErrMsg round-trips: the caller's text is sent and then replaced after a reply. v_DT
        ''' needs a TableName.
        ''' </summary>
        Public Function SaveUTFEntry(ByVal v_DT As System.Data.DataTable, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFEntryRequest = New PelnoVik.RS_DrabeTix.SaveUTFEntryRequest()
            inValue.v_DT = v_DT
            ' v_ErrMsg carries the v_ prefix even though it is in-out. The ByRef keyword, not the
            ' prefix, is what makes the reply's message reach the caller.
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFEntryResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFEntry(inValue)
            v_ErrMsg = retVal.v_ErrMsg
            ' The caller receives two results from one reply: this Boolean, and the message
            ' already copied back on the line above.
            Return retVal.SaveUTFEntryResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAtiveCampaignCode(ByVal request As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeRequest) As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetAtiveCampaignCode
            Return MyBase.Channel.GetAtiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' The String result is returned as it comes from the reply.
        ''' </summary>
        Public Function GetAtiveCampaignCode(ByVal v_dtTradeDate As Date, ByVal agentCode As String) As String
            Dim inValue As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeRequest = New PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeRequest()
            ' The trade date comes first and the agent code second. With Option Strict On, a Date
            ' and a String cannot be swapped without a compile error.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.agentCode = agentCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetAtiveCampaignCodeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetAtiveCampaignCode(inValue)
            ' The result is a plain String. Nothing and an empty string are passed back untouched.
            Return retVal.GetAtiveCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, GetCompanyIDByStockCode has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetCompanyIDByStockCode(ByVal request As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeRequest) As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetCompanyIDByStockCode
            Return MyBase.Channel.GetCompanyIDByStockCode(request)
        End Function
        
        ''' <summary>
        ''' This maps one stockCode to a String. Its type matches the String company ID parameters
        ''' elsewhere, such as qCompanyID in getUTFSecurityByCompanyID, so it compiles there
        ''' directly.
        ''' </summary>
        Public Function GetCompanyIDByStockCode(ByVal stockCode As String) As String
            Dim inValue As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeRequest = New PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeRequest()
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetCompanyIDByStockCodeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetCompanyIDByStockCode(inValue)
            Return retVal.GetCompanyIDByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUnitRounding has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUnitRounding(ByVal request As PelnoVik.RS_DrabeTix.GetUnitRoundingRequest) As PelnoVik.RS_DrabeTix.GetUnitRoundingResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUnitRounding
            Return MyBase.Channel.GetUnitRounding(request)
        End Function
        
        ''' <summary>
        ''' The Integer comes straight from the reply; this client does not check its range.
        ''' </summary>
        Public Function GetUnitRounding(ByVal stockCode As String) As Integer
            Dim inValue As PelnoVik.RS_DrabeTix.GetUnitRoundingRequest = New PelnoVik.RS_DrabeTix.GetUnitRoundingRequest()
            ' stockCode is the only input. GetCompanyIDByStockCode and getUTFSecurity use the same
            ' parameter name.
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetUnitRoundingResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUnitRounding(inValue)
            Return retVal.GetUnitRoundingResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetDefBankAccNo has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetDefBankAccNo(ByVal request As PelnoVik.RS_DrabeTix.GetDefBankAccNoRequest) As PelnoVik.RS_DrabeTix.GetDefBankAccNoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDefBankAccNo
            Return MyBase.Channel.GetDefBankAccNo(request)
        End Function
        
        ''' <summary>
        ''' This takes a fund code and returns a String, with no formatting or validation of the
        ''' result. UTFDealEntry takes a String named sBankAccNo.
        ''' </summary>
        Public Function GetDefBankAccNo(ByVal fundCode As String) As String
            Dim inValue As PelnoVik.RS_DrabeTix.GetDefBankAccNoRequest = New PelnoVik.RS_DrabeTix.GetDefBankAccNoRequest()
            inValue.fundCode = fundCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetDefBankAccNoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDefBankAccNo(inValue)
            Return retVal.GetDefBankAccNoResult
        End Function
        
        ''' <summary>
        ''' The prefixed name starts with a lower-case g in its last part. The public getUTFSecurity
        ''' is the only member callers see under that name, ignoring case.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_getUTFSecurity(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.getUTFSecurity
            Return MyBase.Channel.getUTFSecurity(request)
        End Function
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so a member named GetUTFSecurity with the same
        ''' parameters would clash with this one.
        ''' </summary>
        Public Function getUTFSecurity(ByVal stockCode As String) As DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.getUTFSecurityRequest = New PelnoVik.RS_DrabeTix.getUTFSecurityRequest()
            ' getUTFSecurityByCompanyID and getUTFSecurityByStockCodeFundHouse return the same
            ' aaUTFSecurityPdfDataTable type, so results from all three lookups can be combined
            ' with DataTable.Merge.
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RS_DrabeTix.getUTFSecurityResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).getUTFSecurity(inValue)
            Return retVal.getUTFSecurityResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, ten Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EmailOrderSlip(ByVal request As PelnoVik.RS_DrabeTix.EmailOrderSlipRequest) As PelnoVik.RS_DrabeTix.EmailOrderSlipResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.EmailOrderSlip
            Return MyBase.Channel.EmailOrderSlip(request)
        End Function
        
        ''' <summary>
        ''' Ten String parameters in a row, including five body lines. A line put in the wrong
        ''' position compiles and is sent as placed.
        ''' </summary>
        Public Function EmailOrderSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String) As String
            Dim inValue As PelnoVik.RS_DrabeTix.EmailOrderSlipRequest = New PelnoVik.RS_DrabeTix.EmailOrderSlipRequest()
            ' The parameter order is group code, subject, recipients, copy recipients, five body
            ' lines, then mode. Worked case: swapping subject and recipients sends the subject
            ' text as v_sSendTo.
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sSubject = v_sSubject
            inValue.v_sSendTo = v_sSendTo
            ' v_sSendTo and v_sCC are single Strings. Nothing here splits or checks them, so any
            ' separator between several addresses is whatever the caller writes.
            inValue.v_sCC = v_sCC
            inValue.v_sLine1 = v_sLine1
            inValue.v_sLine2 = v_sLine2
            inValue.v_sLine3 = v_sLine3
            inValue.v_sLine4 = v_sLine4
            inValue.v_sLine5 = v_sLine5
            ' v_sMode is a String, not an Integer, so any text is sent.
            inValue.v_sMode = v_sMode
            Dim retVal As PelnoVik.RS_DrabeTix.EmailOrderSlipResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).EmailOrderSlip(inValue)
            ' Whatever text the reply carries is returned. No exception is raised here based on
            ' its content.
            Return retVal.EmailOrderSlipResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUTFEvtDeclareIDLookUp has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUTFEvtDeclareIDLookUp(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpRequest) As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFEvtDeclareIDLookUp
            Return MyBase.Channel.GetUTFEvtDeclareIDLookUp(request)
        End Function
        
        ''' <summary>
        ''' The result is aaUTFCorporateEventDataTable, the type UpdateUTFCorpEvt takes as
        ''' v_DTUTFCorpEvt, so a looked-up event can be edited and sent back there.
        ''' </summary>
        Public Function GetUTFEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String) As DsProUTFFo.aaUTFCorporateEventDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpRequest = New PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpRequest()
            inValue.v_EvtDeclareID = v_EvtDeclareID
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareIDLookUpResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFEvtDeclareIDLookUp(inValue)
            Return retVal.GetUTFEvtDeclareIDLookUpResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, getUTFSecurityByCompanyID has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_getUTFSecurityByCompanyID(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.getUTFSecurityByCompanyID
            Return MyBase.Channel.getUTFSecurityByCompanyID(request)
        End Function
        
        ''' <summary>
        ''' The parameter qCompanyID has a spelling that no other request here uses. It maps only to
        ''' the member with the same name.
        ''' </summary>
        Public Function getUTFSecurityByCompanyID(ByVal qCompanyID As String) As DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDRequest = New PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDRequest()
            inValue.qCompanyID = qCompanyID
            Dim retVal As PelnoVik.RS_DrabeTix.getUTFSecurityByCompanyIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).getUTFSecurityByCompanyID(inValue)
            Return retVal.getUTFSecurityByCompanyIDResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function getUTFSecurityByStockCodeFundHouse(ByVal request As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseRequest) As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.getUTFSecurityByStockCodeFundHouse
            Return MyBase.Channel.getUTFSecurityByStockCodeFundHouse(request)
        End Function
        
        ''' <summary>
        ''' The stock code comes first and the fund house second, both Strings. GetStockPriceView
        ''' takes the same pair in the same order as its last two arguments.
        ''' </summary>
        Public Function getUTFSecurityByStockCodeFundHouse(ByVal v_sStockCode As String, ByVal v_sFundHouse As String) As DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseRequest = New PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RS_DrabeTix.getUTFSecurityByStockCodeFundHouseResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).getUTFSecurityByStockCodeFundHouse(inValue)
            Return retVal.getUTFSecurityByStockCodeFundHouseResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIncomeDistMethodByFundByStock(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetIncomeDistMethodByFundByStock
            Return MyBase.Channel.GetIncomeDistMethodByFundByStock(request)
        End Function
        
        ''' <summary>
        ''' Returns aaUTFIncomeDistMethodCalsavoDataTable, the type UpdateIncomeDistMethodCalsavo accepts.
        ''' </summary>
        Public Function GetIncomeDistMethodByFundByStock(ByVal fundCode As String, ByVal stockCode As String) As DsProUTFFo.aaUTFIncomeDistMethodCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockRequest = New PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockRequest()
            ' Worked case: GetIncomeDistMethodByFundByStock(f, s) sets fundCode = f and stockCode
            ' = s. DeleteIncomeDistMethodByStock takes only s.
            inValue.fundCode = fundCode
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetIncomeDistMethodByFundByStockResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetIncomeDistMethodByFundByStock(inValue)
            Return retVal.GetIncomeDistMethodByFundByStockResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDailyIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDailyIncomeDistribution
            Return MyBase.Channel.GetDailyIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' v_dtStartDate and v_dtEndDate are both Date, so reversing them compiles.
        ''' </summary>
        Public Function GetDailyIncomeDistribution(ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProUTFFo.sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionRequest = New PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionRequest()
            ' The stock code comes first, then the date range. SaveDailyIncomeDist takes a plain
            ' DataTable, so the typed table returned here compiles as its argument.
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_DrabeTix.GetDailyIncomeDistributionResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDailyIncomeDistribution(inValue)
            Return retVal.GetDailyIncomeDistributionResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public UpdateIncomeDistMethodCalsavo has a single
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateIncomeDistMethodCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateIncomeDistMethodCalsavo
            Return MyBase.Channel.UpdateIncomeDistMethodCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Row states travel with the table, as in UpdateRSPOrderHst.
        ''' </summary>
        Public Sub UpdateIncomeDistMethodCalsavo(ByVal v_DT As DsProUTFFo.aaUTFIncomeDistMethodCalsavoDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoRequest = New PelnoVik.RS_DrabeTix.UpdateIncomeDistMethodCalsavoRequest()
            ' Rows marked with Row.Delete are sent as deleted rows. Rows taken out with
            ' Rows.Remove are gone from the table and are not sent at all.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateIncomeDistMethodCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Because of the prefixed name, DeleteIncomeDistMethodByStock has a single public
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_DeleteIncomeDistMethodByStock(ByVal request As PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockRequest) As PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.DeleteIncomeDistMethodByStock
            Return MyBase.Channel.DeleteIncomeDistMethodByStock(request)
        End Function
        
        ''' <summary>
        ''' Only the stock code is sent, while the matching lookup also takes a fund code.
        ''' </summary>
        Public Sub DeleteIncomeDistMethodByStock(ByVal stockCode As String)
            Dim inValue As PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockRequest = New PelnoVik.RS_DrabeTix.DeleteIncomeDistMethodByStockRequest()
            inValue.stockCode = stockCode
            ' This is request-reply like the other Subs. It returns after the service answers and
            ' reports nothing else.
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).DeleteIncomeDistMethodByStock(inValue)
        End Sub
        
        ''' <summary>
        ''' Because of the prefixed name, GetIncomeDistEventByID has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetIncomeDistEventByID(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetIncomeDistEventByID
            Return MyBase.Channel.GetIncomeDistEventByID(request)
        End Function
        
        ''' <summary>
        ''' This lookup takes v_sEventID, a member name that GenerateIncomeDistribution,
        ''' ResetIncomeDistribution and CancelIncomeDistEvent also use.
        ''' </summary>
        Public Function GetIncomeDistEventByID(ByVal v_sEventID As String) As DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDRequest = New PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDRequest()
            inValue.v_sEventID = v_sEventID
            Dim retVal As PelnoVik.RS_DrabeTix.GetIncomeDistEventByIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetIncomeDistEventByID(inValue)
            Return retVal.GetIncomeDistEventByIDResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetIncomeDistEventbyExDate has a single
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetIncomeDistEventbyExDate(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetIncomeDistEventbyExDate
            Return MyBase.Channel.GetIncomeDistEventbyExDate(request)
        End Function
        
        ''' <summary>
        ''' The only input is a Date, so passing Nothing sends Date.MinValue. The member name
        ''' v_dtExDate also appears in GetIncomeDistUnitbyStock.
        ''' </summary>
        Public Function GetIncomeDistEventbyExDate(ByVal v_dtExDate As Date) As DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateRequest = New PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateRequest()
            inValue.v_dtExDate = v_dtExDate
            Dim retVal As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyExDateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetIncomeDistEventbyExDate(inValue)
            Return retVal.GetIncomeDistEventbyExDateResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIncomeDistEventbyStockNCoID(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetIncomeDistEventbyStockNCoID
            Return MyBase.Channel.GetIncomeDistEventbyStockNCoID(request)
        End Function
        
        ''' <summary>
        ''' Both arguments are Strings, with the stock first and the company ID second.
        ''' </summary>
        Public Function GetIncomeDistEventbyStockNCoID(ByVal v_sStock As String, ByVal v_sStockCoID As String) As DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDRequest = New PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDRequest()
            ' Worked case: ("S1", "C1") gives v_sStock = "S1" and v_sStockCoID = "C1". Reversed
            ' arguments compile and send them the other way round.
            inValue.v_sStock = v_sStock
            inValue.v_sStockCoID = v_sStockCoID
            Dim retVal As PelnoVik.RS_DrabeTix.GetIncomeDistEventbyStockNCoIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetIncomeDistEventbyStockNCoID(inValue)
            Return retVal.GetIncomeDistEventbyStockNCoIDResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, eight parameters
        ''' in the public form. Its response object carries both ByRef values back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIncomeDistUnitbyStock(ByVal request As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockRequest) As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetIncomeDistUnitbyStock
            Return MyBase.Channel.GetIncomeDistUnitbyStock(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so results come back only through r_DistUnit and r_DistWTHUnit.
        ''' </summary>
        Public Sub GetIncomeDistUnitbyStock(ByVal v_sStock As String, ByVal v_dtExDate As Date, ByVal v_sDistMethod As String, ByVal v_dDistPerUnit As Double, ByRef r_DistUnit As Double, ByRef r_DistWTHUnit As Double, ByVal v_CashEPF As String, ByVal v_sCompanyID As String)
            Dim inValue As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockRequest = New PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtExDate = v_dtExDate
            inValue.v_sDistMethod = v_sDistMethod
            ' v_dDistPerUnit is a Double, so a value such as 0.1 is held in binary floating point
            ' and can differ slightly from the decimal figure typed. The Decimal amounts in
            ' SimulateIncomeDistribution do not have this issue.
            inValue.v_dDistPerUnit = v_dDistPerUnit
            ' The caller's current values of both ByRef Doubles are sent as well, because the
            ' request carries them as in-out members.
            inValue.r_DistUnit = r_DistUnit
            inValue.r_DistWTHUnit = r_DistWTHUnit
            ' The list mixes ByVal and ByRef. Positions five and six must be variables for the
            ' results to reach the caller; an expression there receives the results in a temporary
            ' that is discarded.
            inValue.v_CashEPF = v_CashEPF
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RS_DrabeTix.GetIncomeDistUnitbyStockResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetIncomeDistUnitbyStock(inValue)
            ' Both outputs are assigned only after a reply. If the call throws, the caller's
            ' variables keep what they held.
            r_DistUnit = retVal.r_DistUnit
            ' Worked case: if r_DistUnit held 5 before the call and the reply carries 12.5, the
            ' caller's variable reads 12.5 afterwards. r_DistWTHUnit is updated separately in the
            ' same way.
            r_DistWTHUnit = retVal.r_DistWTHUnit
        End Sub
        
        ''' <summary>
        ''' Because of the prefixed name, UpdateIncomeDistEvent has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateIncomeDistEvent(ByVal request As PelnoVik.RS_DrabeTix.UpdateIncomeDistEventRequest) As PelnoVik.RS_DrabeTix.UpdateIncomeDistEventResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateIncomeDistEvent
            Return MyBase.Channel.UpdateIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' Takes aaUTFIncomeDistEventDataTable, the type returned by the three GetIncomeDistEvent
        ''' lookups.
        ''' </summary>
        Public Sub UpdateIncomeDistEvent(ByVal v_DT As DsProUTFFo.aaUTFIncomeDistEventDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateIncomeDistEventRequest = New PelnoVik.RS_DrabeTix.UpdateIncomeDistEventRequest()
            ' Rows from the different event lookups can be combined with DataTable.Merge into one
            ' table before this call, since all of them have this type.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateIncomeDistEvent(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GenerateIncomeDistribution
            Return MyBase.Channel.GenerateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' This is a Sub, so the only outcome besides an exception is r_sMsg, which round-trips
        ''' after a reply.
        ''' </summary>
        Public Sub GenerateIncomeDistribution(ByVal v_sEventID As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionRequest = New PelnoVik.RS_DrabeTix.GenerateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            ' The current text of r_sMsg is sent. A caller that reuses one variable across
            ' Generate, Reset and Cancel calls sends the previous call's message each time unless
            ' it clears the variable.
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_DrabeTix.GenerateIncomeDistributionResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GenerateIncomeDistribution(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ResetIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.ResetIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.ResetIncomeDistributionResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.ResetIncomeDistribution
            Return MyBase.Channel.ResetIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg round-trips as in GenerateIncomeDistribution. The event ID and the stock are both
        ''' Strings, so a swap compiles.
        ''' </summary>
        Public Sub ResetIncomeDistribution(ByVal v_sEventID As String, ByVal v_sStock As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RS_DrabeTix.ResetIncomeDistributionRequest = New PelnoVik.RS_DrabeTix.ResetIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            ' Unlike GenerateIncomeDistribution and CancelIncomeDistEvent, this request also
            ' carries v_sStock beside the event ID.
            inValue.v_sStock = v_sStock
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_DrabeTix.ResetIncomeDistributionResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).ResetIncomeDistribution(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CancelIncomeDistEvent(ByVal request As PelnoVik.RS_DrabeTix.CancelIncomeDistEventRequest) As PelnoVik.RS_DrabeTix.CancelIncomeDistEventResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.CancelIncomeDistEvent
            Return MyBase.Channel.CancelIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is the only result, and it is replaced only after a reply arrives.
        ''' </summary>
        Public Sub CancelIncomeDistEvent(ByVal v_sEventID As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RS_DrabeTix.CancelIncomeDistEventRequest = New PelnoVik.RS_DrabeTix.CancelIncomeDistEventRequest()
            ' Worked case: CancelIncomeDistEvent("E1", msg) sends v_sEventID = "E1" and r_sMsg set
            ' to msg's current value.
            inValue.v_sEventID = v_sEventID
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RS_DrabeTix.CancelIncomeDistEventResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).CancelIncomeDistEvent(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveManualIncomeDist(ByVal request As PelnoVik.RS_DrabeTix.SaveManualIncomeDistRequest) As PelnoVik.RS_DrabeTix.SaveManualIncomeDistResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveManualIncomeDist
            Return MyBase.Channel.SaveManualIncomeDist(request)
        End Function
        
        ''' <summary>
        ''' v_DT needs a TableName. v_ErrMsg is sent and then replaced from the reply.
        ''' </summary>
        Public Function SaveManualIncomeDist(ByVal v_DT As System.Data.DataTable, ByVal v_sEventID As String, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveManualIncomeDistRequest = New PelnoVik.RS_DrabeTix.SaveManualIncomeDistRequest()
            inValue.v_DT = v_DT
            ' v_sEventID travels beside the table. Nothing here ties the rows in v_DT to that
            ' event.
            inValue.v_sEventID = v_sEventID
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.SaveManualIncomeDistResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveManualIncomeDist(inValue)
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.SaveManualIncomeDistResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveDailyIncomeDist(ByVal request As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistRequest) As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveDailyIncomeDist
            Return MyBase.Channel.SaveDailyIncomeDist(request)
        End Function
        
        ''' <summary>
        ''' Three Dates sit next to each other and can be swapped without a compile error. v_DT
        ''' needs a TableName, and v_ErrMsg round-trips.
        ''' </summary>
        Public Function SaveDailyIncomeDist(ByVal v_DT As System.Data.DataTable, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_dtRevDate As Date, ByVal v_sMonthly As String, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistRequest = New PelnoVik.RS_DrabeTix.SaveDailyIncomeDistRequest()
            inValue.v_DT = v_DT
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' v_dtRevDate is the third of the three Dates. Passing Nothing for any one of them
            ' sends Date.MinValue for that one only.
            inValue.v_dtRevDate = v_dtRevDate
            ' v_sMonthly is a String, not a Boolean, so any text is sent exactly as passed.
            inValue.v_sMonthly = v_sMonthly
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.SaveDailyIncomeDistResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveDailyIncomeDist(inValue)
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.SaveDailyIncomeDistResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDistUnitByFundAccDetails(ByVal request As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsRequest) As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDistUnitByFundAccDetails
            Return MyBase.Channel.GetDistUnitByFundAccDetails(request)
        End Function
        
        ''' <summary>
        ''' v_sDistMethod has the same name as the third argument of GetIncomeDistUnitbyStock. No
        ''' operation here takes spIncomeDistAccUnitsDetailsDataTable back.
        ''' </summary>
        Public Function GetDistUnitByFundAccDetails(ByVal v_sStockCode As String, ByVal v_dtDate As Date, ByVal v_sDistMethod As String) As DsProUTFFo.spIncomeDistAccUnitsDetailsDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsRequest = New PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtDate = v_dtDate
            inValue.v_sDistMethod = v_sDistMethod
            Dim retVal As PelnoVik.RS_DrabeTix.GetDistUnitByFundAccDetailsResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDistUnitByFundAccDetails(inValue)
            Return retVal.GetDistUnitByFundAccDetailsResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, seven parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByValueDateNStockCode(ByVal request As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeRequest) As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataByValueDateNStockCode
            Return MyBase.Channel.GetDataByValueDateNStockCode(request)
        End Function
        
        ''' <summary>
        ''' Seven positional arguments, with String and Integer values mixed in. Every value is sent
        ''' as given.
        ''' </summary>
        Public Function GetDataByValueDateNStockCode(ByVal sMode As String, ByVal ValueDate As Date, ByVal sStockCode As String, ByVal v_iCycle As Integer, ByVal v_sUTFProcessGrpID As String, ByVal v_sFundCode As String, ByVal v_sFundCoID As String) As DsProUTFFo.sp_UTFGetOrderDetailsDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeRequest = New PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeRequest()
            ' sMode and sStockCode use a bare s prefix, while the later members use v_s. Each
            ' assignment needs the request type to have a member of exactly that spelling.
            inValue.sMode = sMode
            inValue.ValueDate = ValueDate
            inValue.sStockCode = sStockCode
            ' v_iCycle is an Integer between Strings, and Nothing sends 0.
            ' GetUTFEvtDeclareTrnListNStatus and GenerateUTFCorpEvent take a member of the same
            ' name.
            inValue.v_iCycle = v_iCycle
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataByValueDateNStockCodeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataByValueDateNStockCode(inValue)
            Return retVal.GetDataByValueDateNStockCodeResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, nine parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFCommisionChargesRate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateRequest) As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFCommisionChargesRate
            Return MyBase.Channel.GetUTFCommisionChargesRate(request)
        End Function
        
        ''' <summary>
        ''' bOvrUpfrontRate and dOvrupfrontRate are both always sent. The rate goes even when the
        ''' flag is False.
        ''' </summary>
        Public Function GetUTFCommisionChargesRate(ByVal ValueDate As Date, ByVal sStockCode As String, ByVal sAgentCode As String, ByVal sFundCode As String, ByVal sCampaignCode As String, ByVal dGrossProceed As Double, ByVal sTrnCode As String, ByVal bOvrUpfrontRate As Boolean, ByVal dOvrupfrontRate As Double) As DsProUTFFo.sp_GetCommisionChargesRateDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateRequest = New PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateRequest()
            inValue.ValueDate = ValueDate
            inValue.sStockCode = sStockCode
            inValue.sAgentCode = sAgentCode
            inValue.sFundCode = sFundCode
            inValue.sCampaignCode = sCampaignCode
            ' dGrossProceed is a Double. An amount such as 1000.10 is sent as the nearest Double
            ' value, not as an exact decimal.
            inValue.dGrossProceed = dGrossProceed
            inValue.sTrnCode = sTrnCode
            inValue.bOvrUpfrontRate = bOvrUpfrontRate
            ' When bOvrUpfrontRate is False, the caller still has to pass some rate, and passing 0
            ' sends 0. The flag and the rate are independent members of the request.
            inValue.dOvrupfrontRate = dOvrupfrontRate
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFCommisionChargesRateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFCommisionChargesRate(inValue)
            Return retVal.GetUTFCommisionChargesRateResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFSetProcessAccDate(ByVal request As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateRequest) As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFSetProcessAccDate
            Return MyBase.Channel.GetUTFSetProcessAccDate(request)
        End Function
        
        ''' <summary>
        ''' dValueDate and dBoBizDate are both Date, so reversing them compiles.
        ''' </summary>
        Public Function GetUTFSetProcessAccDate(ByVal dValueDate As Date, ByVal dBoBizDate As Date, ByVal sfundCompanyId As String) As DsProUTFFo.fn_UTFSetProcessAccDateDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateRequest = New PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateRequest()
            inValue.dValueDate = dValueDate
            inValue.dBoBizDate = dBoBizDate
            ' sfundCompanyId is spelt with a lower-case f and a trailing Id. It maps only to the
            ' member with that spelling in this request type.
            inValue.sfundCompanyId = sfundCompanyId
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFSetProcessAccDateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFSetProcessAccDate(inValue)
            Return retVal.GetUTFSetProcessAccDateResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, GetProcessSequecebyRootScript has a single public
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetProcessSequecebyRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptRequest) As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetProcessSequecebyRootScript
            Return MyBase.Channel.GetProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Three lookups take v_sRootScript and return BoUTFProcessSequenceCalsavoDataTable: this
        ''' one, GetNonSelectedScriptByRootScript and GetAllProcessSequecebyRootScript. They differ
        ''' only in the request type, and so in the operation invoked.
        ''' </summary>
        Public Function GetProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptRequest = New PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_DrabeTix.GetProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetProcessSequecebyRootScript(inValue)
            Return retVal.GetProcessSequecebyRootScriptResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetNonSelectedScriptByRootScript has a single
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetNonSelectedScriptByRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptRequest) As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetNonSelectedScriptByRootScript
            Return MyBase.Channel.GetNonSelectedScriptByRootScript(request)
        End Function
        
        ''' <summary>
        ''' The table type is the same as the sequence lookup's, so the two results can be merged.
        ''' The type alone does not record which lookup a row came from.
        ''' </summary>
        Public Function GetNonSelectedScriptByRootScript(ByVal v_sRootScript As String) As DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptRequest = New PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_DrabeTix.GetNonSelectedScriptByRootScriptResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetNonSelectedScriptByRootScript(inValue)
            Return retVal.GetNonSelectedScriptByRootScriptResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, GetAllProcessSequecebyRootScript has a single public
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetAllProcessSequecebyRootScript(ByVal request As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptRequest) As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetAllProcessSequecebyRootScript
            Return MyBase.Channel.GetAllProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' UpdateProcessSequenceCalsavo takes a plain DataTable, so this typed table compiles as
        ''' its argument.
        ''' </summary>
        Public Function GetAllProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptRequest = New PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_DrabeTix.GetAllProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetAllProcessSequecebyRootScript(inValue)
            Return retVal.GetAllProcessSequecebyRootScriptResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateProcessSequenceCalsavo
            Return MyBase.Channel.UpdateProcessSequenceCalsavo(request)
        End Function
        
        ''' <summary>
        ''' v_DT needs a TableName. The Boolean is the only result.
        ''' </summary>
        Public Function UpdateProcessSequenceCalsavo(ByVal v_DT As System.Data.DataTable, ByVal v_sProcessTypeID As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoRequest = New PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoRequest()
            inValue.v_DT = v_DT
            ' v_sProcessTypeID goes beside the table. The table parameter is untyped, so any
            ' DataTable compiles, including one from the sequence lookups above.
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RS_DrabeTix.UpdateProcessSequenceCalsavoResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateProcessSequenceCalsavo(inValue)
            Return retVal.UpdateProcessSequenceCalsavoResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form. Callers of this form read the four strings from the response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UTFBatchProcess(ByVal request As PelnoVik.RS_DrabeTix.UTFBatchProcessRequest) As PelnoVik.RS_DrabeTix.UTFBatchProcessResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UTFBatchProcess
            Return MyBase.Channel.UTFBatchProcess(request)
        End Function
        
        ''' <summary>
        ''' All four ByRef strings are sent with the request and then replaced from the reply, in
        ''' the order message, error, warning, exception. If the call throws, none of them is
        ''' touched.
        ''' </summary>
        Public Function UTFBatchProcess(ByVal v_sUTFProcessGrpID As String, ByVal v_sScriptID As String, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByRef r_sUTFProcessExp As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UTFBatchProcessRequest = New PelnoVik.RS_DrabeTix.UTFBatchProcessRequest()
            ' v_sUTFProcessGrpID has the same member name as in GetUTFProcessGrpByID,
            ' UpdateUTFProcessGrpData and several lookups.
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            inValue.v_sScriptID = v_sScriptID
            inValue.r_sRtnMesg = r_sRtnMesg
            ' Leftover text from an earlier batch run is sent along unless the caller resets these
            ' variables before the call.
            inValue.r_sRtnErr = r_sRtnErr
            inValue.r_sRtnWarning = r_sRtnWarning
            inValue.r_sUTFProcessExp = r_sUTFProcessExp
            Dim retVal As PelnoVik.RS_DrabeTix.UTFBatchProcessResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UTFBatchProcess(inValue)
            r_sRtnMesg = retVal.r_sRtnMesg
            r_sRtnErr = retVal.r_sRtnErr
            r_sRtnWarning = retVal.r_sRtnWarning
            r_sUTFProcessExp = retVal.r_sUTFProcessExp
            ' The Boolean is returned after all four strings have been written back, so the caller
            ' can read r_sRtnErr and r_sRtnWarning whatever the Boolean says.
            Return retVal.UTFBatchProcessResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetUTFProcessGrpByID has a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetUTFProcessGrpByID(ByVal request As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDRequest) As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFProcessGrpByID
            Return MyBase.Channel.GetUTFProcessGrpByID(request)
        End Function
        
        ''' <summary>
        ''' The result is a BoUTFProcessGrpCalsavoDataTable. UpdateUTFProcessGrpData does not take
        ''' this table; it writes group values as separate arguments.
        ''' </summary>
        Public Function GetUTFProcessGrpByID(ByVal v_sUTFProcessGrpID As String) As DsProUTFFo.BoUTFProcessGrpCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDRequest = New PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDRequest()
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFProcessGrpByIDResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFProcessGrpByID(inValue)
            Return retVal.GetUTFProcessGrpByIDResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUTFProcessGrpData(ByVal request As PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataRequest) As PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateUTFProcessGrpData
            Return MyBase.Channel.UpdateUTFProcessGrpData(request)
        End Function
        
        ''' <summary>
        ''' v_dtProcessDate and v_dtLstProcessDate are both Date, so a swap compiles.
        ''' </summary>
        Public Sub UpdateUTFProcessGrpData(ByVal v_sUTFProcessGrpID As String, ByVal v_iCurSeq As Integer, ByVal v_dtProcessDate As Date, ByVal v_dtLstProcessDate As Date)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataRequest = New PelnoVik.RS_DrabeTix.UpdateUTFProcessGrpDataRequest()
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            ' v_iCurSeq is an Integer, and Nothing sends 0. Worked case: (g, 3, p, l) sets
            ' v_sUTFProcessGrpID = g, v_iCurSeq = 3, v_dtProcessDate = p and v_dtLstProcessDate =
            ' l.
            inValue.v_iCurSeq = v_iCurSeq
            inValue.v_dtProcessDate = v_dtProcessDate
            inValue.v_dtLstProcessDate = v_dtLstProcessDate
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateUTFProcessGrpData(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetStockPriceView(ByVal request As PelnoVik.RS_DrabeTix.GetStockPriceViewRequest) As PelnoVik.RS_DrabeTix.GetStockPriceViewResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetStockPriceView
            Return MyBase.Channel.GetStockPriceView(request)
        End Function
        
        ''' <summary>
        ''' v_dtValueDate and v_dtLastValDate are adjacent Dates, and so are the two Strings that
        ''' follow.
        ''' </summary>
        Public Function GetStockPriceView(ByVal v_dtValueDate As Date, ByVal v_dtLastValDate As Date, ByVal v_sStockCode As String, ByVal v_sFundHouse As String) As DsProUTFFo.sp_UTFGetStockPriceDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetStockPriceViewRequest = New PelnoVik.RS_DrabeTix.GetStockPriceViewRequest()
            ' The value date comes first and the last valuation date second. Passing Nothing for
            ' v_dtLastValDate sends Date.MinValue rather than leaving the member out.
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtLastValDate = v_dtLastValDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RS_DrabeTix.GetStockPriceViewResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetStockPriceView(inValue)
            Return retVal.GetStockPriceViewResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricesTrnbyStockValuedate(ByVal request As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRequest) As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUnitPricesTrnbyStockValuedate
            Return MyBase.Channel.GetUnitPricesTrnbyStockValuedate(request)
        End Function
        
        ''' <summary>
        ''' This takes a stock and one value date. The range variant below adds start and end dates
        ''' and a fund house, and returns the same BoUTFUnitPricesTrnDataTable type.
        ''' </summary>
        Public Function GetUnitPricesTrnbyStockValuedate(ByVal v_sStockCode As String, ByVal v_dtValueDate As Date) As DsProUTFFo.BoUTFUnitPricesTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRequest = New PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUnitPricesTrnbyStockValuedate(inValue)
            Return retVal.GetUnitPricesTrnbyStockValuedateResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, UpdateBoUTFUnitPrices has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateBoUTFUnitPrices(ByVal request As PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesRequest) As PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateBoUTFUnitPrices
            Return MyBase.Channel.UpdateBoUTFUnitPrices(request)
        End Function
        
        ''' <summary>
        ''' Takes BoUTFUnitPricesTrnDataTable, the type both unit-price lookups return. Row states
        ''' travel with the table.
        ''' </summary>
        Public Sub UpdateBoUTFUnitPrices(ByVal v_DT As DsProUTFFo.BoUTFUnitPricesTrnDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesRequest = New PelnoVik.RS_DrabeTix.UpdateBoUTFUnitPricesRequest()
            ' A table built with Rows.Add has every row in Added state. Rows from a lookup start
            ' Unchanged and become Modified when edited. That difference is carried in what is
            ' sent.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateBoUTFUnitPrices(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUnitPricesTrnbyStockValuedateRange(ByVal request As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeRequest) As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUnitPricesTrnbyStockValuedateRange
            Return MyBase.Channel.GetUnitPricesTrnbyStockValuedateRange(request)
        End Function
        
        Public Function GetUnitPricesTrnbyStockValuedateRange(ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundHouse As String) As DsProUTFFo.BoUTFUnitPricesTrnDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeRequest = New PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeRequest()
            inValue.v_sStockCode = v_sStockCode
            ' The start date comes before the end date. Both are Date, so a reversed range
            ' compiles and is sent reversed.
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' v_sFundHouse comes last, after the dates. In getUTFSecurityByStockCodeFundHouse it
            ' follows the stock code directly.
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RS_DrabeTix.GetUnitPricesTrnbyStockValuedateRangeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUnitPricesTrnbyStockValuedateRange(inValue)
            Return retVal.GetUnitPricesTrnbyStockValuedateRangeResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PriceUpload(ByVal request As PelnoVik.RS_DrabeTix.PriceUploadRequest) As PelnoVik.RS_DrabeTix.PriceUploadResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.PriceUpload
            Return MyBase.Channel.PriceUpload(request)
        End Function
        
        ''' <summary>
        ''' The client does not open sFileLoc itself; only the string is sent. dtManual is untyped
        ''' and needs a TableName to serialize. The result comes back as a String with no separate
        ''' success flag.
        ''' </summary>
        Public Function PriceUpload(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable) As String
            Dim inValue As PelnoVik.RS_DrabeTix.PriceUploadRequest = New PelnoVik.RS_DrabeTix.PriceUploadRequest()
            ' Relative paths are not resolved here. sFileLoc is sent exactly as passed.
            inValue.sFileLoc = sFileLoc
            inValue.sType = sType
            ' dtManual is sent as passed, whether or not sFileLoc is also filled. The wrapper does
            ' not choose between the two inputs.
            inValue.dtManual = dtManual
            Dim retVal As PelnoVik.RS_DrabeTix.PriceUploadResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).PriceUpload(inValue)
            Return retVal.PriceUploadResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, five parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCrCnSummaryByValueDate(ByVal request As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateRequest) As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetCrCnSummaryByValueDate
            Return MyBase.Channel.GetCrCnSummaryByValueDate(request)
        End Function
        
        ''' <summary>
        ''' Two Dates, then three Strings, all positional.
        ''' </summary>
        Public Function GetCrCnSummaryByValueDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUTFUniverse As String, ByVal v_sStockCode As String, ByVal v_sUTFProcessGrpID As String) As DsProUTFFo.pGetCrCnSumbyValueDateDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateRequest = New PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            ' v_sUTFUniverse, v_sStockCode and v_sUTFProcessGrpID are three adjacent Strings.
            ' Their order at the call site is the only thing that keeps them apart.
            inValue.v_sUTFUniverse = v_sUTFUniverse
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RS_DrabeTix.GetCrCnSummaryByValueDateResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetCrCnSummaryByValueDate(inValue)
            ' UploadCRCNToOP takes a plain DataTable, so the typed pGetCrCnSumbyValueDateDataTable
            ' returned here compiles as its argument.
            Return retVal.GetCrCnSummaryByValueDateResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadCRCNToOP(ByVal request As PelnoVik.RS_DrabeTix.UploadCRCNToOPRequest) As PelnoVik.RS_DrabeTix.UploadCRCNToOPResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UploadCRCNToOP
            Return MyBase.Channel.UploadCRCNToOP(request)
        End Function
        
        ''' <summary>
        ''' v_sMsg round-trips, and v_DT needs a TableName.
        ''' </summary>
        Public Function UploadCRCNToOP(ByVal v_DT As System.Data.DataTable, ByRef v_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UploadCRCNToOPRequest = New PelnoVik.RS_DrabeTix.UploadCRCNToOPRequest()
            inValue.v_DT = v_DT
            ' The current value of v_sMsg is sent. A caller that reuses msg after an earlier
            ' upload sends that earlier text in the next request unless it clears msg first.
            inValue.v_sMsg = v_sMsg
            Dim retVal As PelnoVik.RS_DrabeTix.UploadCRCNToOPResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UploadCRCNToOP(inValue)
            v_sMsg = retVal.v_sMsg
            Return retVal.UploadCRCNToOPResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, seven parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetEditnReversalView(ByVal request As PelnoVik.RS_DrabeTix.GetEditnReversalViewRequest) As PelnoVik.RS_DrabeTix.GetEditnReversalViewResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetEditnReversalView
            Return MyBase.Channel.GetEditnReversalView(request)
        End Function
        
        ''' <summary>
        ''' Seven positional parameters. The first two are Dates, four Strings follow, and the last
        ''' is an Integer mode.
        ''' </summary>
        Public Function GetEditnReversalView(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_iMode As Integer) As DsProUTFFo.sp_UTFGetEditnReversalViewDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetEditnReversalViewRequest = New PelnoVik.RS_DrabeTix.GetEditnReversalViewRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            ' v_iMode is the last parameter, and Nothing sends 0. EditOrReverseUTFTran also takes
            ' an Integer v_iMode, and nothing here checks that the two calls use the same value.
            inValue.v_iMode = v_iMode
            Dim retVal As PelnoVik.RS_DrabeTix.GetEditnReversalViewResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetEditnReversalView(inValue)
            Return retVal.GetEditnReversalViewResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EditOrReverseUTFTran(ByVal request As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranRequest) As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.EditOrReverseUTFTran
            Return MyBase.Channel.EditOrReverseUTFTran(request)
        End Function
        
        ''' <summary>
        ''' VarsMesg and VarsErrMesg are both sent and then both replaced from the reply. If the
        ''' call throws, both keep their old values.
        ''' </summary>
        Public Function EditOrReverseUTFTran(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_iMode As Integer, ByVal v_bReturnUpFrCharge As Boolean, ByRef VarsMesg As String, ByRef VarsErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranRequest = New PelnoVik.RS_DrabeTix.EditOrReverseUTFTranRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iMode = v_iMode
            ' v_bReturnUpFrCharge is a Boolean, and Nothing sends False. It is sent whatever
            ' v_iMode holds.
            inValue.v_bReturnUpFrCharge = v_bReturnUpFrCharge
            inValue.VarsMesg = VarsMesg
            ' Both in-out messages are sent with the request, so clearing only one of them still
            ' sends the other's old text.
            inValue.VarsErrMesg = VarsErrMesg
            Dim retVal As PelnoVik.RS_DrabeTix.EditOrReverseUTFTranResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).EditOrReverseUTFTran(inValue)
            VarsMesg = retVal.VarsMesg
            VarsErrMesg = retVal.VarsErrMesg
            Return retVal.EditOrReverseUTFTranResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, thirty-two
        ''' parameters in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UTFDealEntry(ByVal request As PelnoVik.RS_DrabeTix.UTFDealEntryRequest) As PelnoVik.RS_DrabeTix.UTFDealEntryResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UTFDealEntry
            Return MyBase.Channel.UTFDealEntry(request)
        End Function
        
        ''' <summary>
        ''' Many adjacent parameters share the type Double, and the three dates before dtSettleDate
        ''' share the type Date. Swapping two of them at a call site compiles and sends wrong values
        ''' without any error. Named arguments guard against that.
        ''' </summary>
        Public Function UTFDealEntry(ByVal sFundCode As String, ByVal sStockCode As String, ByVal sTrnCode As String, ByVal dtTradeDate As Date, ByVal dtValueDate As Date, ByVal dtAccDate As Date, ByVal dUnit As Double, ByVal dPrice As Double, ByVal dExchgRate As Double, ByVal dGrossProceed As Double, ByVal dNetProceed As Double, ByVal dUpFrontRate As Double, ByVal dUpFrontCharge As Double, ByVal dCpgUpFrAmt As Double, ByVal dBankCharges As Double, ByVal dGSTAmount As Double, ByVal dBaseCommAmt As Double, ByVal dCpgCommAmt As Double, ByVal dCommRate As Double, ByVal sRemarks As String, ByVal sCPCode As String, ByVal dtSettleDate As Date, ByVal sThirdPartyRefId As String, ByVal sBankAccNo As String, ByVal dNetInvAmt As Double, ByVal sCpgCode As String, ByRef sMsg As String, ByRef sErrMsg As String, ByVal v_iPRSContributeType As Integer, ByVal v_sDealerKeyInBy As String, ByVal dtDealerKeyInDate As Date, ByVal sEvtDeclareID As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.UTFDealEntryRequest = New PelnoVik.RS_DrabeTix.UTFDealEntryRequest()
            ' There are thirty-two parameters: thirty ByVal and two ByRef. Each is copied into the
            ' member with the same name, and none is computed from the others; dNetProceed, for
            ' example, is not derived here from dGrossProceed and the charges.
            inValue.sFundCode = sFundCode
            inValue.sStockCode = sStockCode
            inValue.sTrnCode = sTrnCode
            inValue.dtTradeDate = dtTradeDate
            inValue.dtValueDate = dtValueDate
            inValue.dtAccDate = dtAccDate
            ' Thirteen Doubles run from dUnit to dCommRate. Worked case: a caller that swaps dUnit
            ' and dPrice, passing 1.5 and 100 instead of 100 and 1.5, sends dUnit = 1.5 and dPrice
            ' = 100 with no error.
            inValue.dUnit = dUnit
            inValue.dPrice = dPrice
            inValue.dExchgRate = dExchgRate
            inValue.dGrossProceed = dGrossProceed
            inValue.dNetProceed = dNetProceed
            inValue.dUpFrontRate = dUpFrontRate
            inValue.dUpFrontCharge = dUpFrontCharge
            inValue.dCpgUpFrAmt = dCpgUpFrAmt
            inValue.dBankCharges = dBankCharges
            inValue.dGSTAmount = dGSTAmount
            inValue.dBaseCommAmt = dBaseCommAmt
            inValue.dCpgCommAmt = dCpgCommAmt
            inValue.dCommRate = dCommRate
            inValue.sRemarks = sRemarks
            inValue.sCPCode = sCPCode
            ' dtSettleDate sits after two Strings. Unlike the three leading dates, it cannot be
            ' swapped with its neighbours under Option Strict On.
            inValue.dtSettleDate = dtSettleDate
            inValue.sThirdPartyRefId = sThirdPartyRefId
            inValue.sBankAccNo = sBankAccNo
            inValue.dNetInvAmt = dNetInvAmt
            inValue.sCpgCode = sCpgCode
            ' sMsg and sErrMsg are in-out members, so their current values are sent with the deal.
            inValue.sMsg = sMsg
            inValue.sErrMsg = sErrMsg
            ' v_iPRSContributeType is the only Integer, and Nothing sends 0. v_sDealerKeyInBy and
            ' dtDealerKeyInDate are sent as given; the wrapper does not fill them from the current
            ' user or the clock.
            inValue.v_iPRSContributeType = v_iPRSContributeType
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            inValue.dtDealerKeyInDate = dtDealerKeyInDate
            inValue.sEvtDeclareID = sEvtDeclareID
            Dim retVal As PelnoVik.RS_DrabeTix.UTFDealEntryResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UTFDealEntry(inValue)
            ' Both messages are replaced only after a reply arrives. If the call throws, they keep
            ' their old values.
            sMsg = retVal.sMsg
            sErrMsg = retVal.sErrMsg
            Return retVal.UTFDealEntryResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataAfterCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtRequest) As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetDataAfterCorpEvt
            Return MyBase.Channel.GetDataAfterCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' v_dRatio and v_dDecimalPlaces are Decimal while v_iRoundingMethod is Integer. Each is
        ''' sent unchanged.
        ''' </summary>
        Public Function GetDataAfterCorpEvt(ByVal v_iBasis As Integer, ByVal v_dRatio As Decimal, ByVal v_dtDate As Date, ByVal v_sStockCode As String, ByVal v_iRoundingMethod As Integer, ByVal v_dDecimalPlaces As Decimal) As DsProUTFFo.sp_GetDataAfterUTFCorpEventDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtRequest = New PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtRequest()
            inValue.v_iBasis = v_iBasis
            ' v_dRatio is a Decimal, so a ratio such as 0.1 is carried exactly. v_dDecimalPlaces
            ' is also a Decimal, so a fractional value such as 2.5 compiles and is sent.
            inValue.v_dRatio = v_dRatio
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            ' v_iRoundingMethod and v_iBasis are Integers with no mapping in this client. Nothing
            ' sends 0 for either.
            inValue.v_iRoundingMethod = v_iRoundingMethod
            inValue.v_dDecimalPlaces = v_dDecimalPlaces
            Dim retVal As PelnoVik.RS_DrabeTix.GetDataAfterCorpEvtResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetDataAfterCorpEvt(inValue)
            Return retVal.GetDataAfterCorpEvtResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, three parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurUTFCorpList(ByVal request As PelnoVik.RS_DrabeTix.GetCurUTFCorpListRequest) As PelnoVik.RS_DrabeTix.GetCurUTFCorpListResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetCurUTFCorpList
            Return MyBase.Channel.GetCurUTFCorpList(request)
        End Function
        
        ''' <summary>
        ''' v_bMstHolding is a Boolean sent as given, and Nothing sends False. No operation here
        ''' takes the returned pLorvoVexPositionMstHstSelectUTFCurCorpDataTable back.
        ''' </summary>
        Public Function GetCurUTFCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String) As DsProUTFFo.pLorvoVexPositionMstHstSelectUTFCurCorpDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetCurUTFCorpListRequest = New PelnoVik.RS_DrabeTix.GetCurUTFCorpListRequest()
            inValue.v_bMstHolding = v_bMstHolding
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetCurUTFCorpListResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetCurUTFCorpList(inValue)
            Return retVal.GetCurUTFCorpListResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, UpdateSatusByUTFEvtID has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateSatusByUTFEvtID(ByVal request As PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDRequest) As PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateSatusByUTFEvtID
            Return MyBase.Channel.UpdateSatusByUTFEvtID(request)
        End Function
        
        ''' <summary>
        ''' The list is a single String and is not parsed or checked here.
        ''' </summary>
        Public Sub UpdateSatusByUTFEvtID(ByVal sSelCorpEvtList As String)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDRequest = New PelnoVik.RS_DrabeTix.UpdateSatusByUTFEvtIDRequest()
            ' Worked case: to select three events, the caller builds one String that holds all
            ' three. This wrapper sends that String as the single member sSelCorpEvtList.
            inValue.sSelCorpEvtList = sSelCorpEvtList
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateSatusByUTFEvtID(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateUTFCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtRequest) As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateUTFCorpEvt
            Return MyBase.Channel.UpdateUTFCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' The String result is the only report of the outcome besides an exception.
        ''' </summary>
        Public Function UpdateUTFCorpEvt(ByVal v_DTUTFCorpEvt As DsProUTFFo.aaUTFCorporateEventDataTable, ByVal v_bNewRecFlag As Boolean) As String
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtRequest = New PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtRequest()
            inValue.v_DTUTFCorpEvt = v_DTUTFCorpEvt
            ' v_bNewRecFlag is sent next to the table. Nothing here checks that it agrees with the
            ' row states in v_DTUTFCorpEvt, such as rows marked Added.
            inValue.v_bNewRecFlag = v_bNewRecFlag
            Dim retVal As PelnoVik.RS_DrabeTix.UpdateUTFCorpEvtResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateUTFCorpEvt(inValue)
            Return retVal.UpdateUTFCorpEvtResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, sixteen
        ''' parameters in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFMatchingData(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingDataRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingDataResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFMatchingData
            Return MyBase.Channel.GetUTFMatchingData(request)
        End Function
        
        ''' <summary>
        ''' Sixteen positional parameters. The _UI variants repeat the types of earlier parameters,
        ''' so swapping a value with its _UI counterpart compiles. Both sets are always sent.
        ''' </summary>
        Public Function GetUTFMatchingData(ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sTranType As String, ByVal v_sAccType As String, ByVal v_sEventID As String, ByVal v_bOvrPrice As Boolean, ByVal v_dTrnPrice As Double, ByVal v_sCPCode As String, ByVal v_sTrnCode As String, ByVal v_sOrderID As String, ByVal v_bMatchSwitchPair As Boolean, ByVal v_sStockCode_UI As String, ByVal v_bOvrPrice_UI As Boolean, ByVal v_dTranPrice_UI As Double, ByVal v_dtValueDate_UI As Date) As DsProUTFFo.spUTFMatchingProcessDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFMatchingDataRequest = New PelnoVik.RS_DrabeTix.GetUTFMatchingDataRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sTranType = v_sTranType
            inValue.v_sAccType = v_sAccType
            inValue.v_sEventID = v_sEventID
            ' v_bOvrPrice and v_dTrnPrice are always sent together. When the flag is False the
            ' price still goes, and if the caller passes Nothing for the price, 0 goes.
            inValue.v_bOvrPrice = v_bOvrPrice
            inValue.v_dTrnPrice = v_dTrnPrice
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sOrderID = v_sOrderID
            inValue.v_bMatchSwitchPair = v_bMatchSwitchPair
            ' The four _UI values repeat stock, override flag, price and value date. A caller who
            ' passes the same stock in v_sStockCode and v_sStockCode_UI sends it twice; nothing
            ' here copies one set into the other.
            inValue.v_sStockCode_UI = v_sStockCode_UI
            inValue.v_bOvrPrice_UI = v_bOvrPrice_UI
            inValue.v_dTranPrice_UI = v_dTranPrice_UI
            inValue.v_dtValueDate_UI = v_dtValueDate_UI
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFMatchingDataResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFMatchingData(inValue)
            Return retVal.GetUTFMatchingDataResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, nineteen
        ''' parameters in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFMatchingRetailData(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFMatchingRetailData
            Return MyBase.Channel.GetUTFMatchingRetailData(request)
        End Function
        
        ''' <summary>
        ''' Eight adjacent Doubles after v_sOrderID. Any two can be swapped without a compile error.
        ''' </summary>
        Public Function GetUTFMatchingRetailData(ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sTranType As String, ByVal v_sAccType As String, ByVal v_sEventID As String, ByVal v_bOvrPrice As Boolean, ByVal v_dTrnPrice As Double, ByVal v_sCPCode As String, ByVal v_sTrnCode As String, ByVal v_sOrderID As String, ByVal v_dFHUnit As Double, ByVal v_dFHGrossProceed As Double, ByVal v_dFHUpFrCharge As Double, ByVal v_dFHServiceFee As Double, ByVal v_dFHOtherFee As Double, ByVal v_dFHNetInvAmt As Double, ByVal v_dFHPrice As Double, ByVal v_dFHGSTAmt As Double) As DsProUTFFo.spUTFMatchingProcessRetailDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataRequest = New PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataRequest()
            ' The first eleven parameters match GetUTFMatchingData's first eleven in name and
            ' type. This retail form then adds the v_dFH amounts instead of the match-pair flag
            ' and the _UI values.
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_sTranType = v_sTranType
            inValue.v_sAccType = v_sAccType
            inValue.v_sEventID = v_sEventID
            inValue.v_bOvrPrice = v_bOvrPrice
            inValue.v_dTrnPrice = v_dTrnPrice
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sOrderID = v_sOrderID
            ' Worked case: a caller that puts gross proceed 1000 in the v_dFHUnit slot and unit 50
            ' in v_dFHGrossProceed sends v_dFHUnit = 1000 and v_dFHGrossProceed = 50. The Doubles
            ' are not checked against each other.
            inValue.v_dFHUnit = v_dFHUnit
            inValue.v_dFHGrossProceed = v_dFHGrossProceed
            inValue.v_dFHUpFrCharge = v_dFHUpFrCharge
            inValue.v_dFHServiceFee = v_dFHServiceFee
            inValue.v_dFHOtherFee = v_dFHOtherFee
            inValue.v_dFHNetInvAmt = v_dFHNetInvAmt
            inValue.v_dFHPrice = v_dFHPrice
            inValue.v_dFHGSTAmt = v_dFHGSTAmt
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFMatchingRetailDataResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFMatchingRetailData(inValue)
            Return retVal.GetUTFMatchingRetailDataResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, seven parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFMatchingDataEdit(ByVal request As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditRequest) As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFMatchingDataEdit
            Return MyBase.Channel.GetUTFMatchingDataEdit(request)
        End Function
        
        ''' <summary>
        ''' v_EPFFlag and v_PRSFlag are adjacent Integers, so a swap compiles.
        ''' </summary>
        Public Function GetUTFMatchingDataEdit(ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_EPFFlag As Integer, ByVal v_PRSFlag As Integer, ByVal v_sOrderID As String) As DsProUTFFo.spUTFMatchingProcessEditDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditRequest = New PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditRequest()
            ' The transaction code comes first here, while GetUTFMatchingData starts with the
            ' stock code. An argument list copied from one call to the other does not line up.
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            ' The two flags are Integers, not Booleans, so any Integer is sent, not only 0 or 1.
            inValue.v_EPFFlag = v_EPFFlag
            inValue.v_PRSFlag = v_PRSFlag
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFMatchingDataEditResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFMatchingDataEdit(inValue)
            Return retVal.GetUTFMatchingDataEditResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, five parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUTFMatchingTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFMatchingTrn
            Return MyBase.Channel.SaveUTFMatchingTrn(request)
        End Function
        
        ''' <summary>
        ''' The sum dates and settle group are sent even when v_bSum is False. Takes the table type
        ''' GetUTFMatchingData returns.
        ''' </summary>
        Public Function SaveUTFMatchingTrn(ByVal v_DT As DsProUTFFo.spUTFMatchingProcessDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnRequest = New PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnRequest()
            inValue.v_DT = v_DT
            ' v_bSum is a Boolean, and Nothing sends False. Sum dates passed as Nothing are still
            ' sent, as Date.MinValue.
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFMatchingTrn(inValue)
            ' Unlike the retail save, this one has no message parameter, so the Boolean is the
            ' only report of the outcome.
            Return retVal.SaveUTFMatchingTrnResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, six parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUTFMatchingRetailTrn(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFMatchingRetailTrn
            Return MyBase.Channel.SaveUTFMatchingRetailTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the retail table from GetUTFMatchingRetailData. r_sErrMsg round-trips after a
        ''' reply.
        ''' </summary>
        Public Function SaveUTFMatchingRetailTrn(ByVal v_DT As DsProUTFFo.spUTFMatchingProcessRetailDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnRequest = New PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            ' The current text of r_sErrMsg is sent as well as received. It is the sixth
            ' parameter, after the same five values that SaveUTFMatchingTrn takes.
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFMatchingRetailTrnResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFMatchingRetailTrn(inValue)
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.SaveUTFMatchingRetailTrnResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, five parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SaveUTFMatchingTrnEdit(ByVal request As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditRequest) As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SaveUTFMatchingTrnEdit
            Return MyBase.Channel.SaveUTFMatchingTrnEdit(request)
        End Function
        
        ''' <summary>
        ''' Takes the table returned by GetUTFMatchingDataEdit. The sum fields are always sent.
        ''' </summary>
        Public Function SaveUTFMatchingTrnEdit(ByVal v_DT As DsProUTFFo.spUTFMatchingProcessEditDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String) As Boolean
            Dim inValue As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditRequest = New PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditRequest()
            ' Each of the three matching saves takes the table type returned by one lookup:
            ' GetUTFMatchingData, GetUTFMatchingRetailData or GetUTFMatchingDataEdit. This one
            ' takes the Edit table.
            inValue.v_DT = v_DT
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            Dim retVal As PelnoVik.RS_DrabeTix.SaveUTFMatchingTrnEditResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SaveUTFMatchingTrnEdit(inValue)
            Return retVal.SaveUTFMatchingTrnEditResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, twelve parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TransferUTFCorpEvt(ByVal request As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtRequest) As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.TransferUTFCorpEvt
            Return MyBase.Channel.TransferUTFCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' dtGridView needs a TableName. The three Dates are adjacent, and so are v_dRation and
        ''' v_dPrice, so swaps compile. s_ErrMsg round-trips, and the Integer comes from the reply.
        ''' </summary>
        Public Function TransferUTFCorpEvt(ByVal dtGridView As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettlementDate As Date, ByVal v_sRemarks As String, ByVal v_iTBasis As Integer, ByVal v_sEvtID As String, ByVal v_dRation As Decimal, ByVal v_dPrice As Decimal, ByRef s_ErrMsg As String) As Integer
            Dim inValue As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtRequest = New PelnoVik.RS_DrabeTix.TransferUTFCorpEvtRequest()
            inValue.dtGridView = dtGridView
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            ' The trade, accounting and settlement dates go in that order. Passing Nothing for any
            ' of them sends Date.MinValue.
            inValue.v_dtSettlementDate = v_dtSettlementDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_iTBasis = v_iTBasis
            inValue.v_sEvtID = v_sEvtID
            ' v_dRation and v_dPrice are Decimal. Worked case: a ratio of 1.25 and a price of 0.5
            ' are carried exactly, but passed in swapped positions they are sent as ratio 0.5 and
            ' price 1.25.
            inValue.v_dRation = v_dRation
            inValue.v_dPrice = v_dPrice
            inValue.s_ErrMsg = s_ErrMsg
            Dim retVal As PelnoVik.RS_DrabeTix.TransferUTFCorpEvtResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).TransferUTFCorpEvt(inValue)
            s_ErrMsg = retVal.s_ErrMsg
            ' The Integer result and s_ErrMsg come from the same reply. s_ErrMsg is written back
            ' first, so it is ready when the Integer is returned.
            Return retVal.TransferUTFCorpEvtResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two parameters in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusRequest) As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetUTFEvtDeclareTrnListNStatus
            Return MyBase.Channel.GetUTFEvtDeclareTrnListNStatus(request)
        End Function
        
        ''' <summary>
        ''' This takes the same execution date and cycle pair that GenerateUTFCorpEvent sends, under
        ''' the names v_dtExeDate and v_iCycle. Nothing for v_iCycle sends 0.
        ''' </summary>
        Public Function GetUTFEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As DsProUTFFo.paaUTFCorporateEventSelectStatusDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusRequest = New PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RS_DrabeTix.GetUTFEvtDeclareTrnListNStatusResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetUTFEvtDeclareTrnListNStatus(inValue)
            Return retVal.GetUTFEvtDeclareTrnListNStatusResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateSettleCurrByDeclareID(ByVal request As PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDRequest) As PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateSettleCurrByDeclareID
            Return MyBase.Channel.UpdateSettleCurrByDeclareID(request)
        End Function
        
        ''' <summary>
        ''' The event ID comes first and the currency second; both are Strings.
        ''' </summary>
        Public Sub UpdateSettleCurrByDeclareID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDRequest = New PelnoVik.RS_DrabeTix.UpdateSettleCurrByDeclareIDRequest()
            ' Worked case: ("E1", "USD") fills v_sEvtID = "E1" and v_sSettleCurr = "USD". The
            ' currency text is sent exactly, with no change of case.
            inValue.v_sEvtID = v_sEvtID
            inValue.v_sSettleCurr = v_sSettleCurr
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateSettleCurrByDeclareID(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, four parameters
        ''' in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateUTFCorpEvent(ByVal request As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventRequest) As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GenerateUTFCorpEvent
            Return MyBase.Channel.GenerateUTFCorpEvent(request)
        End Function
        
        ''' <summary>
        ''' v_sEvtDecList is a single String that is not checked here. r_sMesg is the only result.
        ''' </summary>
        Public Sub GenerateUTFCorpEvent(ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef r_sMesg As String)
            Dim inValue As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventRequest = New PelnoVik.RS_DrabeTix.GenerateUTFCorpEventRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_sEvtDecList = v_sEvtDecList
            inValue.v_iCycle = v_iCycle
            ' r_sMesg has an e after the M, unlike r_sMsg elsewhere. It is in-out, so its old
            ' value is sent before the reply replaces it.
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RS_DrabeTix.GenerateUTFCorpEventResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GenerateUTFCorpEvent(inValue)
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' Because of the prefixed name, DeleteByDeclareID has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_DeleteByDeclareID(ByVal request As PelnoVik.RS_DrabeTix.DeleteByDeclareIDRequest) As PelnoVik.RS_DrabeTix.DeleteByDeclareIDResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.DeleteByDeclareID
            Return MyBase.Channel.DeleteByDeclareID(request)
        End Function
        
        ''' <summary>
        ''' Sends only the ID; the request carries no confirmation step.
        ''' </summary>
        Public Sub DeleteByDeclareID(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RS_DrabeTix.DeleteByDeclareIDRequest = New PelnoVik.RS_DrabeTix.DeleteByDeclareIDRequest()
            ' v_sEvtID has the same member name as in UpdateSettleCurrByDeclareID and
            ' TransferUTFCorpEvt. The delete differs from the settlement-currency update only in
            ' its request type and in having no currency value.
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).DeleteByDeclareID(inValue)
        End Sub
        
        ''' <summary>
        ''' Because of the prefixed name, the public GetaaUTFAttributeCodeCalsavoByAttributeCode has
        ''' a single overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal request As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest) As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetaaUTFAttributeCodeCalsavoByAttributeCode
            Return MyBase.Channel.GetaaUTFAttributeCodeCalsavoByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' The result is aaUTFAttributeCodeCalsavoDataTable, not aaUTFAttributeCalsavoDataTable.
        ''' UpdateaaUTFAttributeCalsavo's parameter is of the latter type.
        ''' </summary>
        Public Function GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal v_sAttributeCode As String) As DsProUTFFo.aaUTFAttributeCodeCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest = New PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetaaUTFAttributeCodeCalsavoByAttributeCode(inValue)
            Return retVal.GetaaUTFAttributeCodeCalsavoByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, two Strings in
        ''' the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal request As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest) As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.GetaaUTFAttributeCalsavoByAttributeCodeNAttribute
            Return MyBase.Channel.GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(request)
        End Function
        
        Public Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As DsProUTFFo.aaUTFAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest = New PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest()
            ' The code comes first and the attribute second, both Strings. The single-key lookup
            ' above takes only the code.
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As PelnoVik.RS_DrabeTix.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(inValue)
            Return retVal.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResult
        End Function
        
        ''' <summary>
        ''' Because of the prefixed name, UpdateaaUTFAttributeCalsavo has a single public overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_DrabeTix_IDrabeTixService_UpdateaaUTFAttributeCalsavo(ByVal request As PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoRequest) As PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.UpdateaaUTFAttributeCalsavo
            Return MyBase.Channel.UpdateaaUTFAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes aaUTFAttributeCalsavoDataTable, the type GetaaUTFAttributeCalsavoByAttributeCodeNAttribute
        ''' returns.
        ''' </summary>
        Public Sub UpdateaaUTFAttributeCalsavo(ByVal v_DT As DsProUTFFo.aaUTFAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoRequest = New PelnoVik.RS_DrabeTix.UpdateaaUTFAttributeCalsavoRequest()
            ' Worked case: if a caller edits two rows and then calls AcceptChanges, both rows
            ' become Unchanged, and the table sent here no longer marks either of them as edited.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).UpdateaaUTFAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' This same-name overload is selected by arity: one request object here, eighteen
        ''' parameters in the public form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SimulateIncomeDistribution(ByVal request As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionRequest) As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionResponse Implements PelnoVik.RS_DrabeTix.IDrabeTixService.SimulateIncomeDistribution
            Return MyBase.Channel.SimulateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' Eighteen positional parameters, most of them Decimal, so any two amounts can be swapped
        ''' without a compile error. Every value is sent as given.
        ''' </summary>
        Public Function SimulateIncomeDistribution(ByVal v_sEventID As String, ByVal v_sStockCode As String, ByVal v_dtEntitlementDate As Date, ByVal v_dtReinvestDate As Date, ByVal v_dGrossDistPerUnit As Decimal, ByVal v_dTotalUnits As Decimal, ByVal v_dNewUnitPrice As Decimal, ByVal v_sStatus As String, ByVal dTotDE As Decimal, ByVal dTotTaxableInc As Decimal, ByVal dTotLocTax As Decimal, ByVal dTotForTax As Decimal, ByVal dTotNonAllowExp As Decimal, ByVal dTotNonTaxableInc As Decimal, ByVal dDistWTHTaxRate As Decimal, ByVal dWTHUnit As Decimal, ByVal v_CashEPF As String, ByVal v_CompanyID As String) As DsProUTFFo.spSimulateIncomeDistributionDataTable
            Dim inValue As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionRequest = New PelnoVik.RS_DrabeTix.SimulateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtEntitlementDate = v_dtEntitlementDate
            inValue.v_dtReinvestDate = v_dtReinvestDate
            ' Three Decimals run from v_dGrossDistPerUnit to v_dNewUnitPrice, then comes the
            ' String v_sStatus, then eight more Decimals from dTotDE to dWTHUnit. The String is
            ' the only break in the run of amounts.
            inValue.v_dGrossDistPerUnit = v_dGrossDistPerUnit
            inValue.v_dTotalUnits = v_dTotalUnits
            inValue.v_dNewUnitPrice = v_dNewUnitPrice
            inValue.v_sStatus = v_sStatus
            ' From dTotDE onward the amounts drop the v_ prefix, while the earlier ones keep it.
            ' Each still maps to a request member with identical spelling.
            inValue.dTotDE = dTotDE
            inValue.dTotTaxableInc = dTotTaxableInc
            inValue.dTotLocTax = dTotLocTax
            inValue.dTotForTax = dTotForTax
            inValue.dTotNonAllowExp = dTotNonAllowExp
            inValue.dTotNonTaxableInc = dTotNonTaxableInc
            ' dDistWTHTaxRate is a Decimal, so a rate such as 0.24 is carried exactly. The wrapper
            ' does not compute dWTHUnit from it or from any other amount.
            inValue.dDistWTHTaxRate = dDistWTHTaxRate
            inValue.dWTHUnit = dWTHUnit
            ' v_CashEPF and v_CompanyID close the list. GetIncomeDistUnitbyStock takes a v_CashEPF
            ' of the same name, but it calls its company member v_sCompanyID rather than
            ' v_CompanyID.
            inValue.v_CashEPF = v_CashEPF
            inValue.v_CompanyID = v_CompanyID
            Dim retVal As PelnoVik.RS_DrabeTix.SimulateIncomeDistributionResponse = CType(Me,PelnoVik.RS_DrabeTix.IDrabeTixService).SimulateIncomeDistribution(inValue)
            ' No operation in this client takes spSimulateIncomeDistributionDataTable, so the
            ' simulation result cannot be written back through this class.
            Return retVal.SimulateIncomeDistributionResult
        End Function
    End Class
End Namespace
