Namespace RenvaNor
    
    ''' <summary>
    ''' Typed WCF client for IDrabeTixService. Each operation appears twice. One overload takes the
    ''' request message, implements the interface and hands it straight to the channel. The other
    ''' takes loose arguments, packs them into the request object and unpacks the result. Neither
    ''' overload catches anything, so channel, timeout and fault exceptions reach the caller.
    ''' DebuggerStepThrough makes the debugger step over all of these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DrabeTixServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RenvaNor.IDrabeTixService)
        Implements PelnoVik.RenvaNor.IDrabeTixService
        
        ''' <summary>
        ''' Uses the endpoint in the application configuration for this contract. WCF throws if the
        ''' configuration has no endpoint for the contract, or more than one.
        ''' </summary>
        Public Sub New()
            ' Builds the client from the configuration but opens no connection, so a wrong or
            ' unreachable address only shows up at the first operation. One instance holds one
            ' channel for its whole life. Once State reads Faulted, every further call throws
            ' CommunicationObjectFaultedException and Close throws as well, so a faulted instance
            ' has to be aborted and replaced rather than reused.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from the configuration. Use this when several endpoints
        ''' exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against the name attribute of the client endpoint elements, not
            ' against the contract. A name that matches no element throws
            ' InvalidOperationException here, so a typo in the name fails at construction rather
            ' than at the first operation.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but sends to remoteAddress
        ''' instead of the configured address. The string must parse as an absolute URI, or
        ''' construction fails before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Only the address is replaced. Security mode, message size limits and timeouts still
            ' come from the named element, so they have to suit the new address too. The address
            ' written in that element is ignored by this instance.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes an EndpointAddress, which can also carry identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The passed object replaces the configured address as a whole. An identity written in
            ' the configuration element is therefore not carried over unless this EndpointAddress
            ' has one of its own. Headers added to the object go out with every message this
            ' instance sends.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all. The binding and address must match what the service
        ''' exposes, otherwise the first call fails rather than the constructor.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Nothing is read from the configuration, so endpoint behaviours, credentials and
            ' timeouts defined there do not apply. Anything extra must be set on Endpoint or
            ' ClientCredentials before the first operation, because the channel factory takes its
            ' settings when that call opens it.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The message overloads are hidden from IntelliSense by EditorBrowsable Advanced but stay
        ''' public. MyBase.Channel is created and opened on first use, so the first call on a new
        ''' client also pays the channel set-up cost.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRSPByFundCodeNPayRefNo(ByVal request As PelnoVik.RenvaNor.GetRSPByFundCodeNPayRefNoRequest) As PelnoVik.RenvaNor.GetRSPByFundCodeNPayRefNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetRSPByFundCodeNPayRefNo
            ' The reply comes back as the whole response wrapper, and callers of this overload
            ' read GetRSPByFundCodeNPayRefNoResult from it themselves. No prefix is needed: the
            ' partner takes two Strings, so no call, not even one passing Nothing, can match both
            ' members.
            Return MyBase.Channel.GetRSPByFundCodeNPayRefNo(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload. It calls through CType(Me, IDrabeTixService) rather than by name
        ''' because the member that implements an operation may carry another name
        ''' (RenvaNor_IDrabeTixService_GetDataByRSPNo below). Going through the interface
        ''' reaches it either way. Arguments go out unchanged, with no trimming or Nothing checks.
        ''' </summary>
        Public Function GetRSPByFundCodeNPayRefNo(ByVal v_sFundCode As String, ByVal v_sPayRefNo As String) As PelnoVik.DsProUTFFo.aaUTFRSPCalsavoDataTable
            ' A new request is built on every call, so nothing from an earlier call reaches this
            ' one. The channel held by MyBase is the only thing that lives on between calls made
            ' on the same client.
            Dim inValue As PelnoVik.RenvaNor.GetRSPByFundCodeNPayRefNoRequest = New PelnoVik.RenvaNor.GetRSPByFundCodeNPayRefNoRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sPayRefNo = v_sPayRefNo
            ' Blocks the calling thread until the reply arrives or the binding's send timeout runs
            ' out. When called from a UI thread, the window stops responding for that whole time.
            ' This class offers no asynchronous form of the operation.
            Dim retVal As PelnoVik.RenvaNor.GetRSPByFundCodeNPayRefNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetRSPByFundCodeNPayRefNo(inValue)
            ' Only the table is passed back and the wrapper is dropped. If the reply holds no
            ' table, the caller receives Nothing and its first use of Rows throws
            ' NullReferenceException, so the check belongs on the calling side.
            Return retVal.GetRSPByFundCodeNPayRefNoResult
        End Function
        
        ''' <summary>
        ''' Only reachable under this prefixed name or through the interface, because the class name
        ''' GetDataByRSPNo is taken by the String overload. Renaming either member breaks that
        ''' split.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetDataByRSPNo(ByVal request As PelnoVik.RenvaNor.GetDataByRSPNoRequest) As PelnoVik.RenvaNor.GetDataByRSPNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByRSPNo
            ' Interface callers reach this as GetDataByRSPNo. The prefix keeps
            ' GetDataByRSPNo(Nothing) compiling: Nothing widens both to String and to the request
            ' class, so two one-argument members with the same name would make that call
            ' ambiguous. As the names stand, such a call binds to the String overload below.
            Return MyBase.Channel.GetDataByRSPNo(request)
        End Function
        
        ''' <summary>
        ''' Sends the one key as given and returns the typed table carried in the response.
        ''' </summary>
        Public Function GetDataByRSPNo(ByVal v_sRSPNo As String) As PelnoVik.DsProUTFFo.aaUTFRSPCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByRSPNoRequest = New PelnoVik.RenvaNor.GetDataByRSPNoRequest()
            ' No check is made on v_sRSPNo. Nothing is copied into the request like any other
            ' value, and what a missing key means is left to the service.
            inValue.v_sRSPNo = v_sRSPNo
            Dim retVal As PelnoVik.RenvaNor.GetDataByRSPNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByRSPNo(inValue)
            ' GetRSPByFundCodeNPayRefNo and GetRSPTable return this same aaUTFRSPCalsavoDataTable
            ' type. The three results share one schema, so they can be combined with
            ' DataTable.Merge or edited and passed to UpdateRSPCalsavo.
            Return retVal.GetDataByRSPNoResult
        End Function
        
        ''' <summary>
        ''' The convenience partner takes no argument, so any call with one argument, including
        ''' GetRSPTable(Nothing), binds here. That is why this member can keep the plain interface
        ''' name. The response wrapper is returned whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRSPTable(ByVal request As PelnoVik.RenvaNor.GetRSPTableRequest) As PelnoVik.RenvaNor.GetRSPTableResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetRSPTable
            Return MyBase.Channel.GetRSPTable(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. Which rows come back is decided by the service alone.
        ''' </summary>
        Public Function GetRSPTable() As PelnoVik.DsProUTFFo.aaUTFRSPCalsavoDataTable
            ' No field is assigned, so the service receives whatever default values the request
            ' type gives its members.
            Dim inValue As PelnoVik.RenvaNor.GetRSPTableRequest = New PelnoVik.RenvaNor.GetRSPTableRequest()
            Dim retVal As PelnoVik.RenvaNor.GetRSPTableResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetRSPTable(inValue)
            ' The whole table travels in one reply. If it grows past the binding's maximum
            ' received message size, the call throws instead of returning some of the rows, so
            ' that limit in the configuration has to grow with the data.
            Return retVal.GetRSPTableResult
        End Function
        
        ''' <summary>
        ''' Left unprefixed for the same reason as GetRSPTable: the partner has no parameters, so a
        ''' one-argument call can only bind here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetRSPOrderTable(ByVal request As PelnoVik.RenvaNor.GetRSPOrderTableRequest) As PelnoVik.RenvaNor.GetRSPOrderTableResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetRSPOrderTable
            Return MyBase.Channel.GetRSPOrderTable(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request, like GetRSPTable, but returns the order history table type
        ''' rather than the plan table.
        ''' </summary>
        Public Function GetRSPOrderTable() As PelnoVik.DsProUTFFo.aaUTFRSPOrderHstDataTable
            ' As in GetRSPTable, no field of the request is set before it goes out.
            Dim inValue As PelnoVik.RenvaNor.GetRSPOrderTableRequest = New PelnoVik.RenvaNor.GetRSPOrderTableRequest()
            Dim retVal As PelnoVik.RenvaNor.GetRSPOrderTableResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetRSPOrderTable(inValue)
            ' UpdateRSPOrderHst takes this same aaUTFRSPOrderHstDataTable type. A table read here
            ' can be edited and passed straight back there with no conversion.
            Return retVal.GetRSPOrderTableResult
        End Function
        
        ''' <summary>
        ''' Prefixed for the same reason as the other message overloads whose plain name is taken by
        ''' a convenience member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateRSPOrderHst(ByVal request As PelnoVik.RenvaNor.UpdateRSPOrderHstRequest) As PelnoVik.RenvaNor.UpdateRSPOrderHstResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateRSPOrderHst
            ' Interface callers reach this as UpdateRSPOrderHst. The prefix is needed because the
            ' Sub below also has exactly one parameter, and both would accept Nothing.
            Return MyBase.Channel.UpdateRSPOrderHst(request)
        End Function
        
        ''' <summary>
        ''' The response is discarded. Returning without an exception is the only success signal the
        ''' caller gets.
        ''' </summary>
        Public Sub UpdateRSPOrderHst(ByVal v_DT As PelnoVik.DsProUTFFo.aaUTFRSPOrderHstDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateRSPOrderHstRequest = New PelnoVik.RenvaNor.UpdateRSPOrderHstRequest()
            ' The caller's own table object is put into the request, and Nothing is not stopped.
            ' AcceptChanges is never called here, so after the call each row keeps the Added,
            ' Modified or Deleted state it had before.
            inValue.v_DT = v_DT
            ' A caller that needs whatever the service puts in the response must call
            ' RenvaNor_IDrabeTixService_UpdateRSPOrderHst and read the wrapper itself, because
            ' this Sub has no way to pass it on.
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateRSPOrderHst(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateRSPCalsavo(ByVal request As PelnoVik.RenvaNor.UpdateRSPCalsavoRequest) As PelnoVik.RenvaNor.UpdateRSPCalsavoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateRSPCalsavo
            ' Interface callers reach this as UpdateRSPCalsavo. It is prefixed because the Sub
            ' partner also takes a single argument, which would make a call with Nothing
            ' ambiguous.
            Return MyBase.Channel.UpdateRSPCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as UpdateRSPOrderHst, for the Calsavo table type. There is no result to show
        ''' how many rows the service applied.
        ''' </summary>
        Public Sub UpdateRSPCalsavo(ByVal v_DT As PelnoVik.DsProUTFFo.aaUTFRSPCalsavoDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateRSPCalsavoRequest = New PelnoVik.RenvaNor.UpdateRSPCalsavoRequest()
            ' GetDataByRSPNo, GetRSPByFundCodeNPayRefNo and GetRSPTable all return
            ' aaUTFRSPCalsavoDataTable, so their results can be edited and written back here. Row
            ' states on the caller's table are left as they were.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateRSPCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Left unprefixed: the partner takes two Strings and this member takes one request, so no
        ''' call can match both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateStatusByImpFileGroupMapping(ByVal request As PelnoVik.RenvaNor.UpdateStatusByImpFileGroupMappingRequest) As PelnoVik.RenvaNor.UpdateStatusByImpFileGroupMappingResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateStatusByImpFileGroupMapping
            Return MyBase.Channel.UpdateStatusByImpFileGroupMapping(request)
        End Function
        
        ''' <summary>
        ''' Both strings are sent unchanged in separate fields. There is no return value, so nothing
        ''' here reports whether any row matched.
        ''' </summary>
        Public Sub UpdateStatusByImpFileGroupMapping(ByVal v_sImpFileGroupMapping As String, ByVal v_sStatus As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateStatusByImpFileGroupMappingRequest = New PelnoVik.RenvaNor.UpdateStatusByImpFileGroupMappingRequest()
            inValue.v_sImpFileGroupMapping = v_sImpFileGroupMapping
            inValue.v_sStatus = v_sStatus
            ' The mapping key goes first and the status second.
            ' UpdateFoUTFPositionTrnStatusByTrnID takes the status first, so code that moves
            ' between the two can swap them without any compile error.
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateStatusByImpFileGroupMapping(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateTrnImportFile(ByVal request As PelnoVik.RenvaNor.UpdateTrnImportFileRequest) As PelnoVik.RenvaNor.UpdateTrnImportFileResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateTrnImportFile
            ' Interface callers see this as UpdateTrnImportFile. The request they pass is sent as
            ' it stands, and nothing here fills in or checks its fields.
            Return MyBase.Channel.UpdateTrnImportFile(request)
        End Function
        
        ''' <summary>
        ''' The whole table goes in one request. A failure surfaces as an exception for the whole
        ''' call, not per row.
        ''' </summary>
        Public Sub UpdateTrnImportFile(ByVal v_DT As PelnoVik.DsProUTFFo.TrnImportFileDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateTrnImportFileRequest = New PelnoVik.RenvaNor.UpdateTrnImportFileRequest()
            ' GetDataByImportFileGroupNType returns TrnImportFileDataTable, so those rows can be
            ' edited and sent back through this call. As with the other table updates, the
            ' caller's row states are not touched.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateTrnImportFile(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateTrnImportFileMap(ByVal request As PelnoVik.RenvaNor.UpdateTrnImportFileMapRequest) As PelnoVik.RenvaNor.UpdateTrnImportFileMapResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateTrnImportFileMap
            ' Interface callers see this as UpdateTrnImportFileMap. It is prefixed because the Sub
            ' partner also has one parameter, and UpdateTrnImportFileMap(Nothing) would otherwise
            ' match both.
            Return MyBase.Channel.UpdateTrnImportFileMap(request)
        End Function
        
        ''' <summary>
        ''' Same one-table, no-result pattern as UpdateTrnImportFile, for the mapping table.
        ''' </summary>
        Public Sub UpdateTrnImportFileMap(ByVal v_DT As PelnoVik.DsProUTFFo.TrnImportFileMapDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateTrnImportFileMapRequest = New PelnoVik.RenvaNor.UpdateTrnImportFileMapRequest()
            ' Both GetDataByStatusNImportFileType and GetDataByImpFileGroupMapping return
            ' TrnImportFileMapDataTable, so either result can be edited and passed here.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateTrnImportFileMap(inValue)
        End Sub
        
        ''' <summary>
        ''' Unprefixed: the partner has two String parameters, so a one-argument call can only bind
        ''' to this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByStatusNImportFileType(ByVal request As PelnoVik.RenvaNor.GetDataByStatusNImportFileTypeRequest) As PelnoVik.RenvaNor.GetDataByStatusNImportFileTypeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByStatusNImportFileType
            Return MyBase.Channel.GetDataByStatusNImportFileType(request)
        End Function
        
        ''' <summary>
        ''' Two String parameters of the same type next to each other. Swapping them compiles
        ''' silently, so named arguments are the safer way to call it.
        ''' </summary>
        Public Function GetDataByStatusNImportFileType(ByVal v_sStatus As String, ByVal v_sImportFileType As String) As PelnoVik.DsProUTFFo.TrnImportFileMapDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByStatusNImportFileTypeRequest = New PelnoVik.RenvaNor.GetDataByStatusNImportFileTypeRequest()
            inValue.v_sStatus = v_sStatus
            ' v_sImportFileType is also the second argument of GetDataByImportFileGroupNType.
            ' There it follows the group rather than the status, and the two operations return
            ' different table types, so results from one cannot be passed where the other's table
            ' is expected.
            inValue.v_sImportFileType = v_sImportFileType
            Dim retVal As PelnoVik.RenvaNor.GetDataByStatusNImportFileTypeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByStatusNImportFileType(inValue)
            ' The TrnImportFileMapDataTable returned here is the same type
            ' GetDataByImpFileGroupMapping returns and UpdateTrnImportFileMap takes.
            Return retVal.GetDataByStatusNImportFileTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetDataByImpFileGroupMapping(ByVal request As PelnoVik.RenvaNor.GetDataByImpFileGroupMappingRequest) As PelnoVik.RenvaNor.GetDataByImpFileGroupMappingResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByImpFileGroupMapping
            ' Interface callers reach this as GetDataByImpFileGroupMapping. With the prefix,
            ' GetDataByImpFileGroupMapping(Nothing) binds to the String overload instead of being
            ' ambiguous.
            Return MyBase.Channel.GetDataByImpFileGroupMapping(request)
        End Function
        
        ''' <summary>
        ''' Sends one key and returns the import file map table.
        ''' </summary>
        Public Function GetDataByImpFileGroupMapping(ByVal v_sImpFileGroupMapping As String) As PelnoVik.DsProUTFFo.TrnImportFileMapDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByImpFileGroupMappingRequest = New PelnoVik.RenvaNor.GetDataByImpFileGroupMappingRequest()
            ' The key is sent exactly as given. Nothing is trimmed, so any leading or trailing
            ' spaces the caller leaves in are part of what the service receives.
            inValue.v_sImpFileGroupMapping = v_sImpFileGroupMapping
            Dim retVal As PelnoVik.RenvaNor.GetDataByImpFileGroupMappingResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByImpFileGroupMapping(inValue)
            Return retVal.GetDataByImpFileGroupMappingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByImportFileGroupNType(ByVal request As PelnoVik.RenvaNor.GetDataByImportFileGroupNTypeRequest) As PelnoVik.RenvaNor.GetDataByImportFileGroupNTypeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByImportFileGroupNType
            ' Unprefixed: its partner takes two Strings, so the argument counts alone keep the two
            ' apart.
            Return MyBase.Channel.GetDataByImportFileGroupNType(request)
        End Function
        
        ''' <summary>
        ''' Two adjacent String parameters, so swapping group and type compiles without warning.
        ''' </summary>
        Public Function GetDataByImportFileGroupNType(ByVal v_sImportFileGroup As String, ByVal v_sImportFileType As String) As PelnoVik.DsProUTFFo.TrnImportFileDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByImportFileGroupNTypeRequest = New PelnoVik.RenvaNor.GetDataByImportFileGroupNTypeRequest()
            inValue.v_sImportFileGroup = v_sImportFileGroup
            inValue.v_sImportFileType = v_sImportFileType
            Dim retVal As PelnoVik.RenvaNor.GetDataByImportFileGroupNTypeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByImportFileGroupNType(inValue)
            ' This TrnImportFileDataTable is the one table type UpdateTrnImportFile accepts.
            Return retVal.GetDataByImportFileGroupNTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetDataByClientBankNo(ByVal request As PelnoVik.RenvaNor.GetDataByClientBankNoRequest) As PelnoVik.RenvaNor.GetDataByClientBankNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByClientBankNo
            ' Interface callers reach this as GetDataByClientBankNo. The prefix keeps
            ' GetDataByClientBankNo(Nothing) from being ambiguous against the one-String overload.
            Return MyBase.Channel.GetDataByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' Returns the client bank table for one key.
        ''' </summary>
        Public Function GetDataByClientBankNo(ByVal v_sClientBankNo As String) As PelnoVik.DsProUTFFo.TrnClientBankDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByClientBankNoRequest = New PelnoVik.RenvaNor.GetDataByClientBankNoRequest()
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RenvaNor.GetDataByClientBankNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByClientBankNo(inValue)
            ' No member of this class takes a TrnClientBankDataTable. Changes a caller makes to
            ' this table therefore cannot be sent back through this client.
            Return retVal.GetDataByClientBankNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetRSPByClientBankNo(ByVal request As PelnoVik.RenvaNor.GetRSPByClientBankNoRequest) As PelnoVik.RenvaNor.GetRSPByClientBankNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetRSPByClientBankNo
            ' Interface callers see this as GetRSPByClientBankNo. It is prefixed for the same
            ' one-argument reason as the other single-key lookups.
            Return MyBase.Channel.GetRSPByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' Same key as GetDataByClientBankNo but a different operation and a different table type.
        ''' The two are not interchangeable.
        ''' </summary>
        Public Function GetRSPByClientBankNo(ByVal v_sClientBankNo As String) As PelnoVik.DsProUTFFo.TrnRSPDataTable
            Dim inValue As PelnoVik.RenvaNor.GetRSPByClientBankNoRequest = New PelnoVik.RenvaNor.GetRSPByClientBankNoRequest()
            inValue.v_sClientBankNo = v_sClientBankNo
            Dim retVal As PelnoVik.RenvaNor.GetRSPByClientBankNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetRSPByClientBankNo(inValue)
            ' UpdateTrnRSPCalsavo takes TrnRSPDataTable, so rows read here can be edited and
            ' written back there.
            Return retVal.GetRSPByClientBankNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetRSPByRSPNo(ByVal request As PelnoVik.RenvaNor.GetRSPByRSPNoRequest) As PelnoVik.RenvaNor.GetRSPByRSPNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetRSPByRSPNo
            ' Interface callers reach this as GetRSPByRSPNo. The prefix keeps a call passing
            ' Nothing bound to the String overload.
            Return MyBase.Channel.GetRSPByRSPNo(request)
        End Function
        
        ''' <summary>
        ''' Returns the TrnRSP table type, not the aaUTFRSPCalsavo type that GetDataByRSPNo returns for
        ''' the same kind of key.
        ''' </summary>
        Public Function GetRSPByRSPNo(ByVal v_sRSPNo As String) As PelnoVik.DsProUTFFo.TrnRSPDataTable
            Dim inValue As PelnoVik.RenvaNor.GetRSPByRSPNoRequest = New PelnoVik.RenvaNor.GetRSPByRSPNoRequest()
            inValue.v_sRSPNo = v_sRSPNo
            Dim retVal As PelnoVik.RenvaNor.GetRSPByRSPNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetRSPByRSPNo(inValue)
            ' Shares TrnRSPDataTable with GetRSPByClientBankNo. Results of both lookups can be
            ' merged and fed to UpdateTrnRSPCalsavo.
            Return retVal.GetRSPByRSPNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateTrnRSPCalsavo(ByVal request As PelnoVik.RenvaNor.UpdateTrnRSPCalsavoRequest) As PelnoVik.RenvaNor.UpdateTrnRSPCalsavoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateTrnRSPCalsavo
            ' Interface callers see this as UpdateTrnRSPCalsavo. It is prefixed because the Sub
            ' partner also takes one argument.
            Return MyBase.Channel.UpdateTrnRSPCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes a TrnRSPDataTable despite the Calsavo in its name. It does not accept the aaUTFRSPCalsavo
        ''' table.
        ''' </summary>
        Public Sub UpdateTrnRSPCalsavo(ByVal v_DT As PelnoVik.DsProUTFFo.TrnRSPDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateTrnRSPCalsavoRequest = New PelnoVik.RenvaNor.UpdateTrnRSPCalsavoRequest()
            ' The table goes into the request as it is, and its row states are not changed by this
            ' call.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateTrnRSPCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFOrderByFundHouseNTradeDt(ByVal request As PelnoVik.RenvaNor.GetUTFOrderByFundHouseNTradeDtRequest) As PelnoVik.RenvaNor.GetUTFOrderByFundHouseNTradeDtResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFOrderByFundHouseNTradeDt
            ' Unprefixed: eight parameters against one, so no call can reach both.
            Return MyBase.Channel.GetUTFOrderByFundHouseNTradeDt(request)
        End Function
        
        ''' <summary>
        ''' Eight positional arguments, with four Strings in a row at the end. The order must match
        ''' the request fields exactly. Date is a value type, so passing Nothing sends 0001-01-01
        ''' rather than an absent value.
        ''' </summary>
        Public Function GetUTFOrderByFundHouseNTradeDt(ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String, ByVal v_BusinessDate As Date, ByVal v_sStockCode As String, ByVal v_iGroup As Integer, ByVal v_sFundCoID As String, ByVal v_sUTFTrnID As String, ByVal v_sAccType As String) As PelnoVik.DsProUTFFo.sp_GetUTFOrderByFundHouseNTradeDtDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFOrderByFundHouseNTradeDtRequest = New PelnoVik.RenvaNor.GetUTFOrderByFundHouseNTradeDtRequest()
            ' The two Dates are v_dtTradeDate first and v_BusinessDate third, with v_sCPCode
            ' between them. Passing them the other way round still compiles and sends each date in
            ' the other's role.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_BusinessDate = v_BusinessDate
            inValue.v_sStockCode = v_sStockCode
            ' v_iGroup is an Integer, so a caller passing Nothing sends 0, and at this level that
            ' looks the same as an explicit 0.
            inValue.v_iGroup = v_iGroup
            inValue.v_sFundCoID = v_sFundCoID
            inValue.v_sUTFTrnID = v_sUTFTrnID
            inValue.v_sAccType = v_sAccType
            Dim retVal As PelnoVik.RenvaNor.GetUTFOrderByFundHouseNTradeDtResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFOrderByFundHouseNTradeDt(inValue)
            Return retVal.GetUTFOrderByFundHouseNTradeDtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddFeeAccrualToGrid(ByVal request As PelnoVik.RenvaNor.AddFeeAccrualToGridRequest) As PelnoVik.RenvaNor.AddFeeAccrualToGridResponse Implements PelnoVik.RenvaNor.IDrabeTixService.AddFeeAccrualToGrid
            ' Unprefixed: thirteen parameters against one.
            Return MyBase.Channel.AddFeeAccrualToGrid(request)
        End Function
        
        ''' <summary>
        ''' Thirteen String parameters in a fixed order, and any two can be swapped without a
        ''' compile error. The result is a dsCALSAVOAccounting table, not one of the DsProUTFFo tables
        ''' used elsewhere in this class.
        ''' </summary>
        Public Function AddFeeAccrualToGrid(ByVal v_sFundCode As String, ByVal v_sFeeType As String, ByVal v_sFeeCalcMethod As String, ByVal v_sBaseValue As String, ByVal v_sAssetClass As String, ByVal v_sSettleCode As String, ByVal v_sFormula As String, ByVal v_sFormulaField As String, ByVal v_sCloseCycle As String, ByVal v_sFrequency As String, ByVal v_sLeapYearMethod As String, ByVal v_sCurrency As String, ByVal v_sIndexBenchmark As String) As dsCALSAVOAccounting.LorvoVexFeeAccrualCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.AddFeeAccrualToGridRequest = New PelnoVik.RenvaNor.AddFeeAccrualToGridRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFeeType = v_sFeeType
            inValue.v_sFeeCalcMethod = v_sFeeCalcMethod
            ' v_sBaseValue, like v_sFormula, travels as text even when it holds a number. No
            ' parsing happens here, so the format is whatever the caller's String holds; 1234.5
            ' turned into a String under a culture with a decimal comma goes out as 1234,5.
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
            Dim retVal As PelnoVik.RenvaNor.AddFeeAccrualToGridResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).AddFeeAccrualToGrid(inValue)
            Return retVal.AddFeeAccrualToGridResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFFOListing(ByVal request As PelnoVik.RenvaNor.GetUTFFOListingRequest) As PelnoVik.RenvaNor.GetUTFFOListingResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFFOListing
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.GetUTFFOListing(request)
        End Function
        
        ''' <summary>
        ''' Four String filters sent unchanged in the order given.
        ''' </summary>
        Public Function GetUTFFOListing(ByVal v_sCPCode As String, ByVal v_sAccType As String, ByVal v_sTranType As String, ByVal v_sUploadedFlag As String) As PelnoVik.DsProUTFFo.spUTFFoListingDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFFOListingRequest = New PelnoVik.RenvaNor.GetUTFFOListingRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sAccType = v_sAccType
            inValue.v_sTranType = v_sTranType
            ' The uploaded flag is a String here. GetFOUTFTrnByFundNDateNStatus and
            ' GetFOUTFTrnByTrnCodeStatusNUser take their uploaded filter as a String too, rather
            ' than a Boolean.
            inValue.v_sUploadedFlag = v_sUploadedFlag
            Dim retVal As PelnoVik.RenvaNor.GetUTFFOListingResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFFOListing(inValue)
            Return retVal.GetUTFFOListingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFGetInterSwitchView(ByVal request As PelnoVik.RenvaNor.GetUTFGetInterSwitchViewRequest) As PelnoVik.RenvaNor.GetUTFGetInterSwitchViewResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFGetInterSwitchView
            ' Unprefixed: five parameters against one.
            Return MyBase.Channel.GetUTFGetInterSwitchView(request)
        End Function
        
        ''' <summary>
        ''' v_iMode is sent as a plain Integer. No check or mapping is done on this side, so any
        ''' value reaches the service.
        ''' </summary>
        Public Function GetUTFGetInterSwitchView(ByVal v_sCPCode As String, ByVal v_sFundGrpCode As String, ByVal v_sStockCode As String, ByVal v_iMode As Integer, ByVal v_sCurrency As String) As PelnoVik.DsProUTFFo.sp_UTFGetInterSwitchViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFGetInterSwitchViewRequest = New PelnoVik.RenvaNor.GetUTFGetInterSwitchViewRequest()
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sStockCode = v_sStockCode
            ' Because v_iMode is an Integer, passing Nothing sends 0. SaveInterSwitch,
            ' UpdateInterSwitch and CancelInterSwitch also take their mode as an Integer.
            inValue.v_iMode = v_iMode
            inValue.v_sCurrency = v_sCurrency
            Dim retVal As PelnoVik.RenvaNor.GetUTFGetInterSwitchViewResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFGetInterSwitchView(inValue)
            Return retVal.GetUTFGetInterSwitchViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveInterSwitch(ByVal request As PelnoVik.RenvaNor.SaveInterSwitchRequest) As PelnoVik.RenvaNor.SaveInterSwitchResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveInterSwitch
            ' Unprefixed: its partner has four parameters. Callers of this overload have to read
            ' both SaveInterSwitchResult and v_sErrMsg from the returned wrapper themselves.
            Return MyBase.Channel.SaveInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' v_sErrMsg is sent with the request and then overwritten with the response value whatever
        ''' the result. A message set by the caller beforehand is lost even when True is returned,
        ''' and it becomes Nothing if the response carries none.
        ''' </summary>
        Public Function SaveInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_sRemarks As String, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveInterSwitchRequest = New PelnoVik.RenvaNor.SaveInterSwitchRequest()
            ' v_DT is an untyped DataTable. Any typed table derives from DataTable, so the
            ' sp_UTFGetInterSwitchEditingDataTable from GetUTFEditingByqTrnCode, for one, can be
            ' passed here.
            inValue.v_DT = v_DT
            inValue.v_sRemarks = v_sRemarks
            inValue.v_iMode = v_iMode
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RenvaNor.SaveInterSwitchResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveInterSwitch(inValue)
            ' This runs only after the reply arrives. If the call throws, it is skipped and the
            ' caller's variable keeps what it held. If the caller passed a constant or an
            ' expression instead of a variable, VB used a hidden temporary and the message written
            ' here is lost. A property passed here is written back to after the call.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.SaveInterSwitchResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUTFEditingByqTrnCode(ByVal request As PelnoVik.RenvaNor.GetUTFEditingByqTrnCodeRequest) As PelnoVik.RenvaNor.GetUTFEditingByqTrnCodeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFEditingByqTrnCode
            ' Interface callers reach this as GetUTFEditingByqTrnCode. The prefix keeps
            ' GetUTFEditingByqTrnCode(Nothing) bound to the String overload.
            Return MyBase.Channel.GetUTFEditingByqTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the inter-switch editing table for one transaction code.
        ''' </summary>
        Public Function GetUTFEditingByqTrnCode(ByVal v_sTrnCode As String) As PelnoVik.DsProUTFFo.sp_UTFGetInterSwitchEditingDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFEditingByqTrnCodeRequest = New PelnoVik.RenvaNor.GetUTFEditingByqTrnCodeRequest()
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As PelnoVik.RenvaNor.GetUTFEditingByqTrnCodeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFEditingByqTrnCode(inValue)
            Return retVal.GetUTFEditingByqTrnCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateInterSwitch(ByVal request As PelnoVik.RenvaNor.UpdateInterSwitchRequest) As PelnoVik.RenvaNor.UpdateInterSwitchResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateInterSwitch
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.UpdateInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' Same error-message rule as SaveInterSwitch: the caller's v_sErrMsg is always replaced by
        ''' the response value.
        ''' </summary>
        Public Function UpdateInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UpdateInterSwitchRequest = New PelnoVik.RenvaNor.UpdateInterSwitchRequest()
            inValue.v_DT = v_DT
            inValue.v_iMode = v_iMode
            ' The message also travels out in the request. Whatever the caller's variable still
            ' holds from an earlier call is sent to the service.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RenvaNor.UpdateInterSwitchResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateInterSwitch(inValue)
            ' Same write-back as SaveInterSwitch: skipped when the call throws, and lost when the
            ' caller passed a constant rather than a variable.
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.UpdateInterSwitchResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CancelInterSwitch(ByVal request As PelnoVik.RenvaNor.CancelInterSwitchRequest) As PelnoVik.RenvaNor.CancelInterSwitchResponse Implements PelnoVik.RenvaNor.IDrabeTixService.CancelInterSwitch
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.CancelInterSwitch(request)
        End Function
        
        ''' <summary>
        ''' Same ByRef rule as UpdateInterSwitch. Check the Boolean first, then read v_sErrMsg.
        ''' </summary>
        Public Function CancelInterSwitch(ByVal v_DT As System.Data.DataTable, ByVal v_iMode As Integer, ByRef v_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.CancelInterSwitchRequest = New PelnoVik.RenvaNor.CancelInterSwitchRequest()
            inValue.v_DT = v_DT
            inValue.v_iMode = v_iMode
            ' If the caller reuses the variable that UpdateInterSwitch or SaveInterSwitch filled,
            ' that old message is sent along with this request. Clear the variable first if the
            ' service should get none.
            inValue.v_sErrMsg = v_sErrMsg
            Dim retVal As PelnoVik.RenvaNor.CancelInterSwitchResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).CancelInterSwitch(inValue)
            v_sErrMsg = retVal.v_sErrMsg
            Return retVal.CancelInterSwitchResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUTFOrderList(ByVal request As PelnoVik.RenvaNor.GetUTFOrderListRequest) As PelnoVik.RenvaNor.GetUTFOrderListResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFOrderList
            ' Interface callers reach this as GetUTFOrderList. The prefix keeps
            ' GetUTFOrderList(Nothing) from matching both one-argument members.
            Return MyBase.Channel.GetUTFOrderList(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named vs_FundGrp and fills the request field of the same name.
        ''' </summary>
        Public Function GetUTFOrderList(ByVal vs_FundGrp As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFOrderListRequest = New PelnoVik.RenvaNor.GetUTFOrderListRequest()
            inValue.vs_FundGrp = vs_FundGrp
            Dim retVal As PelnoVik.RenvaNor.GetUTFOrderListResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFOrderList(inValue)
            ' FoUTFPositionTrnDataTable is also returned by the GetFOUTFTrnBy lookups and
            ' GetFOUTFTrnByFundNDateNStatus. It is the type UpdateFoUTFPositionTrn accepts.
            Return retVal.GetUTFOrderListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFoUTFPositionTrnForTranApproval(ByVal request As PelnoVik.RenvaNor.GetFoUTFPositionTrnForTranApprovalRequest) As PelnoVik.RenvaNor.GetFoUTFPositionTrnForTranApprovalResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFoUTFPositionTrnForTranApproval
            ' Prefixed because Nothing converts to Date as well as to the request class, so with a
            ' shared name, GetFoUTFPositionTrnForTranApproval(Nothing) would be ambiguous.
            Return MyBase.Channel.GetFoUTFPositionTrnForTranApproval(request)
        End Function
        
        ''' <summary>
        ''' Only the trade date is sent. Its time part goes with it, so callers wanting a whole day
        ''' should pass the date component.
        ''' </summary>
        Public Function GetFoUTFPositionTrnForTranApproval(ByVal v_dtTradeDate As Date) As PelnoVik.DsProUTFFo.pGetFoUTFTranApprovalByTradeDateDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoUTFPositionTrnForTranApprovalRequest = New PelnoVik.RenvaNor.GetFoUTFPositionTrnForTranApprovalRequest()
            ' A caller passing Nothing sends Date.MinValue. Passing Now sends the current clock
            ' time along with the day, while Today sends the same day at midnight.
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RenvaNor.GetFoUTFPositionTrnForTranApprovalResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFoUTFPositionTrnForTranApproval(inValue)
            ' No member here takes pGetFoUTFTranApprovalByTradeDateDataTable as a typed argument.
            ' It can still be passed wherever a plain DataTable is expected, such as SaveUTFFoTrn
            ' or UpdateFoUTFPositionTrnOrderIDByTrnID.
            Return retVal.GetFoUTFPositionTrnForTranApprovalResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFFoTrn(ByVal request As PelnoVik.RenvaNor.SaveUTFFoTrnRequest) As PelnoVik.RenvaNor.SaveUTFFoTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFFoTrn
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.SaveUTFFoTrn(request)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean. A False result carries no reason at this level.
        ''' </summary>
        Public Function SaveUTFFoTrn(ByVal v_DT As System.Data.DataTable, ByVal v_sUTFOrderID As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFFoTrnRequest = New PelnoVik.RenvaNor.SaveUTFFoTrnRequest()
            ' Because the table goes out untyped, the service receives whatever columns the
            ' caller's table happens to have. Nothing here checks them against a schema.
            inValue.v_DT = v_DT
            inValue.v_sUTFOrderID = v_sUTFOrderID
            Dim retVal As PelnoVik.RenvaNor.SaveUTFFoTrnResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFFoTrn(inValue)
            Return retVal.SaveUTFFoTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateFoUTFPositionTrn(ByVal request As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnRequest) As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateFoUTFPositionTrn
            ' Interface callers reach this as UpdateFoUTFPositionTrn. It is prefixed because the
            ' Sub partner also has a single parameter.
            Return MyBase.Channel.UpdateFoUTFPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' One-table update with no result, like the other Update Subs.
        ''' </summary>
        Public Sub UpdateFoUTFPositionTrn(ByVal v_DT As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnRequest = New PelnoVik.RenvaNor.UpdateFoUTFPositionTrnRequest()
            ' Accepts the FoUTFPositionTrnDataTable that GetUTFOrderList, the GetFOUTFTrnBy
            ' lookups and GetFOUTFTrnByFundNDateNStatus return. The caller's row states are left
            ' unchanged.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateFoUTFPositionTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFoUTFLoadDataOrder(ByVal request As PelnoVik.RenvaNor.GetFoUTFLoadDataOrderRequest) As PelnoVik.RenvaNor.GetFoUTFLoadDataOrderResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFoUTFLoadDataOrder
            ' Interface callers reach this as GetFoUTFLoadDataOrder. The prefix keeps a call
            ' passing Nothing bound to the String overload.
            Return MyBase.Channel.GetFoUTFLoadDataOrder(request)
        End Function
        
        ''' <summary>
        ''' The lower-case parameter name fundgrpCode matches the request field and is sent
        ''' unchanged.
        ''' </summary>
        Public Function GetFoUTFLoadDataOrder(ByVal fundgrpCode As String) As PelnoVik.DsProUTFFo.FoUTFLoaddataorderDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFoUTFLoadDataOrderRequest = New PelnoVik.RenvaNor.GetFoUTFLoadDataOrderRequest()
            inValue.fundgrpCode = fundgrpCode
            Dim retVal As PelnoVik.RenvaNor.GetFoUTFLoadDataOrderResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFoUTFLoadDataOrder(inValue)
            ' No member of this class accepts a FoUTFLoaddataorderDataTable, so this result cannot
            ' be written back through this client.
            Return retVal.GetFoUTFLoadDataOrderResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoUTFPositionTrnStatusByTrnID(ByVal request As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDRequest) As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateFoUTFPositionTrnStatusByTrnID
            ' Unprefixed: two Strings against one request.
            Return MyBase.Channel.UpdateFoUTFPositionTrnStatusByTrnID(request)
        End Function
        
        ''' <summary>
        ''' Status comes first and the transaction ID second. Both are Strings, so reversing them
        ''' compiles.
        ''' </summary>
        Public Sub UpdateFoUTFPositionTrnStatusByTrnID(ByVal v_sStatus As String, ByVal v_sTrnID As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDRequest = New PelnoVik.RenvaNor.UpdateFoUTFPositionTrnStatusByTrnIDRequest()
            inValue.v_sStatus = v_sStatus
            inValue.v_sTrnID = v_sTrnID
            ' With no result, the caller cannot tell from here whether any row carried that
            ' transaction ID.
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateFoUTFPositionTrnStatusByTrnID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal request As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest) As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateFoUTFPositionTrnOrderIDByTrnID
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.UpdateFoUTFPositionTrnOrderIDByTrnID(request)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean. v_sMode is a String here, while several other operations take an
        ''' Integer mode.
        ''' </summary>
        Public Function UpdateFoUTFPositionTrnOrderIDByTrnID(ByVal v_DT As System.Data.DataTable, ByVal v_sMode As String, ByVal v_dtValueDate As Date) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest = New PelnoVik.RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDRequest()
            inValue.v_DT = v_DT
            ' v_sMode is a String, so a caller used to the Integer modes elsewhere has to pass
            ' text. Under Option Strict Off an Integer still compiles and is converted, so 1 goes
            ' out as "1".
            inValue.v_sMode = v_sMode
            ' The value date goes out with any time part it carries. Passing Nothing sends
            ' Date.MinValue.
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RenvaNor.UpdateFoUTFPositionTrnOrderIDByTrnIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateFoUTFPositionTrnOrderIDByTrnID(inValue)
            Return retVal.UpdateFoUTFPositionTrnOrderIDByTrnIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFOUTFTrnByFundNDateNStatus(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByFundNDateNStatusRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByFundNDateNStatusResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByFundNDateNStatus
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.GetFOUTFTrnByFundNDateNStatus(request)
        End Function
        
        ''' <summary>
        ''' Three filters: fund code, trade date and an uploaded flag passed as a String.
        ''' </summary>
        Public Function GetFOUTFTrnByFundNDateNStatus(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date, ByVal v_sUploaded As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByFundNDateNStatusRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByFundNDateNStatusRequest()
            inValue.v_sFundCode = v_sFundCode
            ' The trade date goes out with its time of day. Passing .Date sends only the day, at
            ' midnight.
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sUploaded = v_sUploaded
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByFundNDateNStatusResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByFundNDateNStatus(inValue)
            Return retVal.GetFOUTFTrnByFundNDateNStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFOUTFTrnByOrderID(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByOrderIDRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByOrderIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByOrderID
            ' Interface callers reach this as GetFOUTFTrnByOrderID. It is prefixed so that
            ' GetFOUTFTrnByOrderID(Nothing) binds to the String overload.
            Return MyBase.Channel.GetFOUTFTrnByOrderID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by order ID and returns the same FoUTFPositionTrn table type as the trade ID
        ''' and breach ID lookups.
        ''' </summary>
        Public Function GetFOUTFTrnByOrderID(ByVal v_sOrderID As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByOrderIDRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByOrderIDRequest()
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByOrderIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByOrderID(inValue)
            Return retVal.GetFOUTFTrnByOrderIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFOUTFTrnByTrnID(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByTrnIDRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByTrnIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByTrnID
            ' Interface callers reach this as GetFOUTFTrnByTrnID. It is prefixed for the same
            ' one-argument reason.
            Return MyBase.Channel.GetFOUTFTrnByTrnID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by trade ID and returns the same table type as the other FoUTFPositionTrn
        ''' lookups.
        ''' </summary>
        Public Function GetFOUTFTrnByTrnID(ByVal v_sTrnID As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByTrnIDRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByTrnIDRequest()
            inValue.v_sTrnID = v_sTrnID
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByTrnIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByTrnID(inValue)
            Return retVal.GetFOUTFTrnByTrnIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFOUTFTrnByBreachID(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByBreachIDRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByBreachIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByBreachID
            ' Interface callers reach this as GetFOUTFTrnByBreachID. It is prefixed for the same
            ' one-argument reason.
            Return MyBase.Channel.GetFOUTFTrnByBreachID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by breach ID and returns the FoUTFPositionTrn table.
        ''' </summary>
        Public Function GetFOUTFTrnByBreachID(ByVal v_sBreachID As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByBreachIDRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByBreachIDRequest()
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByBreachIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByBreachID(inValue)
            Return retVal.GetFOUTFTrnByBreachIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetFOUTFTrnByGrpID(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByGrpIDRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByGrpIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByGrpID
            ' Interface callers reach this as GetFOUTFTrnByGrpID. It is prefixed because the
            ' String partner would otherwise make a call with Nothing ambiguous.
            Return MyBase.Channel.GetFOUTFTrnByGrpID(request)
        End Function
        
        ''' <summary>
        ''' The argument is named v_sBreachID and goes into the request field of that name, but it
        ''' is sent to the GetFOUTFTrnByGrpID operation, not GetFOUTFTrnByBreachID.
        ''' </summary>
        Public Function GetFOUTFTrnByGrpID(ByVal v_sBreachID As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByGrpIDRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByGrpIDRequest()
            ' This line compiles only while GetFOUTFTrnByGrpIDRequest has a member called
            ' v_sBreachID. Renaming that field in the request class means changing this assignment
            ' too.
            inValue.v_sBreachID = v_sBreachID
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByGrpIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByGrpID(inValue)
            Return retVal.GetFOUTFTrnByGrpIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_CancelFOUTFTrn(ByVal request As PelnoVik.RenvaNor.CancelFOUTFTrnRequest) As PelnoVik.RenvaNor.CancelFOUTFTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.CancelFOUTFTrn
            ' Interface callers reach this as CancelFOUTFTrn. It is prefixed because the partner
            ' also takes exactly one argument.
            Return MyBase.Channel.CancelFOUTFTrn(request)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean for the cancel. There is no message out.
        ''' </summary>
        Public Function CancelFOUTFTrn(ByVal v_sUTFTrnID As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.CancelFOUTFTrnRequest = New PelnoVik.RenvaNor.CancelFOUTFTrnRequest()
            inValue.v_sUTFTrnID = v_sUTFTrnID
            Dim retVal As PelnoVik.RenvaNor.CancelFOUTFTrnResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).CancelFOUTFTrn(inValue)
            ' False and an exception are different outcomes. False means a reply came back
            ' carrying that value, while a failed exchange never reaches this line.
            Return retVal.CancelFOUTFTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurentUTFHolding(ByVal request As PelnoVik.RenvaNor.GetCurentUTFHoldingRequest) As PelnoVik.RenvaNor.GetCurentUTFHoldingResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetCurentUTFHolding
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetCurentUTFHolding(request)
        End Function
        
        ''' <summary>
        ''' Returns a Decimal straight from the response. Being a value type, it never comes back as
        ''' Nothing.
        ''' </summary>
        Public Function GetCurentUTFHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As Decimal
            Dim inValue As PelnoVik.RenvaNor.GetCurentUTFHoldingRequest = New PelnoVik.RenvaNor.GetCurentUTFHoldingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RenvaNor.GetCurentUTFHoldingResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetCurentUTFHolding(inValue)
            ' Decimal keeps up to 28 significant digits. Turning the result into a Double changes
            ' it: a holding of 0.1 becomes about 0.10000000000000000555 in binary, so keep it
            ' Decimal for arithmetic.
            Return retVal.GetCurentUTFHoldingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal request As PelnoVik.RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserRequest) As PelnoVik.RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFTrnByTrnCodeStatusNUser
            ' Unprefixed: two Strings against one request.
            Return MyBase.Channel.GetFOUTFTrnByTrnCodeStatusNUser(request)
        End Function
        
        ''' <summary>
        ''' Two String filters sent unchanged. The method name mentions a user, but no user argument
        ''' is sent from here.
        ''' </summary>
        Public Function GetFOUTFTrnByTrnCodeStatusNUser(ByVal v_sTrnCode As String, ByVal v_sUploaded As String) As PelnoVik.DsProUTFFo.FoUTFPositionTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserRequest = New PelnoVik.RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sUploaded = v_sUploaded
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFTrnByTrnCodeStatusNUserResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFTrnByTrnCodeStatusNUser(inValue)
            ' The result is the FoUTFPositionTrnDataTable shared with the other FoUTFPositionTrn
            ' lookups, so it can be merged with their results or passed to UpdateFoUTFPositionTrn.
            Return retVal.GetFOUTFTrnByTrnCodeStatusNUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFOUTFSwitchTrnByUser(ByVal request As PelnoVik.RenvaNor.GetFOUTFSwitchTrnByUserRequest) As PelnoVik.RenvaNor.GetFOUTFSwitchTrnByUserResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetFOUTFSwitchTrnByUser
            ' Unprefixed: the partner has no parameters, so a one-argument call can only bind
            ' here.
            Return MyBase.Channel.GetFOUTFSwitchTrnByUser(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. No user or filter is passed from this side.
        ''' </summary>
        Public Function GetFOUTFSwitchTrnByUser() As PelnoVik.DsProUTFFo.pFoUTFSwitchTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetFOUTFSwitchTrnByUserRequest = New PelnoVik.RenvaNor.GetFOUTFSwitchTrnByUserRequest()
            Dim retVal As PelnoVik.RenvaNor.GetFOUTFSwitchTrnByUserResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetFOUTFSwitchTrnByUser(inValue)
            ' No typed member takes pFoUTFSwitchTrnDataTable. It can still be passed to
            ' SaveUTFSwitchTrn, which takes any DataTable.
            Return retVal.GetFOUTFSwitchTrnByUserResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurrentUnitsValueforRedemption(ByVal request As PelnoVik.RenvaNor.GetCurrentUnitsValueforRedemptionRequest) As PelnoVik.RenvaNor.GetCurrentUnitsValueforRedemptionResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetCurrentUnitsValueforRedemption
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.GetCurrentUnitsValueforRedemption(request)
        End Function
        
        ''' <summary>
        ''' Six positional arguments. The accounting date goes first and five Strings follow, any of
        ''' which can be swapped without a compile error.
        ''' </summary>
        Public Function GetCurrentUnitsValueforRedemption(ByVal v_dtAccDate As Date, ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sOrderID As String, ByVal v_sAgent As String, ByVal v_sCompanyID As String) As PelnoVik.DsProUTFFo.sp_UTFGetCurrentUnitnValueForRedeemptionDataTable
            Dim inValue As PelnoVik.RenvaNor.GetCurrentUnitsValueforRedemptionRequest = New PelnoVik.RenvaNor.GetCurrentUnitsValueforRedemptionRequest()
            ' v_dtAccDate is the only Date here. Passing Nothing sends Date.MinValue, not an empty
            ' value.
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_sOrderID = v_sOrderID
            inValue.v_sAgent = v_sAgent
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RenvaNor.GetCurrentUnitsValueforRedemptionResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetCurrentUnitsValueforRedemption(inValue)
            Return retVal.GetCurrentUnitsValueforRedemptionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_SaveUTFSwitchTrn(ByVal request As PelnoVik.RenvaNor.SaveUTFSwitchTrnRequest) As PelnoVik.RenvaNor.SaveUTFSwitchTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFSwitchTrn
            ' Prefixed because Nothing converts to DataTable as well as to the request class, so
            ' SaveUTFSwitchTrn(Nothing) would otherwise match both.
            Return MyBase.Channel.SaveUTFSwitchTrn(request)
        End Function
        
        ''' <summary>
        ''' The whole table goes in one request and only a Boolean comes back.
        ''' </summary>
        Public Function SaveUTFSwitchTrn(ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFSwitchTrnRequest = New PelnoVik.RenvaNor.SaveUTFSwitchTrnRequest()
            ' The untyped table goes out with whatever columns and row states the caller's table
            ' has. AcceptChanges is not called afterwards.
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RenvaNor.SaveUTFSwitchTrnResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFSwitchTrn(inValue)
            Return retVal.SaveUTFSwitchTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUnitTransferByGroupID(ByVal request As PelnoVik.RenvaNor.GetUnitTransferByGroupIDRequest) As PelnoVik.RenvaNor.GetUnitTransferByGroupIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUnitTransferByGroupID
            ' Interface callers reach this as GetUnitTransferByGroupID. It is prefixed so that a
            ' call passing Nothing binds to the String overload.
            Return MyBase.Channel.GetUnitTransferByGroupID(request)
        End Function
        
        ''' <summary>
        ''' Returns the unit transfer table for one group ID.
        ''' </summary>
        Public Function GetUnitTransferByGroupID(ByVal v_sGrpID As String) As PelnoVik.DsProUTFFo.sp_GetUnitTransferByDateNGroupIDDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUnitTransferByGroupIDRequest = New PelnoVik.RenvaNor.GetUnitTransferByGroupIDRequest()
            inValue.v_sGrpID = v_sGrpID
            Dim retVal As PelnoVik.RenvaNor.GetUnitTransferByGroupIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUnitTransferByGroupID(inValue)
            ' No member of this class accepts sp_GetUnitTransferByDateNGroupIDDataTable as a typed
            ' argument.
            Return retVal.GetUnitTransferByGroupIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFSettDate(ByVal request As PelnoVik.RenvaNor.GetUTFSettDateRequest) As PelnoVik.RenvaNor.GetUTFSettDateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFSettDate
            ' Unprefixed: five parameters against one.
            Return MyBase.Channel.GetUTFSettDate(request)
        End Function
        
        ''' <summary>
        ''' Returns a Date, which is never Nothing. v_iActual is sent as a raw Integer with no range
        ''' check here.
        ''' </summary>
        Public Function GetUTFSettDate(ByVal v_sStockCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_dtValueDate As Date, ByVal v_iActual As Integer) As Date
            Dim inValue As PelnoVik.RenvaNor.GetUTFSettDateRequest = New PelnoVik.RenvaNor.GetUTFSettDateRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtValueDate = v_dtValueDate
            ' v_iActual is an Integer, so Nothing from the caller goes out as 0.
            inValue.v_iActual = v_iActual
            Dim retVal As PelnoVik.RenvaNor.GetUTFSettDateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFSettDate(inValue)
            ' The Date is handed back as received. If only the day matters, compare it with .Date,
            ' because any time part in the reply is kept.
            Return retVal.GetUTFSettDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFEntryView(ByVal request As PelnoVik.RenvaNor.GetUTFEntryViewRequest) As PelnoVik.RenvaNor.GetUTFEntryViewResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFEntryView
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.GetUTFEntryView(request)
        End Function
        
        ''' <summary>
        ''' The start and end dates are sent as given. Nothing here checks that start is not after
        ''' end.
        ''' </summary>
        Public Function GetUTFEntryView(ByVal fundCode As String, ByVal stockCode As String, ByVal startDate As Date, ByVal endDate As Date) As PelnoVik.DsProUTFFo.UTFEntryViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFEntryViewRequest = New PelnoVik.RenvaNor.GetUTFEntryViewRequest()
            ' fundCode and stockCode are adjacent Strings. Passing them the other way round
            ' compiles and sends each code as the other.
            inValue.fundCode = fundCode
            inValue.stockCode = stockCode
            inValue.startDate = startDate
            inValue.endDate = endDate
            Dim retVal As PelnoVik.RenvaNor.GetUTFEntryViewResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFEntryView(inValue)
            Return retVal.GetUTFEntryViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFEntry(ByVal request As PelnoVik.RenvaNor.SaveUTFEntryRequest) As PelnoVik.RenvaNor.SaveUTFEntryResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFEntry
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.SaveUTFEntry(request)
        End Function
        
        ''' <summary>
        ''' v_ErrMsg is sent and then always replaced by the response value, the same as the other
        ''' ByRef message parameters.
        ''' </summary>
        Public Function SaveUTFEntry(ByVal v_DT As System.Data.DataTable, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFEntryRequest = New PelnoVik.RenvaNor.SaveUTFEntryRequest()
            inValue.v_DT = v_DT
            ' The message sent is whatever the caller's variable holds at this point, possibly
            ' left over from an earlier call.
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RenvaNor.SaveUTFEntryResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFEntry(inValue)
            ' Written only once the reply is in. If the call throws, the caller's variable is left
            ' as it was.
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.SaveUTFEntryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAtiveCampaignCode(ByVal request As PelnoVik.RenvaNor.GetAtiveCampaignCodeRequest) As PelnoVik.RenvaNor.GetAtiveCampaignCodeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetAtiveCampaignCode
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetAtiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the response String as is. The trade date's time part is sent along with it.
        ''' </summary>
        Public Function GetAtiveCampaignCode(ByVal v_dtTradeDate As Date, ByVal agentCode As String) As String
            Dim inValue As PelnoVik.RenvaNor.GetAtiveCampaignCodeRequest = New PelnoVik.RenvaNor.GetAtiveCampaignCodeRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.agentCode = agentCode
            Dim retVal As PelnoVik.RenvaNor.GetAtiveCampaignCodeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetAtiveCampaignCode(inValue)
            ' The String can come back as Nothing. String.IsNullOrEmpty checks for both Nothing
            ' and a zero-length result before the value is used.
            Return retVal.GetAtiveCampaignCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetCompanyIDByStockCode(ByVal request As PelnoVik.RenvaNor.GetCompanyIDByStockCodeRequest) As PelnoVik.RenvaNor.GetCompanyIDByStockCodeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetCompanyIDByStockCode
            ' Interface callers reach this as GetCompanyIDByStockCode. It is prefixed for the same
            ' one-argument reason as the other single-key calls.
            Return MyBase.Channel.GetCompanyIDByStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the company ID String for one stock code.
        ''' </summary>
        Public Function GetCompanyIDByStockCode(ByVal stockCode As String) As String
            Dim inValue As PelnoVik.RenvaNor.GetCompanyIDByStockCodeRequest = New PelnoVik.RenvaNor.GetCompanyIDByStockCodeRequest()
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RenvaNor.GetCompanyIDByStockCodeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetCompanyIDByStockCode(inValue)
            ' Like GetAtiveCampaignCode, the String is passed through unchecked and may be
            ' Nothing.
            Return retVal.GetCompanyIDByStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUnitRounding(ByVal request As PelnoVik.RenvaNor.GetUnitRoundingRequest) As PelnoVik.RenvaNor.GetUnitRoundingResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUnitRounding
            ' Interface callers reach this as GetUnitRounding. It is prefixed so that
            ' GetUnitRounding(Nothing) binds to the String overload.
            Return MyBase.Channel.GetUnitRounding(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer straight from the response.
        ''' </summary>
        Public Function GetUnitRounding(ByVal stockCode As String) As Integer
            Dim inValue As PelnoVik.RenvaNor.GetUnitRoundingRequest = New PelnoVik.RenvaNor.GetUnitRoundingRequest()
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RenvaNor.GetUnitRoundingResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUnitRounding(inValue)
            ' An Integer cannot be Nothing, so at this level a returned 0 cannot be told apart
            ' from a reply that held no usable value.
            Return retVal.GetUnitRoundingResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetDefBankAccNo(ByVal request As PelnoVik.RenvaNor.GetDefBankAccNoRequest) As PelnoVik.RenvaNor.GetDefBankAccNoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDefBankAccNo
            ' Interface callers reach this as GetDefBankAccNo. It is prefixed for the one-argument
            ' reason.
            Return MyBase.Channel.GetDefBankAccNo(request)
        End Function
        
        ''' <summary>
        ''' Returns the bank account number String for one fund code.
        ''' </summary>
        Public Function GetDefBankAccNo(ByVal fundCode As String) As String
            Dim inValue As PelnoVik.RenvaNor.GetDefBankAccNoRequest = New PelnoVik.RenvaNor.GetDefBankAccNoRequest()
            inValue.fundCode = fundCode
            Dim retVal As PelnoVik.RenvaNor.GetDefBankAccNoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDefBankAccNo(inValue)
            ' The account number String is returned exactly as received, with no trimming or
            ' Nothing check.
            Return retVal.GetDefBankAccNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_getUTFSecurity(ByVal request As PelnoVik.RenvaNor.getUTFSecurityRequest) As PelnoVik.RenvaNor.getUTFSecurityResponse Implements PelnoVik.RenvaNor.IDrabeTixService.getUTFSecurity
            ' Interface callers reach this as getUTFSecurity. VB names ignore case, so
            ' GetUTFSecurity(code) calls the member below, and no second member that differs only
            ' in case can be added.
            Return MyBase.Channel.getUTFSecurity(request)
        End Function
        
        ''' <summary>
        ''' Returns the security table for one stock code. getUTFSecurityByCompanyID returns the
        ''' same table type for a company.
        ''' </summary>
        Public Function getUTFSecurity(ByVal stockCode As String) As PelnoVik.DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RenvaNor.getUTFSecurityRequest = New PelnoVik.RenvaNor.getUTFSecurityRequest()
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RenvaNor.getUTFSecurityResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).getUTFSecurity(inValue)
            ' getUTFSecurityByCompanyID and getUTFSecurityByStockCodeFundHouse return this same
            ' aaUTFSecurityPdfDataTable type, so the results of all three can be merged into one
            ' table.
            Return retVal.getUTFSecurityResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EmailOrderSlip(ByVal request As PelnoVik.RenvaNor.EmailOrderSlipRequest) As PelnoVik.RenvaNor.EmailOrderSlipResponse Implements PelnoVik.RenvaNor.IDrabeTixService.EmailOrderSlip
            ' Unprefixed: ten parameters against one.
            Return MyBase.Channel.EmailOrderSlip(request)
        End Function
        
        ''' <summary>
        ''' Ten String parameters in a fixed order: subject, recipients, five body lines, then mode.
        ''' A mix-up among them compiles silently. The String result is returned unchanged.
        ''' </summary>
        Public Function EmailOrderSlip(ByVal v_sFundGrpCode As String, ByVal v_sSubject As String, ByVal v_sSendTo As String, ByVal v_sCC As String, ByVal v_sLine1 As String, ByVal v_sLine2 As String, ByVal v_sLine3 As String, ByVal v_sLine4 As String, ByVal v_sLine5 As String, ByVal v_sMode As String) As String
            Dim inValue As PelnoVik.RenvaNor.EmailOrderSlipRequest = New PelnoVik.RenvaNor.EmailOrderSlipRequest()
            inValue.v_sFundGrpCode = v_sFundGrpCode
            inValue.v_sSubject = v_sSubject
            ' v_sSendTo and v_sCC are single Strings. How several addresses are joined inside them
            ' is left to the caller and the service, and nothing here splits or checks them.
            inValue.v_sSendTo = v_sSendTo
            inValue.v_sCC = v_sCC
            inValue.v_sLine1 = v_sLine1
            inValue.v_sLine2 = v_sLine2
            inValue.v_sLine3 = v_sLine3
            inValue.v_sLine4 = v_sLine4
            inValue.v_sLine5 = v_sLine5
            inValue.v_sMode = v_sMode
            Dim retVal As PelnoVik.RenvaNor.EmailOrderSlipResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).EmailOrderSlip(inValue)
            ' The String result is passed through and may be Nothing.
            Return retVal.EmailOrderSlipResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUTFEvtDeclareIDLookUp(ByVal request As PelnoVik.RenvaNor.GetUTFEvtDeclareIDLookUpRequest) As PelnoVik.RenvaNor.GetUTFEvtDeclareIDLookUpResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFEvtDeclareIDLookUp
            ' Interface callers reach this as GetUTFEvtDeclareIDLookUp. It is prefixed so that a
            ' call passing Nothing binds to the String overload.
            Return MyBase.Channel.GetUTFEvtDeclareIDLookUp(request)
        End Function
        
        ''' <summary>
        ''' Returns the corporate event table for one declare ID.
        ''' </summary>
        Public Function GetUTFEvtDeclareIDLookUp(ByVal v_EvtDeclareID As String) As PelnoVik.DsProUTFFo.aaUTFCorporateEventDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFEvtDeclareIDLookUpRequest = New PelnoVik.RenvaNor.GetUTFEvtDeclareIDLookUpRequest()
            inValue.v_EvtDeclareID = v_EvtDeclareID
            Dim retVal As PelnoVik.RenvaNor.GetUTFEvtDeclareIDLookUpResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFEvtDeclareIDLookUp(inValue)
            ' UpdateUTFCorpEvt takes aaUTFCorporateEventDataTable, so rows read here can be edited
            ' and sent back there.
            Return retVal.GetUTFEvtDeclareIDLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_getUTFSecurityByCompanyID(ByVal request As PelnoVik.RenvaNor.getUTFSecurityByCompanyIDRequest) As PelnoVik.RenvaNor.getUTFSecurityByCompanyIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.getUTFSecurityByCompanyID
            ' Interface callers reach this as getUTFSecurityByCompanyID. It is prefixed for the
            ' one-argument reason, and, as with getUTFSecurity, a call spelled with a capital G
            ' still binds here.
            Return MyBase.Channel.getUTFSecurityByCompanyID(request)
        End Function
        
        ''' <summary>
        ''' Same table type as getUTFSecurity, filtered by company ID instead of stock code.
        ''' </summary>
        Public Function getUTFSecurityByCompanyID(ByVal qCompanyID As String) As PelnoVik.DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RenvaNor.getUTFSecurityByCompanyIDRequest = New PelnoVik.RenvaNor.getUTFSecurityByCompanyIDRequest()
            inValue.qCompanyID = qCompanyID
            Dim retVal As PelnoVik.RenvaNor.getUTFSecurityByCompanyIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).getUTFSecurityByCompanyID(inValue)
            Return retVal.getUTFSecurityByCompanyIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getUTFSecurityByStockCodeFundHouse(ByVal request As PelnoVik.RenvaNor.getUTFSecurityByStockCodeFundHouseRequest) As PelnoVik.RenvaNor.getUTFSecurityByStockCodeFundHouseResponse Implements PelnoVik.RenvaNor.IDrabeTixService.getUTFSecurityByStockCodeFundHouse
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.getUTFSecurityByStockCodeFundHouse(request)
        End Function
        
        ''' <summary>
        ''' Stock code comes before fund house. Both are Strings.
        ''' </summary>
        Public Function getUTFSecurityByStockCodeFundHouse(ByVal v_sStockCode As String, ByVal v_sFundHouse As String) As PelnoVik.DsProUTFFo.aaUTFSecurityPdfDataTable
            Dim inValue As PelnoVik.RenvaNor.getUTFSecurityByStockCodeFundHouseRequest = New PelnoVik.RenvaNor.getUTFSecurityByStockCodeFundHouseRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RenvaNor.getUTFSecurityByStockCodeFundHouseResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).getUTFSecurityByStockCodeFundHouse(inValue)
            Return retVal.getUTFSecurityByStockCodeFundHouseResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIncomeDistMethodByFundByStock(ByVal request As PelnoVik.RenvaNor.GetIncomeDistMethodByFundByStockRequest) As PelnoVik.RenvaNor.GetIncomeDistMethodByFundByStockResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetIncomeDistMethodByFundByStock
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetIncomeDistMethodByFundByStock(request)
        End Function
        
        ''' <summary>
        ''' Returns the income distribution method table for one fund and stock pair.
        ''' </summary>
        Public Function GetIncomeDistMethodByFundByStock(ByVal fundCode As String, ByVal stockCode As String) As PelnoVik.DsProUTFFo.aaUTFIncomeDistMethodCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetIncomeDistMethodByFundByStockRequest = New PelnoVik.RenvaNor.GetIncomeDistMethodByFundByStockRequest()
            inValue.fundCode = fundCode
            inValue.stockCode = stockCode
            Dim retVal As PelnoVik.RenvaNor.GetIncomeDistMethodByFundByStockResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetIncomeDistMethodByFundByStock(inValue)
            ' UpdateIncomeDistMethodCalsavo accepts aaUTFIncomeDistMethodCalsavoDataTable, so this
            ' table can be edited and written back there.
            Return retVal.GetIncomeDistMethodByFundByStockResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDailyIncomeDistribution(ByVal request As PelnoVik.RenvaNor.GetDailyIncomeDistributionRequest) As PelnoVik.RenvaNor.GetDailyIncomeDistributionResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDailyIncomeDistribution
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.GetDailyIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' The date range is sent as given, with no ordering check on this side.
        ''' </summary>
        Public Function GetDailyIncomeDistribution(ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As PelnoVik.DsProUTFFo.sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDailyIncomeDistributionRequest = New PelnoVik.RenvaNor.GetDailyIncomeDistributionRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RenvaNor.GetDailyIncomeDistributionResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDailyIncomeDistribution(inValue)
            ' No typed member accepts sp_tmpUTFDailyIncomeDistTrnGetDataDataTable. It can still go
            ' to SaveDailyIncomeDist, which takes a plain DataTable.
            Return retVal.GetDailyIncomeDistributionResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateIncomeDistMethodCalsavo(ByVal request As PelnoVik.RenvaNor.UpdateIncomeDistMethodCalsavoRequest) As PelnoVik.RenvaNor.UpdateIncomeDistMethodCalsavoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateIncomeDistMethodCalsavo
            ' Interface callers reach this as UpdateIncomeDistMethodCalsavo. It is prefixed
            ' because the Sub partner also has one parameter.
            Return MyBase.Channel.UpdateIncomeDistMethodCalsavo(request)
        End Function
        
        ''' <summary>
        ''' One-table update with no result.
        ''' </summary>
        Public Sub UpdateIncomeDistMethodCalsavo(ByVal v_DT As PelnoVik.DsProUTFFo.aaUTFIncomeDistMethodCalsavoDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateIncomeDistMethodCalsavoRequest = New PelnoVik.RenvaNor.UpdateIncomeDistMethodCalsavoRequest()
            ' The caller's table goes in as it is, and its row states are left unchanged. Rows
            ' marked Deleted are in it along with the rest.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateIncomeDistMethodCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_DeleteIncomeDistMethodByStock(ByVal request As PelnoVik.RenvaNor.DeleteIncomeDistMethodByStockRequest) As PelnoVik.RenvaNor.DeleteIncomeDistMethodByStockResponse Implements PelnoVik.RenvaNor.IDrabeTixService.DeleteIncomeDistMethodByStock
            ' Interface callers reach this as DeleteIncomeDistMethodByStock. It is prefixed so
            ' that a call passing Nothing binds to the String overload.
            Return MyBase.Channel.DeleteIncomeDistMethodByStock(request)
        End Function
        
        ''' <summary>
        ''' Deletes by stock code alone. There is no return value to show how many rows were
        ''' removed.
        ''' </summary>
        Public Sub DeleteIncomeDistMethodByStock(ByVal stockCode As String)
            Dim inValue As PelnoVik.RenvaNor.DeleteIncomeDistMethodByStockRequest = New PelnoVik.RenvaNor.DeleteIncomeDistMethodByStockRequest()
            ' Only the stock code is sent. No fund or other key narrows the request from this
            ' side, unlike GetIncomeDistMethodByFundByStock, which takes both.
            inValue.stockCode = stockCode
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).DeleteIncomeDistMethodByStock(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetIncomeDistEventByID(ByVal request As PelnoVik.RenvaNor.GetIncomeDistEventByIDRequest) As PelnoVik.RenvaNor.GetIncomeDistEventByIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetIncomeDistEventByID
            ' Interface callers reach this as GetIncomeDistEventByID. It is prefixed for the
            ' one-argument reason.
            Return MyBase.Channel.GetIncomeDistEventByID(request)
        End Function
        
        ''' <summary>
        ''' Returns the income distribution event table for one event ID.
        ''' </summary>
        Public Function GetIncomeDistEventByID(ByVal v_sEventID As String) As PelnoVik.DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RenvaNor.GetIncomeDistEventByIDRequest = New PelnoVik.RenvaNor.GetIncomeDistEventByIDRequest()
            inValue.v_sEventID = v_sEventID
            Dim retVal As PelnoVik.RenvaNor.GetIncomeDistEventByIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetIncomeDistEventByID(inValue)
            ' GetIncomeDistEventbyExDate and GetIncomeDistEventbyStockNCoID also return
            ' aaUTFIncomeDistEventDataTable. It is the type UpdateIncomeDistEvent accepts.
            Return retVal.GetIncomeDistEventByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetIncomeDistEventbyExDate(ByVal request As PelnoVik.RenvaNor.GetIncomeDistEventbyExDateRequest) As PelnoVik.RenvaNor.GetIncomeDistEventbyExDateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetIncomeDistEventbyExDate
            ' Prefixed because Nothing converts to Date as well as to the request class, which
            ' would make a shared one-argument name ambiguous.
            Return MyBase.Channel.GetIncomeDistEventbyExDate(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetIncomeDistEventByID, filtered by ex-date. The time part of the
        ''' Date is sent as well.
        ''' </summary>
        Public Function GetIncomeDistEventbyExDate(ByVal v_dtExDate As Date) As PelnoVik.DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RenvaNor.GetIncomeDistEventbyExDateRequest = New PelnoVik.RenvaNor.GetIncomeDistEventbyExDateRequest()
            ' Passing Nothing sends Date.MinValue. Today sends the day at midnight.
            inValue.v_dtExDate = v_dtExDate
            Dim retVal As PelnoVik.RenvaNor.GetIncomeDistEventbyExDateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetIncomeDistEventbyExDate(inValue)
            Return retVal.GetIncomeDistEventbyExDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIncomeDistEventbyStockNCoID(ByVal request As PelnoVik.RenvaNor.GetIncomeDistEventbyStockNCoIDRequest) As PelnoVik.RenvaNor.GetIncomeDistEventbyStockNCoIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetIncomeDistEventbyStockNCoID
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetIncomeDistEventbyStockNCoID(request)
        End Function
        
        ''' <summary>
        ''' Stock first, then stock company ID. Both are Strings.
        ''' </summary>
        Public Function GetIncomeDistEventbyStockNCoID(ByVal v_sStock As String, ByVal v_sStockCoID As String) As PelnoVik.DsProUTFFo.aaUTFIncomeDistEventDataTable
            Dim inValue As PelnoVik.RenvaNor.GetIncomeDistEventbyStockNCoIDRequest = New PelnoVik.RenvaNor.GetIncomeDistEventbyStockNCoIDRequest()
            inValue.v_sStock = v_sStock
            inValue.v_sStockCoID = v_sStockCoID
            Dim retVal As PelnoVik.RenvaNor.GetIncomeDistEventbyStockNCoIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetIncomeDistEventbyStockNCoID(inValue)
            Return retVal.GetIncomeDistEventbyStockNCoIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIncomeDistUnitbyStock(ByVal request As PelnoVik.RenvaNor.GetIncomeDistUnitbyStockRequest) As PelnoVik.RenvaNor.GetIncomeDistUnitbyStockResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetIncomeDistUnitbyStock
            ' Unprefixed: eight parameters against one.
            Return MyBase.Channel.GetIncomeDistUnitbyStock(request)
        End Function
        
        ''' <summary>
        ''' Results come back only through r_DistUnit and r_DistWTHUnit. The caller's incoming
        ''' values are sent too, and both are replaced after the call, so earlier contents do not
        ''' survive. v_dDistPerUnit is a Double, not a Decimal.
        ''' </summary>
        Public Sub GetIncomeDistUnitbyStock(ByVal v_sStock As String, ByVal v_dtExDate As Date, ByVal v_sDistMethod As String, ByVal v_dDistPerUnit As Double, ByRef r_DistUnit As Double, ByRef r_DistWTHUnit As Double, ByVal v_CashEPF As String, ByVal v_sCompanyID As String)
            Dim inValue As PelnoVik.RenvaNor.GetIncomeDistUnitbyStockRequest = New PelnoVik.RenvaNor.GetIncomeDistUnitbyStockRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtExDate = v_dtExDate
            inValue.v_sDistMethod = v_sDistMethod
            ' v_dDistPerUnit is a Double, so a rate of 0.1 is stored as about
            ' 0.1000000000000000055. Results built from it carry that binary rounding, which the
            ' Decimal parameters of SimulateIncomeDistribution avoid.
            inValue.v_dDistPerUnit = v_dDistPerUnit
            ' Both ByRef Doubles go out in the request as well, so values left from an earlier
            ' call reach the service.
            inValue.r_DistUnit = r_DistUnit
            inValue.r_DistWTHUnit = r_DistWTHUnit
            inValue.v_CashEPF = v_CashEPF
            inValue.v_sCompanyID = v_sCompanyID
            Dim retVal As PelnoVik.RenvaNor.GetIncomeDistUnitbyStockResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetIncomeDistUnitbyStock(inValue)
            ' Both outputs are written only after the reply arrives. If the call throws, they keep
            ' the caller's old values, which can look like a result if the caller does not reset
            ' them first.
            r_DistUnit = retVal.r_DistUnit
            r_DistWTHUnit = retVal.r_DistWTHUnit
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateIncomeDistEvent(ByVal request As PelnoVik.RenvaNor.UpdateIncomeDistEventRequest) As PelnoVik.RenvaNor.UpdateIncomeDistEventResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateIncomeDistEvent
            ' Interface callers reach this as UpdateIncomeDistEvent. It is prefixed because the
            ' Sub partner also has one parameter.
            Return MyBase.Channel.UpdateIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' One-table update of income distribution events, with no result.
        ''' </summary>
        Public Sub UpdateIncomeDistEvent(ByVal v_DT As PelnoVik.DsProUTFFo.aaUTFIncomeDistEventDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateIncomeDistEventRequest = New PelnoVik.RenvaNor.UpdateIncomeDistEventRequest()
            ' The caller's table goes in as it is, and its row states are left untouched after the
            ' call.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateIncomeDistEvent(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateIncomeDistribution(ByVal request As PelnoVik.RenvaNor.GenerateIncomeDistributionRequest) As PelnoVik.RenvaNor.GenerateIncomeDistributionResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GenerateIncomeDistribution
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GenerateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' r_sMsg is the only output. It is sent with the request and replaced by the response
        ''' value.
        ''' </summary>
        Public Sub GenerateIncomeDistribution(ByVal v_sEventID As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RenvaNor.GenerateIncomeDistributionRequest = New PelnoVik.RenvaNor.GenerateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            ' r_sMsg goes out with whatever it currently holds, so a message from an earlier call
            ' is sent along.
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RenvaNor.GenerateIncomeDistributionResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GenerateIncomeDistribution(inValue)
            ' Written only after the reply. It is skipped on an exception, and lost if the caller
            ' passed a constant rather than a variable.
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ResetIncomeDistribution(ByVal request As PelnoVik.RenvaNor.ResetIncomeDistributionRequest) As PelnoVik.RenvaNor.ResetIncomeDistributionResponse Implements PelnoVik.RenvaNor.IDrabeTixService.ResetIncomeDistribution
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.ResetIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' Event ID and stock are both Strings in that order. r_sMsg is replaced after the call.
        ''' </summary>
        Public Sub ResetIncomeDistribution(ByVal v_sEventID As String, ByVal v_sStock As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RenvaNor.ResetIncomeDistributionRequest = New PelnoVik.RenvaNor.ResetIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_sStock = v_sStock
            ' The current content of r_sMsg is sent with the request, as in
            ' GenerateIncomeDistribution.
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RenvaNor.ResetIncomeDistributionResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).ResetIncomeDistribution(inValue)
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CancelIncomeDistEvent(ByVal request As PelnoVik.RenvaNor.CancelIncomeDistEventRequest) As PelnoVik.RenvaNor.CancelIncomeDistEventResponse Implements PelnoVik.RenvaNor.IDrabeTixService.CancelIncomeDistEvent
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.CancelIncomeDistEvent(request)
        End Function
        
        ''' <summary>
        ''' Same ByRef message rule as GenerateIncomeDistribution.
        ''' </summary>
        Public Sub CancelIncomeDistEvent(ByVal v_sEventID As String, ByRef r_sMsg As String)
            Dim inValue As PelnoVik.RenvaNor.CancelIncomeDistEventRequest = New PelnoVik.RenvaNor.CancelIncomeDistEventRequest()
            inValue.v_sEventID = v_sEventID
            inValue.r_sMsg = r_sMsg
            Dim retVal As PelnoVik.RenvaNor.CancelIncomeDistEventResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).CancelIncomeDistEvent(inValue)
            ' The caller's variable is replaced only if the reply arrives. After an exception it
            ' still holds its old text.
            r_sMsg = retVal.r_sMsg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveManualIncomeDist(ByVal request As PelnoVik.RenvaNor.SaveManualIncomeDistRequest) As PelnoVik.RenvaNor.SaveManualIncomeDistResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveManualIncomeDist
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.SaveManualIncomeDist(request)
        End Function
        
        ''' <summary>
        ''' v_ErrMsg is overwritten from the response whether the Boolean is True or False.
        ''' </summary>
        Public Function SaveManualIncomeDist(ByVal v_DT As System.Data.DataTable, ByVal v_sEventID As String, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveManualIncomeDistRequest = New PelnoVik.RenvaNor.SaveManualIncomeDistRequest()
            inValue.v_DT = v_DT
            inValue.v_sEventID = v_sEventID
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RenvaNor.SaveManualIncomeDistResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveManualIncomeDist(inValue)
            ' Written back only once the reply is in. A caller that passes a property here sees
            ' that property updated, while a constant loses the message.
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.SaveManualIncomeDistResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveDailyIncomeDist(ByVal request As PelnoVik.RenvaNor.SaveDailyIncomeDistRequest) As PelnoVik.RenvaNor.SaveDailyIncomeDistResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveDailyIncomeDist
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.SaveDailyIncomeDist(request)
        End Function
        
        ''' <summary>
        ''' Three Dates in a row (start, end, reversal) can be swapped without a compile error.
        ''' v_sMonthly is a String flag sent unchanged. v_ErrMsg is replaced from the response.
        ''' </summary>
        Public Function SaveDailyIncomeDist(ByVal v_DT As System.Data.DataTable, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_dtRevDate As Date, ByVal v_sMonthly As String, ByRef v_ErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveDailyIncomeDistRequest = New PelnoVik.RenvaNor.SaveDailyIncomeDistRequest()
            inValue.v_DT = v_DT
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_dtRevDate = v_dtRevDate
            ' v_sMonthly is a String, so no Boolean conversion happens; the service gets the
            ' caller's exact text.
            inValue.v_sMonthly = v_sMonthly
            inValue.v_ErrMsg = v_ErrMsg
            Dim retVal As PelnoVik.RenvaNor.SaveDailyIncomeDistResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveDailyIncomeDist(inValue)
            ' The message is replaced only after a reply. An exception leaves the caller's
            ' variable as it was.
            v_ErrMsg = retVal.v_ErrMsg
            Return retVal.SaveDailyIncomeDistResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDistUnitByFundAccDetails(ByVal request As PelnoVik.RenvaNor.GetDistUnitByFundAccDetailsRequest) As PelnoVik.RenvaNor.GetDistUnitByFundAccDetailsResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDistUnitByFundAccDetails
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.GetDistUnitByFundAccDetails(request)
        End Function
        
        ''' <summary>
        ''' Three filters sent unchanged: stock code, date and distribution method.
        ''' </summary>
        Public Function GetDistUnitByFundAccDetails(ByVal v_sStockCode As String, ByVal v_dtDate As Date, ByVal v_sDistMethod As String) As PelnoVik.DsProUTFFo.spIncomeDistAccUnitsDetailsDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDistUnitByFundAccDetailsRequest = New PelnoVik.RenvaNor.GetDistUnitByFundAccDetailsRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtDate = v_dtDate
            inValue.v_sDistMethod = v_sDistMethod
            Dim retVal As PelnoVik.RenvaNor.GetDistUnitByFundAccDetailsResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDistUnitByFundAccDetails(inValue)
            ' No member here accepts spIncomeDistAccUnitsDetailsDataTable as a typed argument.
            Return retVal.GetDistUnitByFundAccDetailsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByValueDateNStockCode(ByVal request As PelnoVik.RenvaNor.GetDataByValueDateNStockCodeRequest) As PelnoVik.RenvaNor.GetDataByValueDateNStockCodeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataByValueDateNStockCode
            ' Unprefixed: seven parameters against one.
            Return MyBase.Channel.GetDataByValueDateNStockCode(request)
        End Function
        
        ''' <summary>
        ''' Seven positional arguments with mixed types. sMode and v_iCycle are sent exactly as
        ''' given, with no mapping on this side.
        ''' </summary>
        Public Function GetDataByValueDateNStockCode(ByVal sMode As String, ByVal ValueDate As Date, ByVal sStockCode As String, ByVal v_iCycle As Integer, ByVal v_sUTFProcessGrpID As String, ByVal v_sFundCode As String, ByVal v_sFundCoID As String) As PelnoVik.DsProUTFFo.sp_UTFGetOrderDetailsDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataByValueDateNStockCodeRequest = New PelnoVik.RenvaNor.GetDataByValueDateNStockCodeRequest()
            inValue.sMode = sMode
            inValue.ValueDate = ValueDate
            inValue.sStockCode = sStockCode
            ' v_iCycle is an Integer, so Nothing from the caller goes out as 0, while sMode is a
            ' String and goes out as Nothing.
            inValue.v_iCycle = v_iCycle
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sFundCoID = v_sFundCoID
            Dim retVal As PelnoVik.RenvaNor.GetDataByValueDateNStockCodeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataByValueDateNStockCode(inValue)
            Return retVal.GetDataByValueDateNStockCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFCommisionChargesRate(ByVal request As PelnoVik.RenvaNor.GetUTFCommisionChargesRateRequest) As PelnoVik.RenvaNor.GetUTFCommisionChargesRateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFCommisionChargesRate
            ' Unprefixed: nine parameters against one.
            Return MyBase.Channel.GetUTFCommisionChargesRate(request)
        End Function
        
        ''' <summary>
        ''' bOvrUpfrontRate and dOvrupfrontRate are both always sent, even when the flag is False,
        ''' so the rate argument still needs a value. Amounts are Doubles.
        ''' </summary>
        Public Function GetUTFCommisionChargesRate(ByVal ValueDate As Date, ByVal sStockCode As String, ByVal sAgentCode As String, ByVal sFundCode As String, ByVal sCampaignCode As String, ByVal dGrossProceed As Double, ByVal sTrnCode As String, ByVal bOvrUpfrontRate As Boolean, ByVal dOvrupfrontRate As Double) As PelnoVik.DsProUTFFo.sp_GetCommisionChargesRateDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFCommisionChargesRateRequest = New PelnoVik.RenvaNor.GetUTFCommisionChargesRateRequest()
            inValue.ValueDate = ValueDate
            inValue.sStockCode = sStockCode
            inValue.sAgentCode = sAgentCode
            inValue.sFundCode = sFundCode
            inValue.sCampaignCode = sCampaignCode
            ' dGrossProceed is a Double and cannot hold most decimal fractions exactly; 0.1 + 0.2
            ' gives 0.30000000000000004. Amounts that must add up to the cent can be off in the
            ' last digits.
            inValue.dGrossProceed = dGrossProceed
            inValue.sTrnCode = sTrnCode
            ' dOvrupfrontRate still needs a value when the flag is False. The caller's number is
            ' sent as is, with no zeroing on this side.
            inValue.bOvrUpfrontRate = bOvrUpfrontRate
            inValue.dOvrupfrontRate = dOvrupfrontRate
            Dim retVal As PelnoVik.RenvaNor.GetUTFCommisionChargesRateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFCommisionChargesRate(inValue)
            Return retVal.GetUTFCommisionChargesRateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFSetProcessAccDate(ByVal request As PelnoVik.RenvaNor.GetUTFSetProcessAccDateRequest) As PelnoVik.RenvaNor.GetUTFSetProcessAccDateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFSetProcessAccDate
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.GetUTFSetProcessAccDate(request)
        End Function
        
        ''' <summary>
        ''' Value date comes before the business date. Both are Dates, so a swap compiles silently.
        ''' </summary>
        Public Function GetUTFSetProcessAccDate(ByVal dValueDate As Date, ByVal dBoBizDate As Date, ByVal sfundCompanyId As String) As PelnoVik.DsProUTFFo.fn_UTFSetProcessAccDateDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFSetProcessAccDateRequest = New PelnoVik.RenvaNor.GetUTFSetProcessAccDateRequest()
            inValue.dValueDate = dValueDate
            ' dBoBizDate goes out as the second Date. If Nothing is passed for either Date,
            ' Date.MinValue is sent in its place.
            inValue.dBoBizDate = dBoBizDate
            inValue.sfundCompanyId = sfundCompanyId
            Dim retVal As PelnoVik.RenvaNor.GetUTFSetProcessAccDateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFSetProcessAccDate(inValue)
            Return retVal.GetUTFSetProcessAccDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetProcessSequecebyRootScript(ByVal request As PelnoVik.RenvaNor.GetProcessSequecebyRootScriptRequest) As PelnoVik.RenvaNor.GetProcessSequecebyRootScriptResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetProcessSequecebyRootScript
            ' Interface callers reach this as GetProcessSequecebyRootScript. It is prefixed so
            ' that a call passing Nothing binds to the String overload.
            Return MyBase.Channel.GetProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Returns the process sequence table for one root script.
        ''' </summary>
        Public Function GetProcessSequecebyRootScript(ByVal v_sRootScript As String) As PelnoVik.DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetProcessSequecebyRootScriptRequest = New PelnoVik.RenvaNor.GetProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RenvaNor.GetProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetProcessSequecebyRootScript(inValue)
            ' The result can be passed to UpdateProcessSequenceCalsavo, which takes a plain
            ' DataTable; typed tables derive from DataTable.
            Return retVal.GetProcessSequecebyRootScriptResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetNonSelectedScriptByRootScript(ByVal request As PelnoVik.RenvaNor.GetNonSelectedScriptByRootScriptRequest) As PelnoVik.RenvaNor.GetNonSelectedScriptByRootScriptResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetNonSelectedScriptByRootScript
            ' Interface callers reach this as GetNonSelectedScriptByRootScript. It is prefixed for
            ' the one-argument reason.
            Return MyBase.Channel.GetNonSelectedScriptByRootScript(request)
        End Function
        
        ''' <summary>
        ''' Same table type as GetProcessSequecebyRootScript, for the same kind of key but a
        ''' different operation.
        ''' </summary>
        Public Function GetNonSelectedScriptByRootScript(ByVal v_sRootScript As String) As PelnoVik.DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetNonSelectedScriptByRootScriptRequest = New PelnoVik.RenvaNor.GetNonSelectedScriptByRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RenvaNor.GetNonSelectedScriptByRootScriptResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetNonSelectedScriptByRootScript(inValue)
            Return retVal.GetNonSelectedScriptByRootScriptResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetAllProcessSequecebyRootScript(ByVal request As PelnoVik.RenvaNor.GetAllProcessSequecebyRootScriptRequest) As PelnoVik.RenvaNor.GetAllProcessSequecebyRootScriptResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetAllProcessSequecebyRootScript
            ' Interface callers reach this as GetAllProcessSequecebyRootScript. It is prefixed for
            ' the one-argument reason.
            Return MyBase.Channel.GetAllProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Third operation on the same root-script key. All three return
        ''' BoUTFProcessSequenceCalsavoDataTable.
        ''' </summary>
        Public Function GetAllProcessSequecebyRootScript(ByVal v_sRootScript As String) As PelnoVik.DsProUTFFo.BoUTFProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetAllProcessSequecebyRootScriptRequest = New PelnoVik.RenvaNor.GetAllProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RenvaNor.GetAllProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetAllProcessSequecebyRootScript(inValue)
            Return retVal.GetAllProcessSequecebyRootScriptResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateProcessSequenceCalsavo(ByVal request As PelnoVik.RenvaNor.UpdateProcessSequenceCalsavoRequest) As PelnoVik.RenvaNor.UpdateProcessSequenceCalsavoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateProcessSequenceCalsavo
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.UpdateProcessSequenceCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Returns only a Boolean. The table and process type ID go out together in one request.
        ''' </summary>
        Public Function UpdateProcessSequenceCalsavo(ByVal v_DT As System.Data.DataTable, ByVal v_sProcessTypeID As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UpdateProcessSequenceCalsavoRequest = New PelnoVik.RenvaNor.UpdateProcessSequenceCalsavoRequest()
            inValue.v_DT = v_DT
            ' The process type ID goes in the same request as the table. A False result does not
            ' say which of the two the service objected to.
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RenvaNor.UpdateProcessSequenceCalsavoResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateProcessSequenceCalsavo(inValue)
            Return retVal.UpdateProcessSequenceCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UTFBatchProcess(ByVal request As PelnoVik.RenvaNor.UTFBatchProcessRequest) As PelnoVik.RenvaNor.UTFBatchProcessResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UTFBatchProcess
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.UTFBatchProcess(request)
        End Function
        
        ''' <summary>
        ''' Four ByRef Strings: message, error, warning and process text. All four are sent with the
        ''' request and all four are replaced from the response, so read them only after the call.
        ''' The Boolean is returned separately.
        ''' </summary>
        Public Function UTFBatchProcess(ByVal v_sUTFProcessGrpID As String, ByVal v_sScriptID As String, ByRef r_sRtnMesg As String, ByRef r_sRtnErr As String, ByRef r_sRtnWarning As String, ByRef r_sUTFProcessExp As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UTFBatchProcessRequest = New PelnoVik.RenvaNor.UTFBatchProcessRequest()
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            inValue.v_sScriptID = v_sScriptID
            ' All four ByRef Strings go out with their current contents, so text left from an
            ' earlier run is sent to the service.
            inValue.r_sRtnMesg = r_sRtnMesg
            inValue.r_sRtnErr = r_sRtnErr
            inValue.r_sRtnWarning = r_sRtnWarning
            inValue.r_sUTFProcessExp = r_sUTFProcessExp
            Dim retVal As PelnoVik.RenvaNor.UTFBatchProcessResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UTFBatchProcess(inValue)
            ' The four write-backs happen together after the reply. If the call throws, none of
            ' them runs and all four variables keep their earlier text.
            r_sRtnMesg = retVal.r_sRtnMesg
            r_sRtnErr = retVal.r_sRtnErr
            r_sRtnWarning = retVal.r_sRtnWarning
            r_sUTFProcessExp = retVal.r_sUTFProcessExp
            Return retVal.UTFBatchProcessResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetUTFProcessGrpByID(ByVal request As PelnoVik.RenvaNor.GetUTFProcessGrpByIDRequest) As PelnoVik.RenvaNor.GetUTFProcessGrpByIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFProcessGrpByID
            ' Interface callers reach this as GetUTFProcessGrpByID. It is prefixed so that a call
            ' passing Nothing binds to the String overload.
            Return MyBase.Channel.GetUTFProcessGrpByID(request)
        End Function
        
        ''' <summary>
        ''' Returns the process group table for one ID.
        ''' </summary>
        Public Function GetUTFProcessGrpByID(ByVal v_sUTFProcessGrpID As String) As PelnoVik.DsProUTFFo.BoUTFProcessGrpCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFProcessGrpByIDRequest = New PelnoVik.RenvaNor.GetUTFProcessGrpByIDRequest()
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RenvaNor.GetUTFProcessGrpByIDResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFProcessGrpByID(inValue)
            ' No member here takes BoUTFProcessGrpCalsavoDataTable back. UpdateUTFProcessGrpData
            ' takes separate scalar values instead of a table.
            Return retVal.GetUTFProcessGrpByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUTFProcessGrpData(ByVal request As PelnoVik.RenvaNor.UpdateUTFProcessGrpDataRequest) As PelnoVik.RenvaNor.UpdateUTFProcessGrpDataResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateUTFProcessGrpData
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.UpdateUTFProcessGrpData(request)
        End Function
        
        ''' <summary>
        ''' Sends the current sequence and two dates. The two Dates sit next to each other, so a
        ''' swap compiles silently. There is no result.
        ''' </summary>
        Public Sub UpdateUTFProcessGrpData(ByVal v_sUTFProcessGrpID As String, ByVal v_iCurSeq As Integer, ByVal v_dtProcessDate As Date, ByVal v_dtLstProcessDate As Date)
            Dim inValue As PelnoVik.RenvaNor.UpdateUTFProcessGrpDataRequest = New PelnoVik.RenvaNor.UpdateUTFProcessGrpDataRequest()
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            ' v_iCurSeq is an Integer, so a caller passing Nothing sends 0.
            inValue.v_iCurSeq = v_iCurSeq
            inValue.v_dtProcessDate = v_dtProcessDate
            inValue.v_dtLstProcessDate = v_dtLstProcessDate
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateUTFProcessGrpData(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStockPriceView(ByVal request As PelnoVik.RenvaNor.GetStockPriceViewRequest) As PelnoVik.RenvaNor.GetStockPriceViewResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetStockPriceView
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.GetStockPriceView(request)
        End Function
        
        ''' <summary>
        ''' Value date, then last valuation date, both Dates, then two Strings. Keep the order.
        ''' </summary>
        Public Function GetStockPriceView(ByVal v_dtValueDate As Date, ByVal v_dtLastValDate As Date, ByVal v_sStockCode As String, ByVal v_sFundHouse As String) As PelnoVik.DsProUTFFo.sp_UTFGetStockPriceDataTable
            Dim inValue As PelnoVik.RenvaNor.GetStockPriceViewRequest = New PelnoVik.RenvaNor.GetStockPriceViewRequest()
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtLastValDate = v_dtLastValDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RenvaNor.GetStockPriceViewResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetStockPriceView(inValue)
            ' No member of this class accepts sp_UTFGetStockPriceDataTable as a typed argument.
            Return retVal.GetStockPriceViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnitPricesTrnbyStockValuedate(ByVal request As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRequest) As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUnitPricesTrnbyStockValuedate
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetUnitPricesTrnbyStockValuedate(request)
        End Function
        
        ''' <summary>
        ''' Returns price rows for one stock and value date.
        ''' </summary>
        Public Function GetUnitPricesTrnbyStockValuedate(ByVal v_sStockCode As String, ByVal v_dtValueDate As Date) As PelnoVik.DsProUTFFo.BoUTFUnitPricesTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRequest = New PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtValueDate = v_dtValueDate
            Dim retVal As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUnitPricesTrnbyStockValuedate(inValue)
            ' GetUnitPricesTrnbyStockValuedateRange also returns BoUTFUnitPricesTrnDataTable. It
            ' is the type UpdateBoUTFUnitPrices accepts.
            Return retVal.GetUnitPricesTrnbyStockValuedateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateBoUTFUnitPrices(ByVal request As PelnoVik.RenvaNor.UpdateBoUTFUnitPricesRequest) As PelnoVik.RenvaNor.UpdateBoUTFUnitPricesResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateBoUTFUnitPrices
            ' Interface callers reach this as UpdateBoUTFUnitPrices. It is prefixed because the
            ' Sub partner also has one parameter.
            Return MyBase.Channel.UpdateBoUTFUnitPrices(request)
        End Function
        
        ''' <summary>
        ''' One-table update of unit prices, with no result.
        ''' </summary>
        Public Sub UpdateBoUTFUnitPrices(ByVal v_DT As PelnoVik.DsProUTFFo.BoUTFUnitPricesTrnDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateBoUTFUnitPricesRequest = New PelnoVik.RenvaNor.UpdateBoUTFUnitPricesRequest()
            ' The caller's table goes in unchanged, and its row states stay as they were after the
            ' call.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateBoUTFUnitPrices(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnitPricesTrnbyStockValuedateRange(ByVal request As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRangeRequest) As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRangeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUnitPricesTrnbyStockValuedateRange
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.GetUnitPricesTrnbyStockValuedateRange(request)
        End Function
        
        ''' <summary>
        ''' The date range is sent unchecked. The fund house String comes last.
        ''' </summary>
        Public Function GetUnitPricesTrnbyStockValuedateRange(ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundHouse As String) As PelnoVik.DsProUTFFo.BoUTFUnitPricesTrnDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRangeRequest = New PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRangeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundHouse = v_sFundHouse
            Dim retVal As PelnoVik.RenvaNor.GetUnitPricesTrnbyStockValuedateRangeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUnitPricesTrnbyStockValuedateRange(inValue)
            Return retVal.GetUnitPricesTrnbyStockValuedateRangeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PriceUpload(ByVal request As PelnoVik.RenvaNor.PriceUploadRequest) As PelnoVik.RenvaNor.PriceUploadResponse Implements PelnoVik.RenvaNor.IDrabeTixService.PriceUpload
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.PriceUpload(request)
        End Function
        
        ''' <summary>
        ''' All three arguments go in one request, dtManual included whatever sType holds. The
        ''' String result is returned as is.
        ''' </summary>
        Public Function PriceUpload(ByVal sFileLoc As String, ByVal sType As String, ByVal dtManual As System.Data.DataTable) As String
            Dim inValue As PelnoVik.RenvaNor.PriceUploadRequest = New PelnoVik.RenvaNor.PriceUploadRequest()
            ' Only the path String goes into the request. No file is opened or read on this side,
            ' so nothing here checks that the path exists.
            inValue.sFileLoc = sFileLoc
            inValue.sType = sType
            ' dtManual may be Nothing and is placed in the request as given.
            inValue.dtManual = dtManual
            Dim retVal As PelnoVik.RenvaNor.PriceUploadResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).PriceUpload(inValue)
            Return retVal.PriceUploadResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCrCnSummaryByValueDate(ByVal request As PelnoVik.RenvaNor.GetCrCnSummaryByValueDateRequest) As PelnoVik.RenvaNor.GetCrCnSummaryByValueDateResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetCrCnSummaryByValueDate
            ' Unprefixed: five parameters against one.
            Return MyBase.Channel.GetCrCnSummaryByValueDate(request)
        End Function
        
        ''' <summary>
        ''' Two Dates, then three Strings, sent in field order.
        ''' </summary>
        Public Function GetCrCnSummaryByValueDate(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sUTFUniverse As String, ByVal v_sStockCode As String, ByVal v_sUTFProcessGrpID As String) As PelnoVik.DsProUTFFo.pGetCrCnSumbyValueDateDataTable
            Dim inValue As PelnoVik.RenvaNor.GetCrCnSummaryByValueDateRequest = New PelnoVik.RenvaNor.GetCrCnSummaryByValueDateRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sUTFUniverse = v_sUTFUniverse
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sUTFProcessGrpID = v_sUTFProcessGrpID
            Dim retVal As PelnoVik.RenvaNor.GetCrCnSummaryByValueDateResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetCrCnSummaryByValueDate(inValue)
            Return retVal.GetCrCnSummaryByValueDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UploadCRCNToOP(ByVal request As PelnoVik.RenvaNor.UploadCRCNToOPRequest) As PelnoVik.RenvaNor.UploadCRCNToOPResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UploadCRCNToOP
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.UploadCRCNToOP(request)
        End Function
        
        ''' <summary>
        ''' v_sMsg is sent and then replaced by the response value, even when True is returned.
        ''' </summary>
        Public Function UploadCRCNToOP(ByVal v_DT As System.Data.DataTable, ByRef v_sMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UploadCRCNToOPRequest = New PelnoVik.RenvaNor.UploadCRCNToOPRequest()
            inValue.v_DT = v_DT
            ' The current message text goes out with the table, including anything left from an
            ' earlier call.
            inValue.v_sMsg = v_sMsg
            Dim retVal As PelnoVik.RenvaNor.UploadCRCNToOPResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UploadCRCNToOP(inValue)
            ' Replaced only once a reply arrives. It is lost if the caller passed a constant
            ' instead of a variable.
            v_sMsg = retVal.v_sMsg
            Return retVal.UploadCRCNToOPResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEditnReversalView(ByVal request As PelnoVik.RenvaNor.GetEditnReversalViewRequest) As PelnoVik.RenvaNor.GetEditnReversalViewResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetEditnReversalView
            ' Unprefixed: seven parameters against one.
            Return MyBase.Channel.GetEditnReversalView(request)
        End Function
        
        ''' <summary>
        ''' v_iMode is a raw Integer passed unchanged. Four adjacent Strings can be swapped without
        ''' a compile error.
        ''' </summary>
        Public Function GetEditnReversalView(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sAgentCode As String, ByVal v_sTrnCode As String, ByVal v_iMode As Integer) As PelnoVik.DsProUTFFo.sp_UTFGetEditnReversalViewDataTable
            Dim inValue As PelnoVik.RenvaNor.GetEditnReversalViewRequest = New PelnoVik.RenvaNor.GetEditnReversalViewRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_iMode = v_iMode
            Dim retVal As PelnoVik.RenvaNor.GetEditnReversalViewResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetEditnReversalView(inValue)
            ' sp_UTFGetEditnReversalViewDataTable derives from DataTable, so it can be passed to
            ' EditOrReverseUTFTran as its v_DT.
            Return retVal.GetEditnReversalViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EditOrReverseUTFTran(ByVal request As PelnoVik.RenvaNor.EditOrReverseUTFTranRequest) As PelnoVik.RenvaNor.EditOrReverseUTFTranResponse Implements PelnoVik.RenvaNor.IDrabeTixService.EditOrReverseUTFTran
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.EditOrReverseUTFTran(request)
        End Function
        
        ''' <summary>
        ''' VarsMesg and VarsErrMesg are both sent and both overwritten from the response. The
        ''' caller must read them after the call, whatever the Boolean result.
        ''' </summary>
        Public Function EditOrReverseUTFTran(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_iMode As Integer, ByVal v_bReturnUpFrCharge As Boolean, ByRef VarsMesg As String, ByRef VarsErrMesg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.EditOrReverseUTFTranRequest = New PelnoVik.RenvaNor.EditOrReverseUTFTranRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iMode = v_iMode
            ' v_bReturnUpFrCharge is a Boolean, so passing Nothing sends False. v_iMode likewise
            ' sends 0 for Nothing.
            inValue.v_bReturnUpFrCharge = v_bReturnUpFrCharge
            inValue.VarsMesg = VarsMesg
            inValue.VarsErrMesg = VarsErrMesg
            Dim retVal As PelnoVik.RenvaNor.EditOrReverseUTFTranResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).EditOrReverseUTFTran(inValue)
            ' Both messages are written back together after the reply. If the call throws, neither
            ' is touched.
            VarsMesg = retVal.VarsMesg
            VarsErrMesg = retVal.VarsErrMesg
            Return retVal.EditOrReverseUTFTranResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UTFDealEntry(ByVal request As PelnoVik.RenvaNor.UTFDealEntryRequest) As PelnoVik.RenvaNor.UTFDealEntryResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UTFDealEntry
            ' Unprefixed: thirty-two parameters against one.
            Return MyBase.Channel.UTFDealEntry(request)
        End Function
        
        ''' <summary>
        ''' 32 positional parameters. Fifteen Doubles follow one another from dUnit to dCommRate, so
        ''' any swap among them compiles and sends wrong amounts. The ByRef sMsg and sErrMsg sit at
        ''' positions 27 and 28, between ByVal arguments. Both are overwritten from the response.
        ''' Dates that are not wanted still send 0001-01-01.
        ''' </summary>
        Public Function UTFDealEntry(ByVal sFundCode As String, ByVal sStockCode As String, ByVal sTrnCode As String, ByVal dtTradeDate As Date, ByVal dtValueDate As Date, ByVal dtAccDate As Date, ByVal dUnit As Double, ByVal dPrice As Double, ByVal dExchgRate As Double, ByVal dGrossProceed As Double, ByVal dNetProceed As Double, ByVal dUpFrontRate As Double, ByVal dUpFrontCharge As Double, ByVal dCpgUpFrAmt As Double, ByVal dBankCharges As Double, ByVal dGSTAmount As Double, ByVal dBaseCommAmt As Double, ByVal dCpgCommAmt As Double, ByVal dCommRate As Double, ByVal sRemarks As String, ByVal sCPCode As String, ByVal dtSettleDate As Date, ByVal sThirdPartyRefId As String, ByVal sBankAccNo As String, ByVal dNetInvAmt As Double, ByVal sCpgCode As String, ByRef sMsg As String, ByRef sErrMsg As String, ByVal v_iPRSContributeType As Integer, ByVal v_sDealerKeyInBy As String, ByVal dtDealerKeyInDate As Date, ByVal sEvtDeclareID As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.UTFDealEntryRequest = New PelnoVik.RenvaNor.UTFDealEntryRequest()
            inValue.sFundCode = sFundCode
            inValue.sStockCode = sStockCode
            inValue.sTrnCode = sTrnCode
            inValue.dtTradeDate = dtTradeDate
            inValue.dtValueDate = dtValueDate
            inValue.dtAccDate = dtAccDate
            ' The amounts are Doubles, so decimal fractions are not exact; 0.1 + 0.2 gives
            ' 0.30000000000000004, and sums of these can differ in the last digits from a Decimal
            ' total.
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
            inValue.dtSettleDate = dtSettleDate
            inValue.sThirdPartyRefId = sThirdPartyRefId
            inValue.sBankAccNo = sBankAccNo
            inValue.dNetInvAmt = dNetInvAmt
            inValue.sCpgCode = sCpgCode
            ' Because the ByRef pair sits among ByVal arguments, named arguments such as
            ' sMsg:=msg, sErrMsg:=err keep later positions from shifting when a caller edits the
            ' call.
            inValue.sMsg = sMsg
            inValue.sErrMsg = sErrMsg
            inValue.v_iPRSContributeType = v_iPRSContributeType
            inValue.v_sDealerKeyInBy = v_sDealerKeyInBy
            ' dtDealerKeyInDate, like the other Dates, sends Date.MinValue when the caller passes
            ' Nothing.
            inValue.dtDealerKeyInDate = dtDealerKeyInDate
            inValue.sEvtDeclareID = sEvtDeclareID
            Dim retVal As PelnoVik.RenvaNor.UTFDealEntryResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UTFDealEntry(inValue)
            ' Both messages are replaced only after the reply. An exception leaves them as the
            ' caller set them.
            sMsg = retVal.sMsg
            sErrMsg = retVal.sErrMsg
            Return retVal.UTFDealEntryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataAfterCorpEvt(ByVal request As PelnoVik.RenvaNor.GetDataAfterCorpEvtRequest) As PelnoVik.RenvaNor.GetDataAfterCorpEvtResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetDataAfterCorpEvt
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.GetDataAfterCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Ratio and decimal places are Decimals, while basis and rounding method are raw Integers
        ''' passed unchanged.
        ''' </summary>
        Public Function GetDataAfterCorpEvt(ByVal v_iBasis As Integer, ByVal v_dRatio As Decimal, ByVal v_dtDate As Date, ByVal v_sStockCode As String, ByVal v_iRoundingMethod As Integer, ByVal v_dDecimalPlaces As Decimal) As PelnoVik.DsProUTFFo.sp_GetDataAfterUTFCorpEventDataTable
            Dim inValue As PelnoVik.RenvaNor.GetDataAfterCorpEvtRequest = New PelnoVik.RenvaNor.GetDataAfterCorpEvtRequest()
            inValue.v_iBasis = v_iBasis
            inValue.v_dRatio = v_dRatio
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iRoundingMethod = v_iRoundingMethod
            ' v_dDecimalPlaces is a Decimal, so a fractional value such as 2.5 goes out as 2.5;
            ' nothing here rounds it to a whole count.
            inValue.v_dDecimalPlaces = v_dDecimalPlaces
            Dim retVal As PelnoVik.RenvaNor.GetDataAfterCorpEvtResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetDataAfterCorpEvt(inValue)
            Return retVal.GetDataAfterCorpEvtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCurUTFCorpList(ByVal request As PelnoVik.RenvaNor.GetCurUTFCorpListRequest) As PelnoVik.RenvaNor.GetCurUTFCorpListResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetCurUTFCorpList
            ' Unprefixed: three parameters against one.
            Return MyBase.Channel.GetCurUTFCorpList(request)
        End Function
        
        ''' <summary>
        ''' v_bMstHolding is sent as given alongside the history date and stock code.
        ''' </summary>
        Public Function GetCurUTFCorpList(ByVal v_bMstHolding As Boolean, ByVal v_dtHistoryDate As Date, ByVal v_sStockCode As String) As PelnoVik.DsProUTFFo.pLorvoVexPositionMstHstSelectUTFCurCorpDataTable
            Dim inValue As PelnoVik.RenvaNor.GetCurUTFCorpListRequest = New PelnoVik.RenvaNor.GetCurUTFCorpListRequest()
            ' v_bMstHolding is a Boolean, so passing Nothing sends False.
            inValue.v_bMstHolding = v_bMstHolding
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As PelnoVik.RenvaNor.GetCurUTFCorpListResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetCurUTFCorpList(inValue)
            Return retVal.GetCurUTFCorpListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateSatusByUTFEvtID(ByVal request As PelnoVik.RenvaNor.UpdateSatusByUTFEvtIDRequest) As PelnoVik.RenvaNor.UpdateSatusByUTFEvtIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateSatusByUTFEvtID
            ' Interface callers reach this as UpdateSatusByUTFEvtID. It is prefixed so that a call
            ' passing Nothing binds to the String overload.
            Return MyBase.Channel.UpdateSatusByUTFEvtID(request)
        End Function
        
        ''' <summary>
        ''' All event IDs travel in one String. Any separator format is left to the caller and the
        ''' service, and nothing is split or checked here.
        ''' </summary>
        Public Sub UpdateSatusByUTFEvtID(ByVal sSelCorpEvtList As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateSatusByUTFEvtIDRequest = New PelnoVik.RenvaNor.UpdateSatusByUTFEvtIDRequest()
            ' The whole list goes out as one String value, so its length is limited only by the
            ' binding's message size and reader quotas.
            inValue.sSelCorpEvtList = sSelCorpEvtList
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateSatusByUTFEvtID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateUTFCorpEvt(ByVal request As PelnoVik.RenvaNor.UpdateUTFCorpEvtRequest) As PelnoVik.RenvaNor.UpdateUTFCorpEvtResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateUTFCorpEvt
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.UpdateUTFCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Returns a String from the response. v_bNewRecFlag is sent as given.
        ''' </summary>
        Public Function UpdateUTFCorpEvt(ByVal v_DTUTFCorpEvt As PelnoVik.DsProUTFFo.aaUTFCorporateEventDataTable, ByVal v_bNewRecFlag As Boolean) As String
            Dim inValue As PelnoVik.RenvaNor.UpdateUTFCorpEvtRequest = New PelnoVik.RenvaNor.UpdateUTFCorpEvtRequest()
            inValue.v_DTUTFCorpEvt = v_DTUTFCorpEvt
            ' v_bNewRecFlag is a Boolean, so passing Nothing sends False.
            inValue.v_bNewRecFlag = v_bNewRecFlag
            Dim retVal As PelnoVik.RenvaNor.UpdateUTFCorpEvtResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateUTFCorpEvt(inValue)
            ' The String result is passed through and may be Nothing.
            Return retVal.UpdateUTFCorpEvtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFMatchingData(ByVal request As PelnoVik.RenvaNor.GetUTFMatchingDataRequest) As PelnoVik.RenvaNor.GetUTFMatchingDataResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFMatchingData
            ' Unprefixed: eleven parameters against one.
            Return MyBase.Channel.GetUTFMatchingData(request)
        End Function
        
        ''' <summary>
        ''' Eleven positional arguments. v_dTrnPrice is always sent, even when v_bOvrPrice is False.
        ''' </summary>
        Public Function GetUTFMatchingData(ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sTranType As String, ByVal v_sAccType As String, ByVal v_sEventID As String, ByVal v_bOvrPrice As Boolean, ByVal v_dTrnPrice As Double, ByVal v_sCPCode As String, ByVal v_sTrnCode As String, ByVal v_sOrderID As String) As PelnoVik.DsProUTFFo.spUTFMatchingProcessDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFMatchingDataRequest = New PelnoVik.RenvaNor.GetUTFMatchingDataRequest()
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
            Dim retVal As PelnoVik.RenvaNor.GetUTFMatchingDataResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFMatchingData(inValue)
            ' SaveUTFMatchingTrn accepts spUTFMatchingProcessDataTable, so these rows can be
            ' edited and saved there.
            Return retVal.GetUTFMatchingDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFMatchingRetailData(ByVal request As PelnoVik.RenvaNor.GetUTFMatchingRetailDataRequest) As PelnoVik.RenvaNor.GetUTFMatchingRetailDataResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFMatchingRetailData
            ' Unprefixed: nineteen parameters against one.
            Return MyBase.Channel.GetUTFMatchingRetailData(request)
        End Function
        
        ''' <summary>
        ''' Same leading eleven arguments as GetUTFMatchingData, followed by eight Doubles in a row.
        ''' Those eight amounts are easy to misorder without a compile error.
        ''' </summary>
        Public Function GetUTFMatchingRetailData(ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtValueDate As Date, ByVal v_sTranType As String, ByVal v_sAccType As String, ByVal v_sEventID As String, ByVal v_bOvrPrice As Boolean, ByVal v_dTrnPrice As Double, ByVal v_sCPCode As String, ByVal v_sTrnCode As String, ByVal v_sOrderID As String, ByVal v_dFHUnit As Double, ByVal v_dFHGrossProceed As Double, ByVal v_dFHUpFrCharge As Double, ByVal v_dFHServiceFee As Double, ByVal v_dFHOtherFee As Double, ByVal v_dFHNetInvAmt As Double, ByVal v_dFHPrice As Double, ByVal v_dFHGSTAmt As Double) As PelnoVik.DsProUTFFo.spUTFMatchingProcessRetailDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFMatchingRetailDataRequest = New PelnoVik.RenvaNor.GetUTFMatchingRetailDataRequest()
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
            inValue.v_dFHUnit = v_dFHUnit
            inValue.v_dFHGrossProceed = v_dFHGrossProceed
            inValue.v_dFHUpFrCharge = v_dFHUpFrCharge
            inValue.v_dFHServiceFee = v_dFHServiceFee
            inValue.v_dFHOtherFee = v_dFHOtherFee
            inValue.v_dFHNetInvAmt = v_dFHNetInvAmt
            inValue.v_dFHPrice = v_dFHPrice
            inValue.v_dFHGSTAmt = v_dFHGSTAmt
            Dim retVal As PelnoVik.RenvaNor.GetUTFMatchingRetailDataResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFMatchingRetailData(inValue)
            ' SaveUTFMatchingRetailTrn accepts spUTFMatchingProcessRetailDataTable, which pairs
            ' this lookup with that save.
            Return retVal.GetUTFMatchingRetailDataResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFMatchingDataEdit(ByVal request As PelnoVik.RenvaNor.GetUTFMatchingDataEditRequest) As PelnoVik.RenvaNor.GetUTFMatchingDataEditResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFMatchingDataEdit
            ' Unprefixed: seven parameters against one.
            Return MyBase.Channel.GetUTFMatchingDataEdit(request)
        End Function
        
        ''' <summary>
        ''' v_EPFFlag and v_PRSFlag are Integers sent unchanged, next to each other, so a swap
        ''' compiles silently.
        ''' </summary>
        Public Function GetUTFMatchingDataEdit(ByVal v_sTrnCode As String, ByVal v_dtTradeDate As Date, ByVal v_sCPCode As String, ByVal v_sStockCode As String, ByVal v_EPFFlag As Integer, ByVal v_PRSFlag As Integer, ByVal v_sOrderID As String) As PelnoVik.DsProUTFFo.spUTFMatchingProcessEditDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFMatchingDataEditRequest = New PelnoVik.RenvaNor.GetUTFMatchingDataEditRequest()
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sCPCode = v_sCPCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_EPFFlag = v_EPFFlag
            inValue.v_PRSFlag = v_PRSFlag
            inValue.v_sOrderID = v_sOrderID
            Dim retVal As PelnoVik.RenvaNor.GetUTFMatchingDataEditResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFMatchingDataEdit(inValue)
            ' SaveUTFMatchingTrnEdit accepts spUTFMatchingProcessEditDataTable.
            Return retVal.GetUTFMatchingDataEditResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFMatchingTrn(ByVal request As PelnoVik.RenvaNor.SaveUTFMatchingTrnRequest) As PelnoVik.RenvaNor.SaveUTFMatchingTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFMatchingTrn
            ' Unprefixed: five parameters against one.
            Return MyBase.Channel.SaveUTFMatchingTrn(request)
        End Function
        
        ''' <summary>
        ''' The three summary values are always sent, even when v_bSum is False, so the Dates still
        ''' need some value. Only a Boolean comes back.
        ''' </summary>
        Public Function SaveUTFMatchingTrn(ByVal v_DT As PelnoVik.DsProUTFFo.spUTFMatchingProcessDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFMatchingTrnRequest = New PelnoVik.RenvaNor.SaveUTFMatchingTrnRequest()
            ' The typed table goes in unchanged, and no AcceptChanges follows, so row states stay
            ' as they were.
            inValue.v_DT = v_DT
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            Dim retVal As PelnoVik.RenvaNor.SaveUTFMatchingTrnResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFMatchingTrn(inValue)
            Return retVal.SaveUTFMatchingTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFMatchingRetailTrn(ByVal request As PelnoVik.RenvaNor.SaveUTFMatchingRetailTrnRequest) As PelnoVik.RenvaNor.SaveUTFMatchingRetailTrnResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFMatchingRetailTrn
            ' Unprefixed: six parameters against one.
            Return MyBase.Channel.SaveUTFMatchingRetailTrn(request)
        End Function
        
        ''' <summary>
        ''' Same summary rule as SaveUTFMatchingTrn. r_sErrMsg is additionally replaced from the
        ''' response.
        ''' </summary>
        Public Function SaveUTFMatchingRetailTrn(ByVal v_DT As PelnoVik.DsProUTFFo.spUTFMatchingProcessRetailDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String, ByRef r_sErrMsg As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFMatchingRetailTrnRequest = New PelnoVik.RenvaNor.SaveUTFMatchingRetailTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            inValue.r_sErrMsg = r_sErrMsg
            Dim retVal As PelnoVik.RenvaNor.SaveUTFMatchingRetailTrnResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFMatchingRetailTrn(inValue)
            ' Replaced only after the reply. An exception leaves r_sErrMsg as the caller set it.
            r_sErrMsg = retVal.r_sErrMsg
            Return retVal.SaveUTFMatchingRetailTrnResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveUTFMatchingTrnEdit(ByVal request As PelnoVik.RenvaNor.SaveUTFMatchingTrnEditRequest) As PelnoVik.RenvaNor.SaveUTFMatchingTrnEditResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SaveUTFMatchingTrnEdit
            ' Unprefixed: five parameters against one.
            Return MyBase.Channel.SaveUTFMatchingTrnEdit(request)
        End Function
        
        ''' <summary>
        ''' Same summary rule as SaveUTFMatchingTrn, for the edit table type.
        ''' </summary>
        Public Function SaveUTFMatchingTrnEdit(ByVal v_DT As PelnoVik.DsProUTFFo.spUTFMatchingProcessEditDataTable, ByVal v_bSum As Boolean, ByVal v_dtSumValueDate As Date, ByVal v_dtSumSettleDate As Date, ByVal v_sSumSettleGroup As String) As Boolean
            Dim inValue As PelnoVik.RenvaNor.SaveUTFMatchingTrnEditRequest = New PelnoVik.RenvaNor.SaveUTFMatchingTrnEditRequest()
            inValue.v_DT = v_DT
            inValue.v_bSum = v_bSum
            inValue.v_dtSumValueDate = v_dtSumValueDate
            inValue.v_dtSumSettleDate = v_dtSumSettleDate
            inValue.v_sSumSettleGroup = v_sSumSettleGroup
            Dim retVal As PelnoVik.RenvaNor.SaveUTFMatchingTrnEditResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SaveUTFMatchingTrnEdit(inValue)
            Return retVal.SaveUTFMatchingTrnEditResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TransferUTFCorpEvt(ByVal request As PelnoVik.RenvaNor.TransferUTFCorpEvtRequest) As PelnoVik.RenvaNor.TransferUTFCorpEvtResponse Implements PelnoVik.RenvaNor.IDrabeTixService.TransferUTFCorpEvt
            ' Unprefixed: twelve parameters against one.
            Return MyBase.Channel.TransferUTFCorpEvt(request)
        End Function
        
        ''' <summary>
        ''' Returns an Integer, not a Boolean. s_ErrMsg is replaced from the response. Three Dates
        ''' in a row (trade, accounting, settlement) can be swapped silently. v_dRation and v_dPrice
        ''' are Decimals.
        ''' </summary>
        Public Function TransferUTFCorpEvt(ByVal dtGridView As System.Data.DataTable, ByVal v_sTrnCode As String, ByVal v_sStockCode As String, ByVal v_dtTradeDate As Date, ByVal v_dtAccDate As Date, ByVal v_dtSettlementDate As Date, ByVal v_sRemarks As String, ByVal v_iTBasis As Integer, ByVal v_sEvtID As String, ByVal v_dRation As Decimal, ByVal v_dPrice As Decimal, ByRef s_ErrMsg As String) As Integer
            Dim inValue As PelnoVik.RenvaNor.TransferUTFCorpEvtRequest = New PelnoVik.RenvaNor.TransferUTFCorpEvtRequest()
            inValue.dtGridView = dtGridView
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtSettlementDate = v_dtSettlementDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_iTBasis = v_iTBasis
            inValue.v_sEvtID = v_sEvtID
            ' v_dRation and v_dPrice are Decimals, so they are sent with no binary rounding. A
            ' ratio such as 0.1 stays exactly 0.1.
            inValue.v_dRation = v_dRation
            inValue.v_dPrice = v_dPrice
            inValue.s_ErrMsg = s_ErrMsg
            Dim retVal As PelnoVik.RenvaNor.TransferUTFCorpEvtResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).TransferUTFCorpEvt(inValue)
            ' The message is written back before the Integer is returned, and only when a reply
            ' arrives.
            s_ErrMsg = retVal.s_ErrMsg
            Return retVal.TransferUTFCorpEvtResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUTFEvtDeclareTrnListNStatus(ByVal request As PelnoVik.RenvaNor.GetUTFEvtDeclareTrnListNStatusRequest) As PelnoVik.RenvaNor.GetUTFEvtDeclareTrnListNStatusResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetUTFEvtDeclareTrnListNStatus
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetUTFEvtDeclareTrnListNStatus(request)
        End Function
        
        ''' <summary>
        ''' Execution date and cycle are sent unchanged.
        ''' </summary>
        Public Function GetUTFEvtDeclareTrnListNStatus(ByVal v_dtExeDate As Date, ByVal v_iCycle As Integer) As PelnoVik.DsProUTFFo.paaUTFCorporateEventSelectStatusDataTable
            Dim inValue As PelnoVik.RenvaNor.GetUTFEvtDeclareTrnListNStatusRequest = New PelnoVik.RenvaNor.GetUTFEvtDeclareTrnListNStatusRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_iCycle = v_iCycle
            Dim retVal As PelnoVik.RenvaNor.GetUTFEvtDeclareTrnListNStatusResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetUTFEvtDeclareTrnListNStatus(inValue)
            ' No member of this class accepts paaUTFCorporateEventSelectStatusDataTable as a typed
            ' argument.
            Return retVal.GetUTFEvtDeclareTrnListNStatusResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettleCurrByDeclareID(ByVal request As PelnoVik.RenvaNor.UpdateSettleCurrByDeclareIDRequest) As PelnoVik.RenvaNor.UpdateSettleCurrByDeclareIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateSettleCurrByDeclareID
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.UpdateSettleCurrByDeclareID(request)
        End Function
        
        ''' <summary>
        ''' Event ID first, then settlement currency. Both are Strings.
        ''' </summary>
        Public Sub UpdateSettleCurrByDeclareID(ByVal v_sEvtID As String, ByVal v_sSettleCurr As String)
            Dim inValue As PelnoVik.RenvaNor.UpdateSettleCurrByDeclareIDRequest = New PelnoVik.RenvaNor.UpdateSettleCurrByDeclareIDRequest()
            inValue.v_sEvtID = v_sEvtID
            inValue.v_sSettleCurr = v_sSettleCurr
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateSettleCurrByDeclareID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenerateUTFCorpEvent(ByVal request As PelnoVik.RenvaNor.GenerateUTFCorpEventRequest) As PelnoVik.RenvaNor.GenerateUTFCorpEventResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GenerateUTFCorpEvent
            ' Unprefixed: four parameters against one.
            Return MyBase.Channel.GenerateUTFCorpEvent(request)
        End Function
        
        ''' <summary>
        ''' All event IDs go in the single String v_sEvtDecList. r_sMesg is replaced after the call.
        ''' </summary>
        Public Sub GenerateUTFCorpEvent(ByVal v_dtExeDate As Date, ByVal v_sEvtDecList As String, ByVal v_iCycle As Integer, ByRef r_sMesg As String)
            Dim inValue As PelnoVik.RenvaNor.GenerateUTFCorpEventRequest = New PelnoVik.RenvaNor.GenerateUTFCorpEventRequest()
            inValue.v_dtExeDate = v_dtExeDate
            inValue.v_sEvtDecList = v_sEvtDecList
            inValue.v_iCycle = v_iCycle
            inValue.r_sMesg = r_sMesg
            Dim retVal As PelnoVik.RenvaNor.GenerateUTFCorpEventResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GenerateUTFCorpEvent(inValue)
            ' Replaced only after a reply. A constant passed for r_sMesg loses the message.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_DeleteByDeclareID(ByVal request As PelnoVik.RenvaNor.DeleteByDeclareIDRequest) As PelnoVik.RenvaNor.DeleteByDeclareIDResponse Implements PelnoVik.RenvaNor.IDrabeTixService.DeleteByDeclareID
            ' Interface callers reach this as DeleteByDeclareID. It is prefixed so that
            ' DeleteByDeclareID(Nothing) binds to the String overload.
            Return MyBase.Channel.DeleteByDeclareID(request)
        End Function
        
        ''' <summary>
        ''' Deletes by event ID. There is no result to show whether anything matched.
        ''' </summary>
        Public Sub DeleteByDeclareID(ByVal v_sEvtID As String)
            Dim inValue As PelnoVik.RenvaNor.DeleteByDeclareIDRequest = New PelnoVik.RenvaNor.DeleteByDeclareIDRequest()
            inValue.v_sEvtID = v_sEvtID
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).DeleteByDeclareID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal request As PelnoVik.RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest) As PelnoVik.RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetaaUTFAttributeCodeCalsavoByAttributeCode
            ' Interface callers reach this as GetaaUTFAttributeCodeCalsavoByAttributeCode. It is
            ' prefixed for the one-argument reason.
            Return MyBase.Channel.GetaaUTFAttributeCodeCalsavoByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the attribute code table for one code.
        ''' </summary>
        Public Function GetaaUTFAttributeCodeCalsavoByAttributeCode(ByVal v_sAttributeCode As String) As PelnoVik.DsProUTFFo.aaUTFAttributeCodeCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest = New PelnoVik.RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As PelnoVik.RenvaNor.GetaaUTFAttributeCodeCalsavoByAttributeCodeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetaaUTFAttributeCodeCalsavoByAttributeCode(inValue)
            Return retVal.GetaaUTFAttributeCodeCalsavoByAttributeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal request As PelnoVik.RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest) As PelnoVik.RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse Implements PelnoVik.RenvaNor.IDrabeTixService.GetaaUTFAttributeCalsavoByAttributeCodeNAttribute
            ' Unprefixed: two parameters against one.
            Return MyBase.Channel.GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Code first, then attribute. Both are Strings.
        ''' </summary>
        Public Function GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As PelnoVik.DsProUTFFo.aaUTFAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest = New PelnoVik.RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As PelnoVik.RenvaNor.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).GetaaUTFAttributeCalsavoByAttributeCodeNAttribute(inValue)
            ' UpdateaaUTFAttributeCalsavo accepts aaUTFAttributeCalsavoDataTable, so this result
            ' can be edited and sent back there.
            Return retVal.GetaaUTFAttributeCalsavoByAttributeCodeNAttributeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RenvaNor_IDrabeTixService_UpdateaaUTFAttributeCalsavo(ByVal request As PelnoVik.RenvaNor.UpdateaaUTFAttributeCalsavoRequest) As PelnoVik.RenvaNor.UpdateaaUTFAttributeCalsavoResponse Implements PelnoVik.RenvaNor.IDrabeTixService.UpdateaaUTFAttributeCalsavo
            ' Interface callers reach this as UpdateaaUTFAttributeCalsavo. It is prefixed because
            ' the Sub partner also has one parameter.
            Return MyBase.Channel.UpdateaaUTFAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' One-table update of attributes, with no result.
        ''' </summary>
        Public Sub UpdateaaUTFAttributeCalsavo(ByVal v_DT As PelnoVik.DsProUTFFo.aaUTFAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RenvaNor.UpdateaaUTFAttributeCalsavoRequest = New PelnoVik.RenvaNor.UpdateaaUTFAttributeCalsavoRequest()
            ' The caller's table goes in as it is, and its row states are left unchanged.
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RenvaNor.IDrabeTixService).UpdateaaUTFAttributeCalsavo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SimulateIncomeDistribution(ByVal request As PelnoVik.RenvaNor.SimulateIncomeDistributionRequest) As PelnoVik.RenvaNor.SimulateIncomeDistributionResponse Implements PelnoVik.RenvaNor.IDrabeTixService.SimulateIncomeDistribution
            ' Unprefixed: eighteen parameters against one.
            Return MyBase.Channel.SimulateIncomeDistribution(request)
        End Function
        
        ''' <summary>
        ''' Eighteen positional arguments. Ten Decimals run from v_dGrossDistPerUnit to dWTHUnit,
        ''' with only v_sStatus between them, and a swap compiles silently. All values are sent as
        ''' given.
        ''' </summary>
        Public Function SimulateIncomeDistribution(ByVal v_sEventID As String, ByVal v_sStockCode As String, ByVal v_dtEntitlementDate As Date, ByVal v_dtReinvestDate As Date, ByVal v_dGrossDistPerUnit As Decimal, ByVal v_dTotalUnits As Decimal, ByVal v_dNewUnitPrice As Decimal, ByVal v_sStatus As String, ByVal dTotDE As Decimal, ByVal dTotTaxableInc As Decimal, ByVal dTotLocTax As Decimal, ByVal dTotForTax As Decimal, ByVal dTotNonAllowExp As Decimal, ByVal dTotNonTaxableInc As Decimal, ByVal dDistWTHTaxRate As Decimal, ByVal dWTHUnit As Decimal, ByVal v_CashEPF As String, ByVal v_CompanyID As String) As PelnoVik.DsProUTFFo.spSimulateIncomeDistributionDataTable
            Dim inValue As PelnoVik.RenvaNor.SimulateIncomeDistributionRequest = New PelnoVik.RenvaNor.SimulateIncomeDistributionRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtEntitlementDate = v_dtEntitlementDate
            inValue.v_dtReinvestDate = v_dtReinvestDate
            ' The per-unit and total figures are Decimals and are sent exactly, with no rounding
            ' on this side.
            inValue.v_dGrossDistPerUnit = v_dGrossDistPerUnit
            inValue.v_dTotalUnits = v_dTotalUnits
            inValue.v_dNewUnitPrice = v_dNewUnitPrice
            inValue.v_sStatus = v_sStatus
            inValue.dTotDE = dTotDE
            inValue.dTotTaxableInc = dTotTaxableInc
            inValue.dTotLocTax = dTotLocTax
            inValue.dTotForTax = dTotForTax
            inValue.dTotNonAllowExp = dTotNonAllowExp
            inValue.dTotNonTaxableInc = dTotNonTaxableInc
            inValue.dDistWTHTaxRate = dDistWTHTaxRate
            inValue.dWTHUnit = dWTHUnit
            inValue.v_CashEPF = v_CashEPF
            inValue.v_CompanyID = v_CompanyID
            Dim retVal As PelnoVik.RenvaNor.SimulateIncomeDistributionResponse = CType(Me,PelnoVik.RenvaNor.IDrabeTixService).SimulateIncomeDistribution(inValue)
            ' No member of this class accepts spSimulateIncomeDistributionDataTable.
            Return retVal.SimulateIncomeDistributionResult
        End Function
    End Class
End Namespace
