' Wraps the ISDFCPService contract so callers can pass plain values and typed DataTables instead
' of building request and response message objects. Each operation comes as a pair. One member
' implements the interface by handing the message object straight to the channel that ClientBase
' holds. The other is a public wrapper that builds that message, copies its arguments into fields,
' calls the first member through an ISDFCPService cast, and returns the single result field; the
' Sub wrappers discard the response instead. The class has no fields, so the only state is the
' channel and endpoint chosen by the constructor, and every call on an instance goes through them.
' Many lookups return the same table type that a matching Update wrapper accepts, so a fetched
' table can be edited and sent back.
Option Strict On
Option Explicit On

Namespace RS_QUAMEFEN
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, so
    ''' stepping into a wrapper lands at the caller's next line. ClientBase owns the channel. After
    ''' a call fails with a communication error the instance is Faulted, and Close, which Dispose
    ''' calls, then throws. A faulted instance is therefore aborted and replaced rather than reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class QUAMEFENServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_QUAMEFEN.ISDFCPService)
        Implements PelnoVik.RS_QUAMEFEN.ISDFCPService
        
        ''' <summary>
        ''' Takes the endpoint from the application configuration whose contract is ISDFCPService.
        ''' ClientBase throws InvalidOperationException if the configuration has no such endpoint or
        ''' more than one. Once a second endpoint for the contract exists, use the named-endpoint
        ''' overloads.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element whose name attribute equals endpointConfigurationName. A
        ''' name missing from the configuration makes the constructor throw, before any call is
        ''' attempted.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named endpoint but replaces its address with
        ''' remoteAddress. The string has to parse as an absolute URI, otherwise construction fails
        ''' before the channel exists.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but takes a ready EndpointAddress. That object can carry an
        ''' identity or headers that a bare URI string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading any configuration. The binding and address passed here
        ''' are all it knows about the endpoint, so they have to agree with what the service
        ''' exposes.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request message to the channel proxy unchanged. ClientBase opens the channel
        ''' on the first call if it is not already open. Transport errors and service faults reach
        ''' the caller as exceptions, with no retry or translation here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAccountHist(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAccountHistRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAccountHistResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAccountHist
            Return MyBase.Channel.GetAgentAccountHist(request)
        End Function
        
        ''' <summary>
        ''' Fills the three request fields from the arguments and returns the response's result
        ''' table. Neither date is checked or ordered here, so both close dates reach the service
        ''' exactly as passed.
        ''' </summary>
        Public Function GetAgentAccountHist(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date, ByVal qAgentCode As String) As DsProAgyBo.v_AgentAccountHstDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAccountHistRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAccountHistRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.qAgentCode = qAgentCode
            ' The cast to ISDFCPService makes the call land on the interface implementation rather
            ' than on whichever overload matches by argument type. Where that implementation
            ' carries a different name, such as RS_QUAMEFEN_ISDFCPService_GetAgentTransactionDetails,
            ' the cast is the only way to reach it from inside the class. Every wrapper below uses
            ' the same route.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAccountHistResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAccountHist(inValue)
            ' If the response carries no result table, Nothing comes back, and callers reading
            ' Rows directly would fail.
            Return retVal.GetAgentAccountHistResult
        End Function
        
        ''' <summary>
        ''' Forwards the override-history request message to the channel as is; any fault surfaces
        ''' to the caller unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentOverrideHist(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentOverrideHistRequest) As PelnoVik.RS_QUAMEFEN.GetAgentOverrideHistResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentOverrideHist
            Return MyBase.Channel.GetAgentOverrideHist(request)
        End Function
        
        ''' <summary>
        ''' The second parameter is spelt v_dtCloseDAte to match the request field it fills. The
        ''' returned _AgentOverrideHistory table type is the one GetAgentCommission also returns and
        ''' the one UpdateAgentOvrHistory takes back.
        ''' </summary>
        Public Function GetAgentOverrideHist(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date, ByVal qAgentCode As String) As DsProAgyBo._AgentOverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentOverrideHistRequest = New PelnoVik.RS_QUAMEFEN.GetAgentOverrideHistRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            inValue.qAgentCode = qAgentCode
            ' Goes through the interface cast like every other wrapper, so the message overload
            ' just above does the actual channel call.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentOverrideHistResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentOverrideHist(inValue)
            Return retVal.GetAgentOverrideHistResult
        End Function
        
        ''' <summary>
        ''' Sends the trailer-history request message straight to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentTrailereHst(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentTrailereHstRequest) As PelnoVik.RS_QUAMEFEN.GetAgentTrailereHstResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentTrailereHst
            Return MyBase.Channel.GetAgentTrailereHst(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four arguments, in the same order, as the wrap-fee, management-fee and
        ''' lodgement wrappers. All four return the same sp_GetAgentListing_OverrideHistory table
        ''' type, so their results can be handled by the same consumer code.
        ''' </summary>
        Public Function GetAgentTrailereHst(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String) As DsProAgyBo.sp_GetAgentListing_OverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentTrailereHstRequest = New PelnoVik.RS_QUAMEFEN.GetAgentTrailereHstRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            inValue.qAgentCode = qAgentCode
            ' qCommAssetClass is the fourth filter that the three-argument history lookups lack.
            ' Nothing here fills it in when the caller passes Nothing.
            inValue.qCommAssetClass = qCommAssetClass
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentTrailereHstResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentTrailereHst(inValue)
            Return retVal.GetAgentTrailereHstResult
        End Function
        
        ''' <summary>
        ''' Forwards the transaction request message to the channel; the response object comes back
        ''' untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentTransaction(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentTransactionRequest) As PelnoVik.RS_QUAMEFEN.GetAgentTransactionResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentTransaction
            Return MyBase.Channel.GetAgentTransaction(request)
        End Function
        
        ''' <summary>
        ''' Returns transactions as an AgentTransbyCloseDate table. The request carries the same two
        ''' close dates and agent code as the account-history lookup.
        ''' </summary>
        Public Function GetAgentTransaction(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDate As Date, ByVal qAgentCode As String) As DsProAgyBo.AgentTransbyCloseDateDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentTransactionRequest = New PelnoVik.RS_QUAMEFEN.GetAgentTransactionRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.qAgentCode = qAgentCode
            ' The response's GetAgentTransactionResult field is the only part handed back; the
            ' rest of the response object is dropped.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentTransactionResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentTransaction(inValue)
            Return retVal.GetAgentTransactionResult
        End Function
        
        ''' <summary>
        ''' Forwards the wrap-fee request to the channel without inspecting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentWrapFee(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentWrapFeeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentWrapFeeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentWrapFee
            Return MyBase.Channel.GetAgentWrapFee(request)
        End Function
        
        ''' <summary>
        ''' Shares its parameter list and result table type with GetAgentTrailereHst, so a caller
        ''' can switch between the two calls without changing how it reads the rows.
        ''' </summary>
        Public Function GetAgentWrapFee(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String) As DsProAgyBo.sp_GetAgentListing_OverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentWrapFeeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentWrapFeeRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            inValue.qAgentCode = qAgentCode
            inValue.qCommAssetClass = qCommAssetClass
            ' The request is built fresh on each call, so nothing from an earlier wrap-fee call
            ' carries over.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentWrapFeeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentWrapFee(inValue)
            Return retVal.GetAgentWrapFeeResult
        End Function
        
        ''' <summary>
        ''' Hands the management-fee request message to the channel proxy unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentManagementFee(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentManagementFeeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentManagementFeeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentManagementFee
            Return MyBase.Channel.GetAgentManagementFee(request)
        End Function
        
        ''' <summary>
        ''' Builds the management-fee request from the two close dates, agent code and asset class,
        ''' then unwraps the result table. The result type matches the wrap-fee and trailer lookups.
        ''' </summary>
        Public Function GetAgentManagementFee(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String) As DsProAgyBo.sp_GetAgentListing_OverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentManagementFeeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentManagementFeeRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            inValue.qAgentCode = qAgentCode
            inValue.qCommAssetClass = qCommAssetClass
            ' Any exception from the channel propagates before the result line runs, so the caller
            ' never receives a partial table.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentManagementFeeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentManagementFee(inValue)
            Return retVal.GetAgentManagementFeeResult
        End Function
        
        ''' <summary>
        ''' Forwards the lodgement request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLodgement(ByVal request As PelnoVik.RS_QUAMEFEN.GetLodgementRequest) As PelnoVik.RS_QUAMEFEN.GetLodgementResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetLodgement
            Return MyBase.Channel.GetLodgement(request)
        End Function
        
        ''' <summary>
        ''' Fourth member of the group with identical arguments and result type. Only the request
        ''' and response message types differ from the wrap-fee and management-fee wrappers.
        ''' </summary>
        Public Function GetLodgement(ByVal v_dtLstCloseDate As Date, ByVal v_dtCloseDAte As Date, ByVal qAgentCode As String, ByVal qCommAssetClass As String) As DsProAgyBo.sp_GetAgentListing_OverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetLodgementRequest = New PelnoVik.RS_QUAMEFEN.GetLodgementRequest()
            inValue.v_dtLstCloseDate = v_dtLstCloseDate
            inValue.v_dtCloseDAte = v_dtCloseDAte
            inValue.qAgentCode = qAgentCode
            inValue.qCommAssetClass = qCommAssetClass
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetLodgementResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetLodgement(inValue)
            Return retVal.GetLodgementResult
        End Function
        
        ''' <summary>
        ''' Implements GetAgentTransactionDetails under a different name. Code holding an
        ''' QUAMEFENServiceClient reference sees only the String overload below, while code holding an
        ''' ISDFCPService reference sees this member under the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentTransactionDetails(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsRequest) As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentTransactionDetails
            ' Holds no logic of its own; the request built by the String overload below arrives
            ' here via the interface cast.
            Return MyBase.Channel.GetAgentTransactionDetails(request)
        End Function
        
        ''' <summary>
        ''' Takes only an event transaction id. The String goes out unparsed, so an id that looks
        ''' numeric is still sent as text, and Nothing is sent as Nothing.
        ''' </summary>
        Public Function GetAgentTransactionDetails(ByVal qEventTrxID As String) As DsProAgyBo.sp_GetAgentListing_TranDetailsDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsRequest = New PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsRequest()
            inValue.qEventTrxID = qEventTrxID
            ' The cast is needed here in particular, because a direct Me call could only match the
            ' String overload by name.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentTransactionDetails(inValue)
            Return retVal.GetAgentTransactionDetailsResult
        End Function
        
        ''' <summary>
        ''' Renamed the same way as the transaction-details implementation and still Public under
        ''' its long name. It forwards the trailer-details message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentTransactionDetailsTrailer(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsTrailerRequest) As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsTrailerResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentTransactionDetailsTrailer
            Return MyBase.Channel.GetAgentTransactionDetailsTrailer(request)
        End Function
        
        ''' <summary>
        ''' Uses the same qEventTrxID key as GetAgentTransactionDetails but returns a separate
        ''' TranDetails_Trailer table type. The two results cannot be merged as one typed table.
        ''' </summary>
        Public Function GetAgentTransactionDetailsTrailer(ByVal qEventTrxID As String) As DsProAgyBo.sp_GetAgentListing_TranDetails_TrailerDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsTrailerRequest = New PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsTrailerRequest()
            inValue.qEventTrxID = qEventTrxID
            ' Only the cast reaches the renamed implementation above from inside the class.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentTransactionDetailsTrailerResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentTransactionDetailsTrailer(inValue)
            Return retVal.GetAgentTransactionDetailsTrailerResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the commission request message to the channel
        ''' proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentCommission(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentCommissionRequest) As PelnoVik.RS_QUAMEFEN.GetAgentCommissionResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentCommission
            Return MyBase.Channel.GetAgentCommission(request)
        End Function
        
        ''' <summary>
        ''' Despite the method name, the only key is qEventTrxID, the same one the two
        ''' transaction-detail wrappers take. The _AgentOverrideHistory result type can be passed on
        ''' to UpdateAgentOvrHistory.
        ''' </summary>
        Public Function GetAgentCommission(ByVal qEventTrxID As String) As DsProAgyBo._AgentOverrideHistoryDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentCommissionRequest = New PelnoVik.RS_QUAMEFEN.GetAgentCommissionRequest()
            inValue.qEventTrxID = qEventTrxID
            ' The response's single result field becomes the return value. An empty table and
            ' Nothing are both passed through as received.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentCommissionResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentCommission(inValue)
            Return retVal.GetAgentCommissionResult
        End Function
        
        ''' <summary>
        ''' Forwards the commission-category request to the channel without change.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentComCategoryDetails(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentComCategoryDetailsRequest) As PelnoVik.RS_QUAMEFEN.GetAgentComCategoryDetailsResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentComCategoryDetails
            Return MyBase.Channel.GetAgentComCategoryDetails(request)
        End Function
        
        ''' <summary>
        ''' Sends the two codes and returns an _AgentComCategoryCalsavo table, the type
        ''' UpdateAgentComCategory takes back after editing.
        ''' </summary>
        Public Function GetAgentComCategoryDetails(ByVal v_sAgentComm As String, ByVal v_sAgentAgency As String) As DsProAgyBo._AgentComCategoryCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentComCategoryDetailsRequest = New PelnoVik.RS_QUAMEFEN.GetAgentComCategoryDetailsRequest()
            inValue.v_sAgentComm = v_sAgentComm
            inValue.v_sAgentAgency = v_sAgentAgency
            ' Both strings go out exactly as given, so case and padding matter only to the
            ' service.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentComCategoryDetailsResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentComCategoryDetails(inValue)
            Return retVal.GetAgentComCategoryDetailsResult
        End Function
        
        ''' <summary>
        ''' Implemented under a different name, like
        ''' RS_QUAMEFEN_ISDFCPService_GetAgentTransactionDetails, so only an ISDFCPService reference
        ''' reaches it by the contract name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentComCategory(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentComCategoryRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentComCategoryResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentComCategory
            ' Forwards the category update message; the response object is returned to the wrapper
            ' below, which ignores it.
            Return MyBase.Channel.UpdateAgentComCategory(request)
        End Function
        
        ''' <summary>
        ''' Returns nothing, so a completed call is the only sign of success and failure shows up
        ''' only as an exception. Rows are not validated here before sending.
        ''' </summary>
        Public Sub UpdateAgentComCategory(ByVal v_DT As DsProAgyBo._AgentComCategoryCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentComCategoryRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentComCategoryRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentComCategory(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the charge-code lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetChargeCodeDetails(ByVal request As PelnoVik.RS_QUAMEFEN.GetChargeCodeDetailsRequest) As PelnoVik.RS_QUAMEFEN.GetChargeCodeDetailsResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetChargeCodeDetails
            Return MyBase.Channel.GetChargeCodeDetails(request)
        End Function
        
        ''' <summary>
        ''' The returned charge code table is the type that UpdateAgentChargeCodeCalsavo accepts, so
        ''' rows can be edited and sent straight back.
        ''' </summary>
        Public Function GetChargeCodeDetails(ByVal v_sChargeCode As String) As DsProAgyBo._AgentChargeCodeCalsavoDataTable
            ' Only the charge code goes into the request; no date or agent filter exists for this
            ' lookup.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetChargeCodeDetailsRequest = New PelnoVik.RS_QUAMEFEN.GetChargeCodeDetailsRequest()
            inValue.v_sChargeCode = v_sChargeCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetChargeCodeDetailsResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetChargeCodeDetails(inValue)
            Return retVal.GetChargeCodeDetailsResult
        End Function
        
        ''' <summary>
        ''' Forwards the charge-code update message; the response is passed back but not read by the
        ''' wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentChargeCodeCalsavo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentChargeCodeCalsavoRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentChargeCodeCalsavoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentChargeCodeCalsavo
            Return MyBase.Channel.UpdateAgentChargeCodeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole table in one request. Which rows count as changed is decided by the
        ''' table's own row states, not by anything in this client.
        ''' </summary>
        Public Sub UpdateAgentChargeCodeCalsavo(ByVal v_DT As DsProAgyBo._AgentChargeCodeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentChargeCodeCalsavoRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentChargeCodeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentChargeCodeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Hands the commission-chart request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCommChartByAgentComCatNProduct(ByVal request As PelnoVik.RS_QUAMEFEN.GetCommChartByAgentComCatNProductRequest) As PelnoVik.RS_QUAMEFEN.GetCommChartByAgentComCatNProductResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCommChartByAgentComCatNProduct
            Return MyBase.Channel.GetCommChartByAgentComCatNProduct(request)
        End Function
        
        ''' <summary>
        ''' Filters by category, effective date and product type. GetCommChartByPrimaryKey adds a
        ''' rank to the same three keys and returns the same _AgentCommChartCalsavo type.
        ''' </summary>
        Public Function GetCommChartByAgentComCatNProduct(ByVal v_sAgentComCat As String, ByVal v_dtEffectiveDate As Date, ByVal v_sProductType As String) As DsProAgyBo._AgentCommChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCommChartByAgentComCatNProductRequest = New PelnoVik.RS_QUAMEFEN.GetCommChartByAgentComCatNProductRequest()
            inValue.v_sAgentComCat = v_sAgentComCat
            ' The effective date is a Date value, so it is never Nothing; an unset Date argument
            ' arrives as the type's minimum value.
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCommChartByAgentComCatNProductResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCommChartByAgentComCatNProduct(inValue)
            Return retVal.GetCommChartByAgentComCatNProductResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the chart update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentCommChart(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentCommChartRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentCommChartResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentCommChart
            Return MyBase.Channel.UpdateAgentCommChart(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentCommChartCalsavo table that both chart lookups return. The response is
        ''' discarded.
        ''' </summary>
        Public Sub UpdateAgentCommChart(ByVal v_DT As DsProAgyBo._AgentCommChartCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentCommChartRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentCommChartRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentCommChart(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the primary-key chart lookup message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCommChartByPrimaryKey(ByVal request As PelnoVik.RS_QUAMEFEN.GetCommChartByPrimaryKeyRequest) As PelnoVik.RS_QUAMEFEN.GetCommChartByPrimaryKeyResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCommChartByPrimaryKey
            Return MyBase.Channel.GetCommChartByPrimaryKey(request)
        End Function
        
        ''' <summary>
        ''' Adds v_iRank to the three chart keys. Under Option Strict a Long rank needs an explicit
        ''' CInt, and CInt of a value above Integer.MaxValue throws OverflowException before any
        ''' request is built.
        ''' </summary>
        Public Function GetCommChartByPrimaryKey(ByVal v_sAgentComCat As String, ByVal v_dtEffectiveDate As Date, ByVal v_iRank As Integer, ByVal v_sProductType As String) As DsProAgyBo._AgentCommChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCommChartByPrimaryKeyRequest = New PelnoVik.RS_QUAMEFEN.GetCommChartByPrimaryKeyRequest()
            inValue.v_sAgentComCat = v_sAgentComCat
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_iRank = v_iRank
            inValue.v_sProductType = v_sProductType
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCommChartByPrimaryKeyResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCommChartByPrimaryKey(inValue)
            Return retVal.GetCommChartByPrimaryKeyResult
        End Function
        
        ''' <summary>
        ''' Forwards the sales-charge request; the response carries the two computed amounts back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CalcCapitalInjSalesCharge(ByVal request As PelnoVik.RS_QUAMEFEN.CalcCapitalInjSalesChargeRequest) As PelnoVik.RS_QUAMEFEN.CalcCapitalInjSalesChargeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.CalcCapitalInjSalesCharge
            Return MyBase.Channel.CalcCapitalInjSalesCharge(request)
        End Function
        
        ''' <summary>
        ''' Computes through the service rather than locally. The two ByRef Doubles are both sent in
        ''' and overwritten on return, and no result value is returned.
        ''' </summary>
        Public Sub CalcCapitalInjSalesCharge(ByVal v_dtDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dGrossProceed As Double, ByVal v_sCurr As String, ByVal v_bOvrSalesChargeRate As Boolean, ByVal v_dOvrSalesChargeRate As Double, ByRef r_dSalesCharge As Double, ByRef r_dSalesChargeTax As Double)
            Dim inValue As PelnoVik.RS_QUAMEFEN.CalcCapitalInjSalesChargeRequest = New PelnoVik.RS_QUAMEFEN.CalcCapitalInjSalesChargeRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_sCurr = v_sCurr
            ' The override flag and rate are sent together. Nothing here ignores
            ' v_dOvrSalesChargeRate when v_bOvrSalesChargeRate is False, so the service receives
            ' both either way.
            inValue.v_bOvrSalesChargeRate = v_bOvrSalesChargeRate
            inValue.v_dOvrSalesChargeRate = v_dOvrSalesChargeRate
            ' The caller's current ByRef values go into the request before the call. For example,
            ' with r_dSalesCharge at 5.0 on entry, 5.0 is what the service sees.
            inValue.r_dSalesCharge = r_dSalesCharge
            inValue.r_dSalesChargeTax = r_dSalesChargeTax
            Dim retVal As PelnoVik.RS_QUAMEFEN.CalcCapitalInjSalesChargeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).CalcCapitalInjSalesCharge(inValue)
            ' The overwrite happens only after a successful call. If the channel throws, these
            ' lines never run, so a caller holding 5.0 still holds 5.0. If the response carries
            ' 12.5, the variable holds 12.5 afterwards.
            r_dSalesCharge = retVal.r_dSalesCharge
            r_dSalesChargeTax = retVal.r_dSalesChargeTax
        End Sub
        
        ''' <summary>
        ''' Forwards the closing-date request, which has no fields, to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgencyClosingDateHstSortDesc(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgencyClosingDateHstSortDescRequest) As PelnoVik.RS_QUAMEFEN.GetAgencyClosingDateHstSortDescResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgencyClosingDateHstSortDesc
            Return MyBase.Channel.GetAgencyClosingDateHstSortDesc(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments; the request is sent empty. The result is a
        ''' pvAgencyClosingDateHstSortDesc table.
        ''' </summary>
        Public Function GetAgencyClosingDateHstSortDesc() As DsProAgyBo.pvAgencyClosingDateHstSortDescDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgencyClosingDateHstSortDescRequest = New PelnoVik.RS_QUAMEFEN.GetAgencyClosingDateHstSortDescRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgencyClosingDateHstSortDescResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgencyClosingDateHstSortDesc(inValue)
            Return retVal.GetAgencyClosingDateHstSortDescResult
        End Function
        
        ''' <summary>
        ''' Forwards the fund-data request for a single date to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentFundDataByDateNFund(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateNFundRequest) As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateNFundResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentFundDataByDateNFund
            Return MyBase.Channel.GetAgentFundDataByDateNFund(request)
        End Function
        
        ''' <summary>
        ''' Looks up agent fund history for one fund on one date. The sibling ByDateGreater lookup
        ''' takes the same two arguments and returns the same _AgentFundHst type.
        ''' </summary>
        Public Function GetAgentFundDataByDateNFund(ByVal v_sFundCode As String, ByVal v_dtDate As Date) As DsProAgyBo._AgentFundHstDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateNFundRequest = New PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateNFundRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateNFundResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentFundDataByDateNFund(inValue)
            Return retVal.GetAgentFundDataByDateNFundResult
        End Function
        
        ''' <summary>
        ''' Passes the date-greater fund request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentFundDataByDateGreaterNFund(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateGreaterNFundRequest) As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateGreaterNFundResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentFundDataByDateGreaterNFund
            Return MyBase.Channel.GetAgentFundDataByDateGreaterNFund(request)
        End Function
        
        ''' <summary>
        ''' Same arguments and result type as GetAgentFundDataByDateNFund. Only the request message
        ''' type differs, and with it the operation the service runs.
        ''' </summary>
        Public Function GetAgentFundDataByDateGreaterNFund(ByVal v_sFundCode As String, ByVal v_dtDate As Date) As DsProAgyBo._AgentFundHstDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateGreaterNFundRequest = New PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateGreaterNFundRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentFundDataByDateGreaterNFundResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentFundDataByDateGreaterNFund(inValue)
            Return retVal.GetAgentFundDataByDateGreaterNFundResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the fund-history update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentFundHst(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentFundHstRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentFundHstResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentFundHst
            Return MyBase.Channel.UpdateAgentFundHst(request)
        End Function
        
        ''' <summary>
        ''' Sends an _AgentFundHst table as fetched by either fund-data lookup. The parameter and
        ''' request field are both named DT, not v_DT as in most other updates.
        ''' </summary>
        Public Sub UpdateAgentFundHst(ByVal DT As DsProAgyBo._AgentFundHstDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentFundHstRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentFundHstRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentFundHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the agent-change request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ChangeAgentProcess(ByVal request As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessRequest) As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.ChangeAgentProcess
            Return MyBase.Channel.ChangeAgentProcess(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean result field. This client adds no meaning to True or False beyond
        ''' passing on what the response carries.
        ''' </summary>
        Public Function ChangeAgentProcess(ByVal v_sAgentFrom As String, ByVal v_sAgentTo As String) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessRequest = New PelnoVik.RS_QUAMEFEN.ChangeAgentProcessRequest()
            ' From and to codes go out as given. Equal codes or Nothing are not rejected here.
            inValue.v_sAgentFrom = v_sAgentFrom
            inValue.v_sAgentTo = v_sAgentTo
            Dim retVal As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).ChangeAgentProcess(inValue)
            Return retVal.ChangeAgentProcessResult
        End Function
        
        ''' <summary>
        ''' Forwards the by-fund agent-change request message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ChangeAgentProcessByFund(ByVal request As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessByFundRequest) As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessByFundResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.ChangeAgentProcessByFund
            Return MyBase.Channel.ChangeAgentProcessByFund(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable. Any typed table converts to it implicitly, since typed
        ''' tables derive from DataTable, and nothing here checks the columns it contains.
        ''' </summary>
        Public Function ChangeAgentProcessByFund(ByVal v_DT As System.Data.DataTable, ByVal v_sAgentTo As String, ByVal v_dtEffectiveDate As Date, ByVal v_bTransferAsset As Boolean) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessByFundRequest = New PelnoVik.RS_QUAMEFEN.ChangeAgentProcessByFundRequest()
            inValue.v_DT = v_DT
            inValue.v_sAgentTo = v_sAgentTo
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            ' v_bTransferAsset is sent as is alongside the target agent and effective date; the
            ' wrapper branches on none of them.
            inValue.v_bTransferAsset = v_bTransferAsset
            Dim retVal As PelnoVik.RS_QUAMEFEN.ChangeAgentProcessByFundResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).ChangeAgentProcessByFund(inValue)
            Return retVal.ChangeAgentProcessByFundResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdatePaymentFile(ByVal request As PelnoVik.RS_QUAMEFEN.UpdatePaymentFileRequest) As PelnoVik.RS_QUAMEFEN.UpdatePaymentFileResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdatePaymentFile
            ' Renamed implementation that forwards the payment-file update message to the channel.
            Return MyBase.Channel.UpdatePaymentFile(request)
        End Function
        
        ''' <summary>
        ''' Takes the LorvoVexPaymentSettlementTrn table, the type returned by both GetFPaymentFile
        ''' lookups, so a fetched table can be edited and sent back here. The response is discarded.
        ''' </summary>
        Public Sub UpdatePaymentFile(ByVal v_DT As DsProAgyBo.LorvoVexPaymentSettlementTrnDataTable)
            ' The table goes into the request unchanged; no rows are filtered by state or copied
            ' first.
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdatePaymentFileRequest = New PelnoVik.RS_QUAMEFEN.UpdatePaymentFileRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdatePaymentFile(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the by-batch payment-file lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetFPaymentFileByBatchID(ByVal request As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByBatchIDRequest) As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByBatchIDResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetFPaymentFileByBatchID
            Return MyBase.Channel.GetFPaymentFileByBatchID(request)
        End Function
        
        ''' <summary>
        ''' Looks up by batch id string. The LorvoVexPaymentSettlementTrn result is the same type
        ''' that the upload-date lookup returns.
        ''' </summary>
        Public Function GetFPaymentFileByBatchID(ByVal v_sqBatchID As String) As DsProAgyBo.LorvoVexPaymentSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByBatchIDRequest = New PelnoVik.RS_QUAMEFEN.GetFPaymentFileByBatchIDRequest()
            inValue.v_sqBatchID = v_sqBatchID
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByBatchIDResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetFPaymentFileByBatchID(inValue)
            Return retVal.GetFPaymentFileByBatchIDResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the by-upload-date lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetFPaymentFileByUploadDate(ByVal request As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByUploadDateRequest) As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByUploadDateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetFPaymentFileByUploadDate
            Return MyBase.Channel.GetFPaymentFileByUploadDate(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named v_sUploadDate but is a Date. Under Option Strict a String
        ''' argument will not convert implicitly, so callers pass a Date value.
        ''' </summary>
        Public Function GetFPaymentFileByUploadDate(ByVal v_sUploadDate As Date) As DsProAgyBo.LorvoVexPaymentSettlementTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByUploadDateRequest = New PelnoVik.RS_QUAMEFEN.GetFPaymentFileByUploadDateRequest()
            inValue.v_sUploadDate = v_sUploadDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetFPaymentFileByUploadDateResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetFPaymentFileByUploadDate(inValue)
            Return retVal.GetFPaymentFileByUploadDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the batch-upload request message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UploadAgentPaymentFileBatch(ByVal request As PelnoVik.RS_QUAMEFEN.UploadAgentPaymentFileBatchRequest) As PelnoVik.RS_QUAMEFEN.UploadAgentPaymentFileBatchResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UploadAgentPaymentFileBatch
            Return MyBase.Channel.UploadAgentPaymentFileBatch(request)
        End Function
        
        ''' <summary>
        ''' Sends the batch id and an untyped table together, and returns the response's Boolean.
        ''' Nothing here matches the batch id against the rows of v_sDT.
        ''' </summary>
        Public Function UploadAgentPaymentFileBatch(ByVal v_sqBatchID As String, ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.UploadAgentPaymentFileBatchRequest = New PelnoVik.RS_QUAMEFEN.UploadAgentPaymentFileBatchRequest()
            inValue.v_sqBatchID = v_sqBatchID
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_QUAMEFEN.UploadAgentPaymentFileBatchResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UploadAgentPaymentFileBatch(inValue)
            Return retVal.UploadAgentPaymentFileBatchResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the payment-file view request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetPaymentFileView(ByVal request As PelnoVik.RS_QUAMEFEN.GetPaymentFileViewRequest) As PelnoVik.RS_QUAMEFEN.GetPaymentFileViewResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetPaymentFileView
            Return MyBase.Channel.GetPaymentFileView(request)
        End Function
        
        ''' <summary>
        ''' Returns the sp_GetPaymentFileView table, which is a different type from
        ''' LorvoVexPaymentSettlementTrn. Rows shown from this view cannot be passed to
        ''' UpdatePaymentFile without conversion.
        ''' </summary>
        Public Function GetPaymentFileView(ByVal v_sqBatchID As String) As DsProAgyBo.sp_GetPaymentFileViewDataTable
            ' The batch id is the only filter, the same key GetFPaymentFileByBatchID takes.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetPaymentFileViewRequest = New PelnoVik.RS_QUAMEFEN.GetPaymentFileViewRequest()
            inValue.v_sqBatchID = v_sqBatchID
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetPaymentFileViewResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetPaymentFileView(inValue)
            Return retVal.GetPaymentFileViewResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the settle request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_SettlePayment(ByVal request As PelnoVik.RS_QUAMEFEN.SettlePaymentRequest) As PelnoVik.RS_QUAMEFEN.SettlePaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.SettlePayment
            Return MyBase.Channel.SettlePayment(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped table and returns the response's Boolean. UpdateSettlementPayment below
        ''' has the same shape and differs only in the operation invoked.
        ''' </summary>
        Public Function SettlePayment(ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.SettlePaymentRequest = New PelnoVik.RS_QUAMEFEN.SettlePaymentRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_QUAMEFEN.SettlePaymentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).SettlePayment(inValue)
            Return retVal.SettlePaymentResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the settlement-update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateSettlementPayment(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateSettlementPaymentRequest) As PelnoVik.RS_QUAMEFEN.UpdateSettlementPaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateSettlementPayment
            Return MyBase.Channel.UpdateSettlementPayment(request)
        End Function
        
        ''' <summary>
        ''' Mirrors SettlePayment: the same single untyped-table argument and the same Boolean
        ''' result field pattern.
        ''' </summary>
        Public Function UpdateSettlementPayment(ByVal v_sDT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateSettlementPaymentRequest = New PelnoVik.RS_QUAMEFEN.UpdateSettlementPaymentRequest()
            inValue.v_sDT = v_sDT
            Dim retVal As PelnoVik.RS_QUAMEFEN.UpdateSettlementPaymentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateSettlementPayment(inValue)
            Return retVal.UpdateSettlementPaymentResult
        End Function
        
        ''' <summary>
        ''' Forwards the compliance-check request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckComplianceAgentProduct(ByVal request As PelnoVik.RS_QUAMEFEN.CheckComplianceAgentProductRequest) As PelnoVik.RS_QUAMEFEN.CheckComplianceAgentProductResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.CheckComplianceAgentProduct
            Return MyBase.Channel.CheckComplianceAgentProduct(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean for an agent code and product type pair. Both strings go out as given,
        ''' so Nothing is sent rather than treated as a failed check here.
        ''' </summary>
        Public Function CheckComplianceAgentProduct(ByVal qAgentCode As String, ByVal qProductType As String) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.CheckComplianceAgentProductRequest = New PelnoVik.RS_QUAMEFEN.CheckComplianceAgentProductRequest()
            inValue.qAgentCode = qAgentCode
            inValue.qProductType = qProductType
            Dim retVal As PelnoVik.RS_QUAMEFEN.CheckComplianceAgentProductResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).CheckComplianceAgentProduct(inValue)
            Return retVal.CheckComplianceAgentProductResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentProductByAgent(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentProductByAgentRequest) As PelnoVik.RS_QUAMEFEN.GetAgentProductByAgentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentProductByAgent
            ' Renamed implementation that forwards the agent-product lookup to the channel.
            Return MyBase.Channel.GetAgentProductByAgent(request)
        End Function
        
        ''' <summary>
        ''' Returns the _AgentAssetClassCalsavo table type that UpdateAgentProduct accepts.
        ''' GetAgentAssetClassByAgentView takes the same agent code but returns a different view
        ''' type that cannot be sent back for update.
        ''' </summary>
        Public Function GetAgentProductByAgent(ByVal v_sAgentCode As String) As DsProAgyBo._AgentAssetClassCalsavoDataTable
            ' Only the agent code is placed in the request.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentProductByAgentRequest = New PelnoVik.RS_QUAMEFEN.GetAgentProductByAgentRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentProductByAgentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentProductByAgent(inValue)
            Return retVal.GetAgentProductByAgentResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the asset-class view request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentAssetClassByAgentView(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassByAgentViewRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassByAgentViewResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAssetClassByAgentView
            Return MyBase.Channel.GetAgentAssetClassByAgentView(request)
        End Function
        
        ''' <summary>
        ''' Takes the same single agent code as GetAgentProductByAgent but returns the
        ''' spGetAgentAssetClassByAgent view type.
        ''' </summary>
        Public Function GetAgentAssetClassByAgentView(ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentAssetClassByAgentDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassByAgentViewRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAssetClassByAgentViewRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassByAgentViewResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAssetClassByAgentView(inValue)
            Return retVal.GetAgentAssetClassByAgentViewResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the agent-product update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentProduct(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentProductRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentProductResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentProduct
            Return MyBase.Channel.UpdateAgentProduct(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentAssetClassCalsavo table that GetAgentProductByAgent returns. Any failure
        ''' reaches the caller only as an exception, since the response is ignored.
        ''' </summary>
        Public Sub UpdateAgentProduct(ByVal v_DT As DsProAgyBo._AgentAssetClassCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentProductRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentProductRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentProduct(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentAttributeCodeByAttributeCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAttributeCodeByAttributeCodeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAttributeCodeByAttributeCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAttributeCodeByAttributeCode
            ' Renamed implementation that forwards the attribute-code lookup to the channel.
            Return MyBase.Channel.GetAgentAttributeCodeByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the attribute code table, which is a different type from the _AgentAttributeCalsavo
        ''' table used by the two attribute lookups and UpdateAgentAttributeCalsavo.
        ''' </summary>
        Public Function GetAgentAttributeCodeByAttributeCode(ByVal v_sAttributeCode As String) As DsProAgyBo._AgentAttributeCodeCalsavoDataTable
            ' The attribute code is the single key sent.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAttributeCodeByAttributeCodeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAttributeCodeByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAttributeCodeByAttributeCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAttributeCodeByAttributeCode(inValue)
            Return retVal.GetAgentAttributeCodeByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the code-and-attribute lookup message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAttributeByAttributeCodeNAttribute(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeNAttributeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeNAttributeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAttributeByAttributeCodeNAttribute
            Return MyBase.Channel.GetAgentAttributeByAttributeCodeNAttribute(request)
        End Function
        
        ''' <summary>
        ''' Narrows GetAgentAttributeByAttributeCode by one attribute value. Both lookups return the
        ''' table type UpdateAgentAttributeCalsavo accepts.
        ''' </summary>
        Public Function GetAgentAttributeByAttributeCodeNAttribute(ByVal v_sAttributeCode As String, ByVal v_sAttribute As String) As DsProAgyBo._AgentAttributeCalsavoDataTable
            ' Both keys are copied into the request; neither is checked for Nothing first.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeNAttributeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeNAttributeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            inValue.v_sAttribute = v_sAttribute
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeNAttributeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAttributeByAttributeCodeNAttribute(inValue)
            Return retVal.GetAgentAttributeByAttributeCodeNAttributeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the by-code attribute lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentAttributeByAttributeCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAttributeByAttributeCode
            Return MyBase.Channel.GetAgentAttributeByAttributeCode(request)
        End Function
        
        ''' <summary>
        ''' Takes only the attribute code, and so can return more rows than the code-and-attribute
        ''' lookup for the same code. The result type is the same.
        ''' </summary>
        Public Function GetAgentAttributeByAttributeCode(ByVal v_sAttributeCode As String) As DsProAgyBo._AgentAttributeCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeRequest()
            inValue.v_sAttributeCode = v_sAttributeCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAttributeByAttributeCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAttributeByAttributeCode(inValue)
            Return retVal.GetAgentAttributeByAttributeCodeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the attribute update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentAttributeCalsavo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentAttributeCalsavoRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentAttributeCalsavoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentAttributeCalsavo
            Return MyBase.Channel.UpdateAgentAttributeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes an _AgentAttributeCalsavo table from either attribute lookup. The response is
        ''' discarded.
        ''' </summary>
        Public Sub UpdateAgentAttributeCalsavo(ByVal v_DT As DsProAgyBo._AgentAttributeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentAttributeCalsavoRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentAttributeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentAttributeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the override-by-payment-details request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentOverrideByAgentNPaymentDetails(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentOverrideByAgentNPaymentDetailsRequest) As PelnoVik.RS_QUAMEFEN.GetAgentOverrideByAgentNPaymentDetailsResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentOverrideByAgentNPaymentDetails
            Return MyBase.Channel.GetAgentOverrideByAgentNPaymentDetails(request)
        End Function
        
        ''' <summary>
        ''' Carries eight filters, including two Integer flags and a Boolean/String event-id pair.
        ''' All are copied one to one into request fields of the same names.
        ''' </summary>
        Public Function GetAgentOverrideByAgentNPaymentDetails(ByVal v_sAgentCode As String, ByVal v_iPaymentFlag As Integer, ByVal v_sPaymentID As String, ByVal v_sCurrencyCode As String, ByVal v_iExternalFlag As Integer, ByVal v_sCommAssetClass As String, ByVal v_bEventID As Boolean, ByVal v_sEventID As String) As DsProAgyBo.spGetAgentOvrPaymentDetailsDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentOverrideByAgentNPaymentDetailsRequest = New PelnoVik.RS_QUAMEFEN.GetAgentOverrideByAgentNPaymentDetailsRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_iPaymentFlag = v_iPaymentFlag
            inValue.v_sPaymentID = v_sPaymentID
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_iExternalFlag = v_iExternalFlag
            inValue.v_sCommAssetClass = v_sCommAssetClass
            ' v_bEventID and v_sEventID are always sent together. The wrapper does not clear the
            ' id when the flag is False, so the service sees whatever string the caller passed.
            inValue.v_bEventID = v_bEventID
            inValue.v_sEventID = v_sEventID
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentOverrideByAgentNPaymentDetailsResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentOverrideByAgentNPaymentDetails(inValue)
            Return retVal.GetAgentOverrideByAgentNPaymentDetailsResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the override-history update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentOvrHistory(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentOvrHistoryRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentOvrHistoryResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentOvrHistory
            Return MyBase.Channel.UpdateAgentOvrHistory(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentOverrideHistory table type returned by GetAgentOverrideHist and
        ''' GetAgentCommission.
        ''' </summary>
        Public Sub UpdateAgentOvrHistory(ByVal v_DT As DsProAgyBo._AgentOverrideHistoryDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentOvrHistoryRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentOvrHistoryRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentOvrHistory(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the override-history generation request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GenerateAgentOverrideHistory(ByVal request As PelnoVik.RS_QUAMEFEN.GenerateAgentOverrideHistoryRequest) As PelnoVik.RS_QUAMEFEN.GenerateAgentOverrideHistoryResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GenerateAgentOverrideHistory
            Return MyBase.Channel.GenerateAgentOverrideHistory(request)
        End Function
        
        ''' <summary>
        ''' Sends seven values and returns the response's Boolean. The two dates and the month-end
        ''' flag go out independently; nothing here checks that they agree.
        ''' </summary>
        Public Function GenerateAgentOverrideHistory(ByVal v_dtValDate As Date, ByVal v_dtLstMonthDat As Date, ByVal v_sAgentCode As String, ByVal v_bMonthEndClose As Boolean, ByVal v_sCommAssetClass As String, ByVal v_sEventID As String, ByVal v_sCovenantCode As String) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.GenerateAgentOverrideHistoryRequest = New PelnoVik.RS_QUAMEFEN.GenerateAgentOverrideHistoryRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstMonthDat = v_dtLstMonthDat
            inValue.v_sAgentCode = v_sAgentCode
            ' v_bMonthEndClose is a plain Boolean copied into the request; the client takes no
            ' separate path for month-end.
            inValue.v_bMonthEndClose = v_bMonthEndClose
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sEventID = v_sEventID
            inValue.v_sCovenantCode = v_sCovenantCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GenerateAgentOverrideHistoryResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GenerateAgentOverrideHistory(inValue)
            Return retVal.GenerateAgentOverrideHistoryResult
        End Function
        
        ''' <summary>
        ''' Forwards the filtered misc-commission lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentMiscCommTrnByFilter(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnByFilterRequest) As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnByFilterResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentMiscCommTrnByFilter
            Return MyBase.Channel.GetAgentMiscCommTrnByFilter(request)
        End Function
        
        ''' <summary>
        ''' start_date and end_date are Strings, unlike the Date parameters elsewhere. No parsing or
        ''' format check happens here, so the text reaches the service exactly as written.
        ''' </summary>
        Public Function GetAgentMiscCommTrnByFilter(ByVal source As String, ByVal start_date As String, ByVal end_date As String) As DsProAgyBo._AgentMiscCommTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnByFilterRequest = New PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnByFilterRequest()
            inValue.source = source
            inValue.start_date = start_date
            inValue.end_date = end_date
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnByFilterResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentMiscCommTrnByFilter(inValue)
            Return retVal.GetAgentMiscCommTrnByFilterResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the misc-commission update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentMiscCommTrn(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentMiscCommTrnRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentMiscCommTrnResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentMiscCommTrn
            Return MyBase.Channel.UpdateAgentMiscCommTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentMiscCommTrn table that both misc-commission lookups return. Add and
        ''' Delete below take the same type.
        ''' </summary>
        Public Sub UpdateAgentMiscCommTrn(ByVal v_DT As DsProAgyBo._AgentMiscCommTrnDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentMiscCommTrnRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentMiscCommTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentMiscCommTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the misc-commission delete message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_DeleteAgentMiscCommTrn(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteAgentMiscCommTrnRequest) As PelnoVik.RS_QUAMEFEN.DeleteAgentMiscCommTrnResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteAgentMiscCommTrn
            Return MyBase.Channel.DeleteAgentMiscCommTrn(request)
        End Function
        
        ''' <summary>
        ''' Deletes by passing a table rather than keys. Which rows go is decided by what the
        ''' service reads from v_DT, not by anything in this wrapper.
        ''' </summary>
        Public Sub DeleteAgentMiscCommTrn(ByVal v_DT As DsProAgyBo._AgentMiscCommTrnDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteAgentMiscCommTrnRequest = New PelnoVik.RS_QUAMEFEN.DeleteAgentMiscCommTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteAgentMiscCommTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the misc-commission add message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_AddAgentMiscCommTrn(ByVal request As PelnoVik.RS_QUAMEFEN.AddAgentMiscCommTrnRequest) As PelnoVik.RS_QUAMEFEN.AddAgentMiscCommTrnResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.AddAgentMiscCommTrn
            Return MyBase.Channel.AddAgentMiscCommTrn(request)
        End Function
        
        ''' <summary>
        ''' Shares its table type with the update and delete wrappers, so one table can serve all
        ''' three calls.
        ''' </summary>
        Public Sub AddAgentMiscCommTrn(ByVal v_DT As DsProAgyBo._AgentMiscCommTrnDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.AddAgentMiscCommTrnRequest = New PelnoVik.RS_QUAMEFEN.AddAgentMiscCommTrnRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).AddAgentMiscCommTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the misc-commission lookup by contract and date to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentMiscCommTrn(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnRequest) As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentMiscCommTrn
            Return MyBase.Channel.GetAgentMiscCommTrn(request)
        End Function
        
        ''' <summary>
        ''' Looks up by a contract string and a transaction Date. The parameter names contract and
        ''' Trn match the request fields they fill.
        ''' </summary>
        Public Function GetAgentMiscCommTrn(ByVal contract As String, ByVal Trn As Date) As DsProAgyBo._AgentMiscCommTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnRequest = New PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnRequest()
            inValue.contract = contract
            inValue.Trn = Trn
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentMiscCommTrnResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentMiscCommTrn(inValue)
            Return retVal.GetAgentMiscCommTrnResult
        End Function
        
        ''' <summary>
        ''' Forwards the import request message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ImportAgentMiscCommTrn(ByVal request As PelnoVik.RS_QUAMEFEN.ImportAgentMiscCommTrnRequest) As PelnoVik.RS_QUAMEFEN.ImportAgentMiscCommTrnResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.ImportAgentMiscCommTrn
            Return MyBase.Channel.ImportAgentMiscCommTrn(request)
        End Function
        
        ''' <summary>
        ''' fileDirectory is sent only as text. Nothing on this side opens, checks or resolves the
        ''' path, so it is meaningful only where the service reads it.
        ''' </summary>
        Public Sub ImportAgentMiscCommTrn(ByVal fileDirectory As String, ByVal source As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.ImportAgentMiscCommTrnRequest = New PelnoVik.RS_QUAMEFEN.ImportAgentMiscCommTrnRequest()
            inValue.fileDirectory = fileDirectory
            inValue.source = source
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).ImportAgentMiscCommTrn(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyByCTM(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTMRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTMResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByCTM
            ' Forwards the empty by-CTM request message to the channel.
            Return MyBase.Channel.GetCounterPartyByCTM(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. Every counterparty getter below except GetCounterPartyforLookUp
        ''' and GetCounterPartyJoinType returns this same aaDORDAVIOCounterPartyCalsavo table type, so their
        ''' results can be merged and sent to UpdateCounterParty.
        ''' </summary>
        Public Function GetCounterPartyByCTM() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            ' No fields are set on the request before it is sent.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTMRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTMRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTMResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByCTM(inValue)
            Return retVal.GetCounterPartyByCTMResult
        End Function
        
        ''' <summary>
        ''' Forwards the cycle-and-trade-date counterparty lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyByCTM_Cycle_TradeDate(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_TradeDateRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_TradeDateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByCTM_Cycle_TradeDate
            Return MyBase.Channel.GetCounterPartyByCTM_Cycle_TradeDate(request)
        End Function
        
        ''' <summary>
        ''' Adds an Integer cycle and a trade Date to the plain CTM lookup. It returns the same
        ''' aaDORDAVIOCounterPartyCalsavo type, so its rows can go back to UpdateCounterParty.
        ''' </summary>
        Public Function GetCounterPartyByCTM_Cycle_TradeDate(ByVal v_iCycle As Integer, ByVal v_dtTradeDate As Date) As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_TradeDateRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_TradeDateRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_TradeDateResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByCTM_Cycle_TradeDate(inValue)
            Return retVal.GetCounterPartyByCTM_Cycle_TradeDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the cycle-and-history-date counterparty lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyByCTM_Cycle_HistoryDate(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_HistoryDateRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_HistoryDateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByCTM_Cycle_HistoryDate
            Return MyBase.Channel.GetCounterPartyByCTM_Cycle_HistoryDate(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the trade-date variant but sends v_dtHistoryDate instead. Swapping the two
        ''' wrappers changes which request field the date fills.
        ''' </summary>
        Public Function GetCounterPartyByCTM_Cycle_HistoryDate(ByVal v_iCycle As Integer, ByVal v_dtHistoryDate As Date) As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_HistoryDateRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_HistoryDateRequest()
            inValue.v_iCycle = v_iCycle
            inValue.v_dtHistoryDate = v_dtHistoryDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCTM_Cycle_HistoryDateResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByCTM_Cycle_HistoryDate(inValue)
            Return retVal.GetCounterPartyByCTM_Cycle_HistoryDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty by-PHM request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyByPHM(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByPHMRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByPHMResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByPHM
            Return MyBase.Channel.GetCounterPartyByPHM(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments, like GetCounterPartyByCTM, and returns the same counterparty table
        ''' type.
        ''' </summary>
        Public Function GetCounterPartyByPHM() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByPHMRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByPHMRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByPHMResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByPHM(inValue)
            Return retVal.GetCounterPartyByPHMResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the by-type counterparty lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetCounterPartyByType(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByTypeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByTypeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByType
            Return MyBase.Channel.GetCounterPartyByType(request)
        End Function
        
        ''' <summary>
        ''' CPType is a Short. Under Option Strict a constant such as 3 converts implicitly, but an
        ''' Integer variable needs CShort, and CShort(70000) throws OverflowException before the
        ''' request is built.
        ''' </summary>
        Public Function GetCounterPartyByType(ByVal CPType As Short) As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByTypeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByTypeRequest()
            inValue.CPType = CPType
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByTypeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByType(inValue)
            Return retVal.GetCounterPartyByTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the two-type counterparty lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyBy2Type(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyBy2TypeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyBy2TypeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyBy2Type
            Return MyBase.Channel.GetCounterPartyBy2Type(request)
        End Function
        
        ''' <summary>
        ''' Sends two Short types in one request. Passing the same value twice is not collapsed
        ''' here.
        ''' </summary>
        Public Function GetCounterPartyBy2Type(ByVal CPType1 As Short, ByVal CPType2 As Short) As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyBy2TypeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyBy2TypeRequest()
            inValue.CPType1 = CPType1
            inValue.CPType2 = CPType2
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyBy2TypeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyBy2Type(inValue)
            Return retVal.GetCounterPartyBy2TypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty custodian request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBndCustodian(ByVal request As PelnoVik.RS_QUAMEFEN.GetBndCustodianRequest) As PelnoVik.RS_QUAMEFEN.GetBndCustodianResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetBndCustodian
            Return MyBase.Channel.GetBndCustodian(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the common counterparty table type.
        ''' </summary>
        Public Function GetBndCustodian() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetBndCustodianRequest = New PelnoVik.RS_QUAMEFEN.GetBndCustodianRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetBndCustodianResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetBndCustodian(inValue)
            Return retVal.GetBndCustodianResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty trustee request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetBndTrustee(ByVal request As PelnoVik.RS_QUAMEFEN.GetBndTrusteeRequest) As PelnoVik.RS_QUAMEFEN.GetBndTrusteeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetBndTrustee
            Return MyBase.Channel.GetBndTrustee(request)
        End Function
        
        ''' <summary>
        ''' Parallel to GetBndCustodian, with its own request and response types but the same result
        ''' table type.
        ''' </summary>
        Public Function GetBndTrustee() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetBndTrusteeRequest = New PelnoVik.RS_QUAMEFEN.GetBndTrusteeRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetBndTrusteeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetBndTrustee(inValue)
            Return retVal.GetBndTrusteeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the by-code counterparty lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetCounterPartyByCPCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCPCodeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCPCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyByCPCode
            Return MyBase.Channel.GetCounterPartyByCPCode(request)
        End Function
        
        ''' <summary>
        ''' Looks up by a single counterparty code and returns the type UpdateCounterParty accepts.
        ''' </summary>
        Public Function GetCounterPartyByCPCode(ByVal CPCode As String) As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCPCodeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyByCPCodeRequest()
            inValue.CPCode = CPCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyByCPCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyByCPCode(inValue)
            Return retVal.GetCounterPartyByCPCodeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the counterparty update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateCounterParty(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateCounterPartyRequest) As PelnoVik.RS_QUAMEFEN.UpdateCounterPartyResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateCounterParty
            Return MyBase.Channel.UpdateCounterParty(request)
        End Function
        
        ''' <summary>
        ''' The parameter and request field are named DT. Any table from the counterparty getters
        ''' that return aaDORDAVIOCounterPartyCalsavo can be passed.
        ''' </summary>
        Public Sub UpdateCounterParty(ByVal DT As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateCounterPartyRequest = New PelnoVik.RS_QUAMEFEN.UpdateCounterPartyRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateCounterParty(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the look-up request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyforLookUp(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyforLookUpRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyforLookUpResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyforLookUp
            Return MyBase.Channel.GetCounterPartyforLookUp(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is a String, not a number. Nothing here checks that it is numeric, and it is sent
        ''' beside the search text unchanged.
        ''' </summary>
        Public Function GetCounterPartyforLookUp(ByVal v_sCounterParty As String, ByVal v_sTop As String) As dsQUAMEFEN.paaDORDAVIOCounterPartyCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyforLookUpRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyforLookUpRequest()
            inValue.v_sCounterParty = v_sCounterParty
            inValue.v_sTop = v_sTop
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyforLookUpResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyforLookUp(inValue)
            Return retVal.GetCounterPartyforLookUpResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty counterparty request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterParty(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterParty
            Return MyBase.Channel.GetCounterParty(request)
        End Function
        
        ''' <summary>
        ''' Fetches without filters and returns the common counterparty table type.
        ''' </summary>
        Public Function GetCounterParty() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterParty(inValue)
            Return retVal.GetCounterPartyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyJoinType(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyJoinTypeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyJoinTypeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyJoinType
            ' Forwards the empty join-type request to the channel.
            Return MyBase.Channel.GetCounterPartyJoinType(request)
        End Function
        
        ''' <summary>
        ''' Returns a join-type table that differs from aaDORDAVIOCounterPartyCalsavo, so its rows cannot be
        ''' sent to UpdateCounterParty.
        ''' </summary>
        Public Function GetCounterPartyJoinType() As dsQUAMEFEN.aaDORDAVIOCounterPartyCalsavoJoinTypeDataTable
            ' The request is sent with no fields set.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyJoinTypeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyJoinTypeRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyJoinTypeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyJoinType(inValue)
            Return retVal.GetCounterPartyJoinTypeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetCounterPartyCodeByBICCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyCodeByBICCodeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyCodeByBICCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyCodeByBICCode
            ' Renamed implementation that forwards the code-by-BIC lookup to the channel.
            Return MyBase.Channel.GetCounterPartyCodeByBICCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a single String rather than a table. A missing match comes back as whatever the
        ''' response holds, which may be Nothing.
        ''' </summary>
        Public Function GetCounterPartyCodeByBICCode(ByVal v_sBICCode As String) As String
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyCodeByBICCodeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyCodeByBICCodeRequest()
            inValue.v_sBICCode = v_sBICCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyCodeByBICCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyCodeByBICCode(inValue)
            Return retVal.GetCounterPartyCodeByBICCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetIssuer(ByVal request As PelnoVik.RS_QUAMEFEN.GetIssuerRequest) As PelnoVik.RS_QUAMEFEN.GetIssuerResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetIssuer
            ' Forwards the empty issuer request to the channel.
            Return MyBase.Channel.GetIssuer(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. GetIssuerByIssuerCode and UpdateIssuer use the same
        ''' aaDORDAVIOIssuerCalsavo table type.
        ''' </summary>
        Public Function GetIssuer() As dsQUAMEFEN.aaDORDAVIOIssuerCalsavoDataTable
            ' The request is sent with no fields set.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetIssuerRequest = New PelnoVik.RS_QUAMEFEN.GetIssuerRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetIssuerResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetIssuer(inValue)
            Return retVal.GetIssuerResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetIssuerByIssuerCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetIssuerByIssuerCodeRequest) As PelnoVik.RS_QUAMEFEN.GetIssuerByIssuerCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetIssuerByIssuerCode
            ' Renamed implementation that forwards the by-code issuer lookup to the channel.
            Return MyBase.Channel.GetIssuerByIssuerCode(request)
        End Function
        
        ''' <summary>
        ''' Filters by one issuer code; the result type matches GetIssuer and UpdateIssuer.
        ''' </summary>
        Public Function GetIssuerByIssuerCode(ByVal IssuerCode As String) As dsQUAMEFEN.aaDORDAVIOIssuerCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetIssuerByIssuerCodeRequest = New PelnoVik.RS_QUAMEFEN.GetIssuerByIssuerCodeRequest()
            inValue.IssuerCode = IssuerCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetIssuerByIssuerCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetIssuerByIssuerCode(inValue)
            Return retVal.GetIssuerByIssuerCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateIssuer(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateIssuerRequest) As PelnoVik.RS_QUAMEFEN.UpdateIssuerResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateIssuer
            ' Renamed implementation that forwards the issuer update message to the channel.
            Return MyBase.Channel.UpdateIssuer(request)
        End Function
        
        ''' <summary>
        ''' Takes an aaDORDAVIOIssuerCalsavo table. The response is discarded, so success is marked
        ''' only by the absence of an exception.
        ''' </summary>
        Public Sub UpdateIssuer(ByVal v_DT As dsQUAMEFEN.aaDORDAVIOIssuerCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateIssuerRequest = New PelnoVik.RS_QUAMEFEN.UpdateIssuerRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateIssuer(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the empty counterparty-type request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterPartyType(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterPartyTypeRequest) As PelnoVik.RS_QUAMEFEN.GetCounterPartyTypeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterPartyType
            Return MyBase.Channel.GetCounterPartyType(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the counterparty type table.
        ''' </summary>
        Public Function GetCounterPartyType() As dsQUAMEFEN.aaDORDAVIOCounterPartyTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterPartyTypeRequest = New PelnoVik.RS_QUAMEFEN.GetCounterPartyTypeRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterPartyTypeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterPartyType(inValue)
            Return retVal.GetCounterPartyTypeResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty counterparty-group request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCounterGroup(ByVal request As PelnoVik.RS_QUAMEFEN.GetCounterGroupRequest) As PelnoVik.RS_QUAMEFEN.GetCounterGroupResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCounterGroup
            Return MyBase.Channel.GetCounterGroup(request)
        End Function
        
        ''' <summary>
        ''' No arguments; the group table it returns is a separate type from the main counterparty
        ''' table.
        ''' </summary>
        Public Function GetCounterGroup() As dsQUAMEFEN.aaDORDAVIOCounterPartyGroupCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCounterGroupRequest = New PelnoVik.RS_QUAMEFEN.GetCounterGroupRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCounterGroupResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCounterGroup(inValue)
            Return retVal.GetCounterGroupResult
        End Function
        
        ''' <summary>
        ''' Forwards the empty nominee request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetNominee(ByVal request As PelnoVik.RS_QUAMEFEN.GetNomineeRequest) As PelnoVik.RS_QUAMEFEN.GetNomineeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetNominee
            Return MyBase.Channel.GetNominee(request)
        End Function
        
        ''' <summary>
        ''' No arguments; returns the nominee table type.
        ''' </summary>
        Public Function GetNominee() As dsQUAMEFEN.aaDORDAVIONomineeCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetNomineeRequest = New PelnoVik.RS_QUAMEFEN.GetNomineeRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetNomineeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetNominee(inValue)
            Return retVal.GetNomineeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateCustodian(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateCustodianRequest) As PelnoVik.RS_QUAMEFEN.UpdateCustodianResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateCustodian
            ' Renamed implementation that forwards the custodian update message to the channel.
            Return MyBase.Channel.UpdateCustodian(request)
        End Function
        
        ''' <summary>
        ''' Takes the aaDORDAVIOCustodianCalsavo table, the type GetCustodianFeeByCP_FC_CID returns.
        ''' GetCustodian returns a different select-table type, so its rows cannot be passed here
        ''' directly.
        ''' </summary>
        Public Sub UpdateCustodian(ByVal v_DT As dsQUAMEFEN.aaDORDAVIOCustodianCalsavoDataTable)
            ' The table goes out as is; row filtering, if any, is left to the service.
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateCustodianRequest = New PelnoVik.RS_QUAMEFEN.UpdateCustodianRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateCustodian(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCustodian(ByVal request As PelnoVik.RS_QUAMEFEN.GetCustodianRequest) As PelnoVik.RS_QUAMEFEN.GetCustodianResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCustodian
            ' Forwards the empty custodian request to the channel.
            Return MyBase.Channel.GetCustodian(request)
        End Function
        
        ''' <summary>
        ''' Returns paaDORDAVIOCustodianCalsavoCountry_Select rows, which UpdateCustodian does not accept.
        ''' </summary>
        Public Function GetCustodian() As dsQUAMEFEN.paaDORDAVIOCustodianCalsavoCountry_SelectDataTable
            ' The request carries no fields.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCustodianRequest = New PelnoVik.RS_QUAMEFEN.GetCustodianRequest()
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCustodianResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCustodian(inValue)
            Return retVal.GetCustodianResult
        End Function
        
        ''' <summary>
        ''' Forwards the custodian-fee request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCustodianFee(ByVal request As PelnoVik.RS_QUAMEFEN.GetCustodianFeeRequest) As PelnoVik.RS_QUAMEFEN.GetCustodianFeeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCustodianFee
            Return MyBase.Channel.GetCustodianFee(request)
        End Function
        
        ''' <summary>
        ''' Returns a single Double from five string keys. The country parameter here is
        ''' v_qCountryID, whereas the by-CP lookup calls its country-like key v_strCID.
        ''' </summary>
        Public Function GetCustodianFee(ByVal v_sFundCode As String, ByVal v_qCountryID As String, ByVal v_sCustodianCode As String, ByVal v_sExchange As String, ByVal v_sTrnCode As String) As Double
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCustodianFeeRequest = New PelnoVik.RS_QUAMEFEN.GetCustodianFeeRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_qCountryID = v_qCountryID
            inValue.v_sCustodianCode = v_sCustodianCode
            inValue.v_sExchange = v_sExchange
            inValue.v_sTrnCode = v_sTrnCode
            ' The Double comes straight from the response field with no rounding or currency
            ' handling in the client.
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCustodianFeeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCustodianFee(inValue)
            Return retVal.GetCustodianFeeResult
        End Function
        
        ''' <summary>
        ''' Forwards the custodian-fee lookup by three keys to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCustodianFeeByCP_FC_CID(ByVal request As PelnoVik.RS_QUAMEFEN.GetCustodianFeeByCP_FC_CIDRequest) As PelnoVik.RS_QUAMEFEN.GetCustodianFeeByCP_FC_CIDResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetCustodianFeeByCP_FC_CID
            Return MyBase.Channel.GetCustodianFeeByCP_FC_CID(request)
        End Function
        
        ''' <summary>
        ''' Returns the aaDORDAVIOCustodianCalsavo table that UpdateCustodian takes. Keys are sent
        ''' in the order CP, fund code, CID.
        ''' </summary>
        Public Function GetCustodianFeeByCP_FC_CID(ByVal v_strCP As String, ByVal v_strFundCode As String, ByVal v_strCID As String) As dsQUAMEFEN.aaDORDAVIOCustodianCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetCustodianFeeByCP_FC_CIDRequest = New PelnoVik.RS_QUAMEFEN.GetCustodianFeeByCP_FC_CIDRequest()
            inValue.v_strCP = v_strCP
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strCID = v_strCID
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetCustodianFeeByCP_FC_CIDResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetCustodianFeeByCP_FC_CID(inValue)
            Return retVal.GetCustodianFeeByCP_FC_CIDResult
        End Function
        
        ''' <summary>
        ''' Forwards the custodian-fee delete request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteCustodianFee(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteCustodianFeeRequest) As PelnoVik.RS_QUAMEFEN.DeleteCustodianFeeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteCustodianFee
            Return MyBase.Channel.DeleteCustodianFee(request)
        End Function
        
        ''' <summary>
        ''' Deletes by counterparty, fund code and country. DeleteAllByCPCode_CountryID omits the
        ''' fund code and so targets a wider set on the service side.
        ''' </summary>
        Public Sub DeleteCustodianFee(ByVal v_sCP As String, ByVal v_sFundCode As String, ByVal v_sCountry As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteCustodianFeeRequest = New PelnoVik.RS_QUAMEFEN.DeleteCustodianFeeRequest()
            inValue.v_sCP = v_sCP
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sCountry = v_sCountry
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteCustodianFee(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the delete-all request message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteAllByCPCode_CountryID(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteAllByCPCode_CountryIDRequest) As PelnoVik.RS_QUAMEFEN.DeleteAllByCPCode_CountryIDResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteAllByCPCode_CountryID
            Return MyBase.Channel.DeleteAllByCPCode_CountryID(request)
        End Function
        
        ''' <summary>
        ''' Sends only counterparty and country, with no fund code. This differs from
        ''' DeleteCustodianFee, which adds one.
        ''' </summary>
        Public Sub DeleteAllByCPCode_CountryID(ByVal v_sCP As String, ByVal v_sCountry As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteAllByCPCode_CountryIDRequest = New PelnoVik.RS_QUAMEFEN.DeleteAllByCPCode_CountryIDRequest()
            inValue.v_sCP = v_sCP
            inValue.v_sCountry = v_sCountry
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteAllByCPCode_CountryID(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetFundCustodianTaggingbyFundProd(ByVal request As PelnoVik.RS_QUAMEFEN.GetFundCustodianTaggingbyFundProdRequest) As PelnoVik.RS_QUAMEFEN.GetFundCustodianTaggingbyFundProdResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetFundCustodianTaggingbyFundProd
            ' Forwards the fund-custodian tagging lookup to the channel.
            Return MyBase.Channel.GetFundCustodianTaggingbyFundProd(request)
        End Function
        
        ''' <summary>
        ''' Returns the aaDORDAVIOFundCustodianTaggingCalsavo table that UpdateFundCustodianTagging accepts.
        ''' </summary>
        Public Function GetFundCustodianTaggingbyFundProd(ByVal v_strFundCode As String, ByVal v_strProductType As String) As dsQUAMEFEN.aaDORDAVIOFundCustodianTaggingCalsavoDataTable
            ' Keys are fund code and product type, the same pair DeleteFundCustodianTagging takes.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetFundCustodianTaggingbyFundProdRequest = New PelnoVik.RS_QUAMEFEN.GetFundCustodianTaggingbyFundProdRequest()
            inValue.v_strFundCode = v_strFundCode
            inValue.v_strProductType = v_strProductType
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetFundCustodianTaggingbyFundProdResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetFundCustodianTaggingbyFundProd(inValue)
            Return retVal.GetFundCustodianTaggingbyFundProdResult
        End Function
        
        ''' <summary>
        ''' Forwards the tagging delete message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteFundCustodianTagging(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteFundCustodianTaggingRequest) As PelnoVik.RS_QUAMEFEN.DeleteFundCustodianTaggingResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteFundCustodianTagging
            Return MyBase.Channel.DeleteFundCustodianTagging(request)
        End Function
        
        ''' <summary>
        ''' The two parameters are spelt v_sFundCode and v_strProductType and fill request fields of
        ''' those exact names.
        ''' </summary>
        Public Sub DeleteFundCustodianTagging(ByVal v_sFundCode As String, ByVal v_strProductType As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteFundCustodianTaggingRequest = New PelnoVik.RS_QUAMEFEN.DeleteFundCustodianTaggingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_strProductType = v_strProductType
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteFundCustodianTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the tagging update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateFundCustodianTagging(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateFundCustodianTaggingRequest) As PelnoVik.RS_QUAMEFEN.UpdateFundCustodianTaggingResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateFundCustodianTagging
            Return MyBase.Channel.UpdateFundCustodianTagging(request)
        End Function
        
        ''' <summary>
        ''' Takes the tagging table that GetFundCustodianTaggingbyFundProd returns. The response is
        ''' ignored.
        ''' </summary>
        Public Sub UpdateFundCustodianTagging(ByVal v_DT As dsQUAMEFEN.aaDORDAVIOFundCustodianTaggingCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateFundCustodianTaggingRequest = New PelnoVik.RS_QUAMEFEN.UpdateFundCustodianTaggingRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateFundCustodianTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the issue-size range lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSelectedIssueSize(ByVal request As PelnoVik.RS_QUAMEFEN.GetSelectedIssueSizeRequest) As PelnoVik.RS_QUAMEFEN.GetSelectedIssueSizeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetSelectedIssueSize
            Return MyBase.Channel.GetSelectedIssueSize(request)
        End Function
        
        ''' <summary>
        ''' Filters one stock code over a start and end Date. The dates are sent as given; a start
        ''' after the end is not swapped here.
        ''' </summary>
        Public Function GetSelectedIssueSize(ByVal v_qStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As dsQUAMEFEN.aaDORDAVIOIssueSizeCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetSelectedIssueSizeRequest = New PelnoVik.RS_QUAMEFEN.GetSelectedIssueSizeRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetSelectedIssueSizeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetSelectedIssueSize(inValue)
            Return retVal.GetSelectedIssueSizeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the issue-size update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateaaDORDAVIOIssueSizeCalsavo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateaaDORDAVIOIssueSizeCalsavoRequest) As PelnoVik.RS_QUAMEFEN.UpdateaaDORDAVIOIssueSizeCalsavoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateaaDORDAVIOIssueSizeCalsavo
            Return MyBase.Channel.UpdateaaDORDAVIOIssueSizeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the aaDORDAVIOIssueSizeCalsavo table that GetSelectedIssueSize returns.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOIssueSizeCalsavo(ByVal v_DT As dsQUAMEFEN.aaDORDAVIOIssueSizeCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateaaDORDAVIOIssueSizeCalsavoRequest = New PelnoVik.RS_QUAMEFEN.UpdateaaDORDAVIOIssueSizeCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateaaDORDAVIOIssueSizeCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the single-stock issue-size delete message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteIssueSize(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteIssueSizeRequest) As PelnoVik.RS_QUAMEFEN.DeleteIssueSizeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteIssueSize
            Return MyBase.Channel.DeleteIssueSize(request)
        End Function
        
        ''' <summary>
        ''' Deletes by stock code plus one Date. DeleteIssueSizeByHistDate below takes only a date.
        ''' </summary>
        Public Sub DeleteIssueSize(ByVal v_qStockCode As String, ByVal v_dtDate As Date)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteIssueSizeRequest = New PelnoVik.RS_QUAMEFEN.DeleteIssueSizeRequest()
            inValue.v_qStockCode = v_qStockCode
            inValue.v_dtDate = v_dtDate
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteIssueSize(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation, this one has no request message type. It implements the
        ''' interface member directly with a Date, so the same Public Sub serves both class and
        ''' interface callers.
        ''' </summary>
        Public Sub DeleteIssueSizeByHistDate(ByVal v_dtDate As Date) Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteIssueSizeByHistDate
            ' Channel is the same ClientBase property the other members reach as MyBase.Channel.
            ' The Date goes to the proxy as a bare argument.
            Channel.DeleteIssueSizeByHistDate(v_dtDate)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetUTFFundHouseByCPCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetUTFFundHouseByCPCodeRequest) As PelnoVik.RS_QUAMEFEN.GetUTFFundHouseByCPCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetUTFFundHouseByCPCode
            ' Renamed implementation that forwards the fund-house lookup to the channel.
            Return MyBase.Channel.GetUTFFundHouseByCPCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the aaUTFFundHouseCalsavo table that UpdateUTFFundHouse accepts.
        ''' </summary>
        Public Function GetUTFFundHouseByCPCode(ByVal v_sCPCode As String) As dsQUAMEFEN.aaUTFFundHouseCalsavoDataTable
            ' The counterparty code is the only key sent.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetUTFFundHouseByCPCodeRequest = New PelnoVik.RS_QUAMEFEN.GetUTFFundHouseByCPCodeRequest()
            inValue.v_sCPCode = v_sCPCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetUTFFundHouseByCPCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetUTFFundHouseByCPCode(inValue)
            Return retVal.GetUTFFundHouseByCPCodeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the fund-house update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateUTFFundHouse(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateUTFFundHouseRequest) As PelnoVik.RS_QUAMEFEN.UpdateUTFFundHouseResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateUTFFundHouse
            Return MyBase.Channel.UpdateUTFFundHouse(request)
        End Function
        
        ''' <summary>
        ''' Parameter and request field are named DT. Pass the table from GetUTFFundHouseByCPCode.
        ''' </summary>
        Public Sub UpdateUTFFundHouse(ByVal DT As dsQUAMEFEN.aaUTFFundHouseCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateUTFFundHouseRequest = New PelnoVik.RS_QUAMEFEN.UpdateUTFFundHouseRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateUTFFundHouse(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentData(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentDataRequest) As PelnoVik.RS_QUAMEFEN.GetAgentDataResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentData
            ' Renamed implementation that forwards the agent-data lookup to the channel.
            Return MyBase.Channel.GetAgentData(request)
        End Function
        
        ''' <summary>
        ''' Returns the _AgentCalsavo table type that UpdateAgent accepts.
        ''' </summary>
        Public Function GetAgentData(ByVal v_sAgentCode As String) As DsProAgyBo._AgentCalsavoDataTable
            ' Only the agent code goes into the request.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentDataRequest = New PelnoVik.RS_QUAMEFEN.GetAgentDataRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentDataResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentData(inValue)
            Return retVal.GetAgentDataResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the agent update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgent(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgent
            Return MyBase.Channel.UpdateAgent(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentCalsavo table from GetAgentData; the response object is dropped.
        ''' </summary>
        Public Sub UpdateAgent(ByVal v_DT As DsProAgyBo._AgentCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgent(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the license lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentLicenseInfo(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentLicenseInfoRequest) As PelnoVik.RS_QUAMEFEN.GetAgentLicenseInfoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentLicenseInfo
            Return MyBase.Channel.GetAgentLicenseInfo(request)
        End Function
        
        ''' <summary>
        ''' Returns an _AgentLicenseInfoCalsavo table for one agent. UpdateAgentLicenseInfo takes
        ''' this same type.
        ''' </summary>
        Public Function GetAgentLicenseInfo(ByVal v_sAgentCode As String) As DsProAgyBo._AgentLicenseInfoCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentLicenseInfoRequest = New PelnoVik.RS_QUAMEFEN.GetAgentLicenseInfoRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentLicenseInfoResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentLicenseInfo(inValue)
            Return retVal.GetAgentLicenseInfoResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the license update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentLicenseInfo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentLicenseInfoRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentLicenseInfoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentLicenseInfo
            Return MyBase.Channel.UpdateAgentLicenseInfo(request)
        End Function
        
        ''' <summary>
        ''' Sends the license table as given; removal of single licenses goes through
        ''' DeleteLicenseInfo by key instead.
        ''' </summary>
        Public Sub UpdateAgentLicenseInfo(ByVal v_DT As DsProAgyBo._AgentLicenseInfoCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentLicenseInfoRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentLicenseInfoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentLicenseInfo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the license delete request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteLicenseInfo(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteLicenseInfoRequest) As PelnoVik.RS_QUAMEFEN.DeleteLicenseInfoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteLicenseInfo
            Return MyBase.Channel.DeleteLicenseInfo(request)
        End Function
        
        ''' <summary>
        ''' Deletes by agent code and license type. Neither key is checked here, so Nothing is sent
        ''' as Nothing.
        ''' </summary>
        Public Sub DeleteLicenseInfo(ByVal v_sAgentCode As String, ByVal v_sLicenseType As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteLicenseInfoRequest = New PelnoVik.RS_QUAMEFEN.DeleteLicenseInfoRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sLicenseType = v_sLicenseType
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteLicenseInfo(inValue)
        End Sub
        
        ''' <summary>
        ''' Renamed implementation that forwards the lending-tagging lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentLendingTagging(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentLendingTaggingRequest) As PelnoVik.RS_QUAMEFEN.GetAgentLendingTaggingResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentLendingTagging
            Return MyBase.Channel.GetAgentLendingTagging(request)
        End Function
        
        ''' <summary>
        ''' Returns an _AgentLendingTaggingCalsavo table for one agent, the type
        ''' UpdateAgentLendingTagging accepts.
        ''' </summary>
        Public Function GetAgentLendingTagging(ByVal v_sAgentCode As String) As DsProAgyBo._AgentLendingTaggingCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentLendingTaggingRequest = New PelnoVik.RS_QUAMEFEN.GetAgentLendingTaggingRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentLendingTaggingResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentLendingTagging(inValue)
            Return retVal.GetAgentLendingTaggingResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the lending-tagging update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentLendingTagging(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentLendingTaggingRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentLendingTaggingResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentLendingTagging
            Return MyBase.Channel.UpdateAgentLendingTagging(request)
        End Function
        
        ''' <summary>
        ''' The response is discarded, so only an exception signals that the update did not go
        ''' through.
        ''' </summary>
        Public Sub UpdateAgentLendingTagging(ByVal v_DT As DsProAgyBo._AgentLendingTaggingCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentLendingTaggingRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentLendingTaggingRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentLendingTagging(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the lending delete request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteLendingInfo(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteLendingInfoRequest) As PelnoVik.RS_QUAMEFEN.DeleteLendingInfoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteLendingInfo
            Return MyBase.Channel.DeleteLendingInfo(request)
        End Function
        
        ''' <summary>
        ''' Takes three keys, adding v_sLicenseAgent to the agent code and license type that
        ''' DeleteLicenseInfo uses.
        ''' </summary>
        Public Sub DeleteLendingInfo(ByVal v_sAgentCode As String, ByVal v_sLicenseAgent As String, ByVal v_sLicenseType As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteLendingInfoRequest = New PelnoVik.RS_QUAMEFEN.DeleteLendingInfoRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sLicenseAgent = v_sLicenseAgent
            inValue.v_sLicenseType = v_sLicenseType
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteLendingInfo(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentOtherCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentOtherCodeRequest) As PelnoVik.RS_QUAMEFEN.GetAgentOtherCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentOtherCode
            ' Renamed implementation that forwards the other-code lookup to the channel.
            Return MyBase.Channel.GetAgentOtherCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the _AgentOthCodeMapCalsavo table type that UpdateAgentOtherCode accepts.
        ''' </summary>
        Public Function GetAgentOtherCode(ByVal v_sAgentCode As String) As DsProAgyBo._AgentOthCodeMapCalsavoDataTable
            ' Only the agent code is sent.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentOtherCodeRequest = New PelnoVik.RS_QUAMEFEN.GetAgentOtherCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentOtherCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentOtherCode(inValue)
            Return retVal.GetAgentOtherCodeResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the other-code update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentOtherCode(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentOtherCodeRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentOtherCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentOtherCode
            Return MyBase.Channel.UpdateAgentOtherCode(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentOthCodeMapCalsavo table from GetAgentOtherCode. The response is ignored.
        ''' </summary>
        Public Sub UpdateAgentOtherCode(ByVal v_DT As DsProAgyBo._AgentOthCodeMapCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentOtherCodeRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentOtherCodeRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentOtherCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the other-code delete message to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteOthCodeMapinfo(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteOthCodeMapinfoRequest) As PelnoVik.RS_QUAMEFEN.DeleteOthCodeMapinfoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteOthCodeMapinfo
            Return MyBase.Channel.DeleteOthCodeMapinfo(request)
        End Function
        
        ''' <summary>
        ''' Deletes one mapping by agent code and source type; both go out unchecked.
        ''' </summary>
        Public Sub DeleteOthCodeMapinfo(ByVal v_sAgentCode As String, ByVal v_sSourceType As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteOthCodeMapinfoRequest = New PelnoVik.RS_QUAMEFEN.DeleteOthCodeMapinfoRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sSourceType = v_sSourceType
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteOthCodeMapinfo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the account-category lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAccountCAT(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAccountCATRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAccountCATResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAccountCAT
            Return MyBase.Channel.GetAgentAccountCAT(request)
        End Function
        
        ''' <summary>
        ''' Returns the base-rate table for an agent and one account category. GetAgentNotAccountCAT
        ''' takes the same two keys with its own request type.
        ''' </summary>
        Public Function GetAgentAccountCAT(ByVal v_sAgentCode As String, ByVal v_sAccountCAT As String) As DsProAgyBo._AgentBaseRateChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAccountCATRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAccountCATRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sAccountCAT = v_sAccountCAT
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAccountCATResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAccountCAT(inValue)
            Return retVal.GetAgentAccountCATResult
        End Function
        
        ''' <summary>
        ''' Forwards the not-account-category lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentNotAccountCAT(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentNotAccountCATRequest) As PelnoVik.RS_QUAMEFEN.GetAgentNotAccountCATResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentNotAccountCAT
            Return MyBase.Channel.GetAgentNotAccountCAT(request)
        End Function
        
        ''' <summary>
        ''' Same arguments and result type as GetAgentAccountCAT. Only the request message type
        ''' differs, so swapping the two calls changes which operation runs.
        ''' </summary>
        Public Function GetAgentNotAccountCAT(ByVal v_sAgentCode As String, ByVal v_sAccountCAT As String) As DsProAgyBo._AgentBaseRateChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentNotAccountCATRequest = New PelnoVik.RS_QUAMEFEN.GetAgentNotAccountCATRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sAccountCAT = v_sAccountCAT
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentNotAccountCATResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentNotAccountCAT(inValue)
            Return retVal.GetAgentNotAccountCATResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentBaseRate(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentBaseRateRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentBaseRateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentBaseRate
            ' Renamed implementation that forwards the base-rate update message to the channel.
            Return MyBase.Channel.UpdateAgentBaseRate(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentBaseRateChartCalsavo table that all the base-rate lookups here return. The
        ''' response is discarded.
        ''' </summary>
        Public Sub UpdateAgentBaseRate(ByVal v_DT As DsProAgyBo._AgentBaseRateChartCalsavoDataTable)
            ' The table is placed into the request without copying or filtering rows.
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentBaseRateRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentBaseRateRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentBaseRate(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the base-rate delete request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeleteAgentBaseRate(ByVal request As PelnoVik.RS_QUAMEFEN.DeleteAgentBaseRateRequest) As PelnoVik.RS_QUAMEFEN.DeleteAgentBaseRateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.DeleteAgentBaseRate
            Return MyBase.Channel.DeleteAgentBaseRate(request)
        End Function
        
        ''' <summary>
        ''' Deletes by four keys. The second parameter is named v_sEffectiveDate but is a Date, so a
        ''' String argument will not compile under Option Strict.
        ''' </summary>
        Public Sub DeleteAgentBaseRate(ByVal v_sAgentCode As String, ByVal v_sEffectiveDate As Date, ByVal v_sAssetClass As String, ByVal v_sAccountCAT As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.DeleteAgentBaseRateRequest = New PelnoVik.RS_QUAMEFEN.DeleteAgentBaseRateRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sEffectiveDate = v_sEffectiveDate
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sAccountCAT = v_sAccountCAT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).DeleteAgentBaseRate(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the asset-class-date lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAssetClassDate(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAssetClassDate
            Return MyBase.Channel.GetAgentAssetClassDate(request)
        End Function
        
        ''' <summary>
        ''' Takes the same four keys as DeleteAgentBaseRate. The Small and Big variants below share
        ''' this exact signature and result type.
        ''' </summary>
        Public Function GetAgentAssetClassDate(ByVal v_sAgentCode As String, ByVal v_sEffectiveDate As Date, ByVal v_sAssetClass As String, ByVal v_sAccountCAT As String) As DsProAgyBo._AgentBaseRateChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sEffectiveDate = v_sEffectiveDate
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sAccountCAT = v_sAccountCAT
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAssetClassDate(inValue)
            Return retVal.GetAgentAssetClassDateResult
        End Function
        
        ''' <summary>
        ''' Forwards the Small asset-class-date request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAssetClassDateSmall(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateSmallRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateSmallResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAssetClassDateSmall
            Return MyBase.Channel.GetAgentAssetClassDateSmall(request)
        End Function
        
        ''' <summary>
        ''' Identical parameters and result to GetAgentAssetClassDate. Only the request and response
        ''' message types differ, and with them the operation the service runs.
        ''' </summary>
        Public Function GetAgentAssetClassDateSmall(ByVal v_sAgentCode As String, ByVal v_sEffectiveDate As Date, ByVal v_sAssetClass As String, ByVal v_sAccountCAT As String) As DsProAgyBo._AgentBaseRateChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateSmallRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateSmallRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sEffectiveDate = v_sEffectiveDate
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sAccountCAT = v_sAccountCAT
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateSmallResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAssetClassDateSmall(inValue)
            Return retVal.GetAgentAssetClassDateSmallResult
        End Function
        
        ''' <summary>
        ''' Forwards the Big asset-class-date request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAssetClassDateBig(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateBigRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateBigResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAssetClassDateBig
            Return MyBase.Channel.GetAgentAssetClassDateBig(request)
        End Function
        
        ''' <summary>
        ''' Third member of the asset-class-date family; the arguments are copied field for field,
        ''' in the same order as the other two.
        ''' </summary>
        Public Function GetAgentAssetClassDateBig(ByVal v_sAgentCode As String, ByVal v_sEffectiveDate As Date, ByVal v_sAssetClass As String, ByVal v_sAccountCAT As String) As DsProAgyBo._AgentBaseRateChartCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateBigRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateBigRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sEffectiveDate = v_sEffectiveDate
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sAccountCAT = v_sAccountCAT
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAssetClassDateBigResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAssetClassDateBig(inValue)
            Return retVal.GetAgentAssetClassDateBigResult
        End Function
        
        ''' <summary>
        ''' Forwards the trailer-commission lookup by date, category and rank to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTrailerCommByDateAgentCommNRank(ByVal request As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommNRankRequest) As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommNRankResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetTrailerCommByDateAgentCommNRank
            Return MyBase.Channel.GetTrailerCommByDateAgentCommNRank(request)
        End Function
        
        ''' <summary>
        ''' Returns an _AgentTrailerCommCalsavo table. The RankNCurr variant adds a currency key to
        ''' these three and returns the same type.
        ''' </summary>
        Public Function GetTrailerCommByDateAgentCommNRank(ByVal v_dtEffectiveDate As Date, ByVal v_sAgentComm As String, ByVal v_iRank As Integer) As DsProAgyBo._AgentTrailerCommCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommNRankRequest = New PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommNRankRequest()
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_sAgentComm = v_sAgentComm
            inValue.v_iRank = v_iRank
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommNRankResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetTrailerCommByDateAgentCommNRank(inValue)
            Return retVal.GetTrailerCommByDateAgentCommNRankResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentTrailerComm(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentTrailerCommRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentTrailerCommResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentTrailerComm
            ' Renamed implementation that forwards the trailer-commission update message to the
            ' channel.
            Return MyBase.Channel.UpdateAgentTrailerComm(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentTrailerCommCalsavo table. UTF trailer rows use a different type and go
        ''' through UpdateAgentUTFTrailerComm instead.
        ''' </summary>
        Public Sub UpdateAgentTrailerComm(ByVal v_DT As DsProAgyBo._AgentTrailerCommCalsavoDataTable)
            ' The table is sent as given; nothing separates UTF rows out here, so a caller mixing
            ' them would have to split them beforehand.
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentTrailerCommRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentTrailerCommRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentTrailerComm(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the trailer-commission lookup that includes currency to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTrailerCommByDateAgentCommRankNCurr(ByVal request As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommRankNCurrRequest) As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommRankNCurrResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetTrailerCommByDateAgentCommRankNCurr
            Return MyBase.Channel.GetTrailerCommByDateAgentCommRankNCurr(request)
        End Function
        
        ''' <summary>
        ''' Adds v_sCurr to the three keys of GetTrailerCommByDateAgentCommNRank; the result can go
        ''' to UpdateAgentTrailerComm.
        ''' </summary>
        Public Function GetTrailerCommByDateAgentCommRankNCurr(ByVal v_dtEffectiveDate As Date, ByVal v_sAgentComm As String, ByVal v_iRank As Integer, ByVal v_sCurr As String) As DsProAgyBo._AgentTrailerCommCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommRankNCurrRequest = New PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommRankNCurrRequest()
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_sAgentComm = v_sAgentComm
            inValue.v_iRank = v_iRank
            inValue.v_sCurr = v_sCurr
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetTrailerCommByDateAgentCommRankNCurrResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetTrailerCommByDateAgentCommRankNCurr(inValue)
            Return retVal.GetTrailerCommByDateAgentCommRankNCurrResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentUTFTrailerComm(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentUTFTrailerCommRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentUTFTrailerCommResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentUTFTrailerComm
            ' Renamed implementation that forwards the UTF trailer update message to the channel.
            Return MyBase.Channel.UpdateAgentUTFTrailerComm(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentUTFTrailerCommCalsavo table returned by
        ''' GetUTFTrailerCommByDateAgentCommNUTFComm. The response is discarded.
        ''' </summary>
        Public Sub UpdateAgentUTFTrailerComm(ByVal v_DT As DsProAgyBo._AgentUTFTrailerCommCalsavoDataTable)
            ' The table is handed to the request as is.
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentUTFTrailerCommRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentUTFTrailerCommRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentUTFTrailerComm(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the UTF trailer-commission lookup message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetUTFTrailerCommByDateAgentCommNUTFComm(ByVal request As PelnoVik.RS_QUAMEFEN.GetUTFTrailerCommByDateAgentCommNUTFCommRequest) As PelnoVik.RS_QUAMEFEN.GetUTFTrailerCommByDateAgentCommNUTFCommResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetUTFTrailerCommByDateAgentCommNUTFComm
            Return MyBase.Channel.GetUTFTrailerCommByDateAgentCommNUTFComm(request)
        End Function
        
        ''' <summary>
        ''' Keys are an effective date, an agent commission code and a UTF commission code. The
        ''' result is the only type UpdateAgentUTFTrailerComm accepts.
        ''' </summary>
        Public Function GetUTFTrailerCommByDateAgentCommNUTFComm(ByVal v_dtEffectiveDate As Date, ByVal v_sAgentComm As String, ByVal v_sUTFComm As String) As DsProAgyBo._AgentUTFTrailerCommCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetUTFTrailerCommByDateAgentCommNUTFCommRequest = New PelnoVik.RS_QUAMEFEN.GetUTFTrailerCommByDateAgentCommNUTFCommRequest()
            inValue.v_dtEffectiveDate = v_dtEffectiveDate
            inValue.v_sAgentComm = v_sAgentComm
            inValue.v_sUTFComm = v_sUTFComm
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetUTFTrailerCommByDateAgentCommNUTFCommResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetUTFTrailerCommByDateAgentCommNUTFComm(inValue)
            Return retVal.GetUTFTrailerCommByDateAgentCommNUTFCommResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetDataByCampaignCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetDataByCampaignCodeRequest) As PelnoVik.RS_QUAMEFEN.GetDataByCampaignCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetDataByCampaignCode
            ' Renamed implementation that forwards the by-campaign lookup to the channel.
            Return MyBase.Channel.GetDataByCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the _AgentCampaignCalsavo table that UpdateAgentCampaign accepts.
        ''' </summary>
        Public Function GetDataByCampaignCode(ByVal v_campaigncode As String) As DsProAgyBo._AgentCampaignCalsavoDataTable
            ' The campaign code is the single key sent.
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetDataByCampaignCodeRequest = New PelnoVik.RS_QUAMEFEN.GetDataByCampaignCodeRequest()
            inValue.v_campaigncode = v_campaigncode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetDataByCampaignCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetDataByCampaignCode(inValue)
            Return retVal.GetDataByCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the campaign lookup by code and date range to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataByAgentCommNStartEndDate(ByVal request As PelnoVik.RS_QUAMEFEN.GetDataByAgentCommNStartEndDateRequest) As PelnoVik.RS_QUAMEFEN.GetDataByAgentCommNStartEndDateResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetDataByAgentCommNStartEndDate
            Return MyBase.Channel.GetDataByAgentCommNStartEndDate(request)
        End Function
        
        ''' <summary>
        ''' Its first argument fills the request's v_campaigncode field. The start and end Dates are
        ''' sent unchecked, and the result type matches GetDataByCampaignCode.
        ''' </summary>
        Public Function GetDataByAgentCommNStartEndDate(ByVal v_campaigncode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date) As DsProAgyBo._AgentCampaignCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetDataByAgentCommNStartEndDateRequest = New PelnoVik.RS_QUAMEFEN.GetDataByAgentCommNStartEndDateRequest()
            inValue.v_campaigncode = v_campaigncode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetDataByAgentCommNStartEndDateResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetDataByAgentCommNStartEndDate(inValue)
            Return retVal.GetDataByAgentCommNStartEndDateResult
        End Function
        
        ''' <summary>
        ''' Renamed implementation that forwards the campaign update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentCampaign(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentCampaignRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentCampaignResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentCampaign
            Return MyBase.Channel.UpdateAgentCampaign(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentCampaignCalsavo table returned by either campaign lookup.
        ''' </summary>
        Public Sub UpdateAgentCampaign(ByVal v_DT As DsProAgyBo._AgentCampaignCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentCampaignRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentCampaignRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentCampaign(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the active-campaign request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetActiveCampaignCode(ByVal request As PelnoVik.RS_QUAMEFEN.GetActiveCampaignCodeRequest) As PelnoVik.RS_QUAMEFEN.GetActiveCampaignCodeResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetActiveCampaignCode
            Return MyBase.Channel.GetActiveCampaignCode(request)
        End Function
        
        ''' <summary>
        ''' Returns a single campaign code String for an agent on a trade date. When no campaign
        ''' applies, the caller receives whatever the response holds, possibly Nothing.
        ''' </summary>
        Public Function GetActiveCampaignCode(ByVal v_sAgentCode As String, ByVal v_dtTradeDate As Date) As String
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetActiveCampaignCodeRequest = New PelnoVik.RS_QUAMEFEN.GetActiveCampaignCodeRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetActiveCampaignCodeResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetActiveCampaignCode(inValue)
            Return retVal.GetActiveCampaignCodeResult
        End Function
        
        ''' <summary>
        ''' Forwards the master-agent history request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMasterAgentHst(ByVal request As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstRequest) As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetMasterAgentHst
            Return MyBase.Channel.GetMasterAgentHst(request)
        End Function
        
        ''' <summary>
        ''' Sends five filters, a history Date and four strings. The _AgentMasterHst result is the
        ''' type UpdateMasterAgentHst takes.
        ''' </summary>
        Public Function GetMasterAgentHst(ByVal v_dtHistoryDate As Date, ByVal v_sAgentCode As String, ByVal v_sSubAgentCode As String, ByVal v_sCommAssetClass As String, ByVal v_sFundCommCat As String) As DsProAgyBo._AgentMasterHstDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstRequest = New PelnoVik.RS_QUAMEFEN.GetMasterAgentHstRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sSubAgentCode = v_sSubAgentCode
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sFundCommCat = v_sFundCommCat
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetMasterAgentHst(inValue)
            Return retVal.GetMasterAgentHstResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateMasterAgentHst(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentHstRequest) As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentHstResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateMasterAgentHst
            ' Renamed implementation that forwards the master-agent history update message to the
            ' channel.
            Return MyBase.Channel.UpdateMasterAgentHst(request)
        End Function
        
        ''' <summary>
        ''' The response is discarded after the update is sent.
        ''' </summary>
        Public Sub UpdateMasterAgentHst(ByVal v_DT As DsProAgyBo._AgentMasterHstDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentHstRequest = New PelnoVik.RS_QUAMEFEN.UpdateMasterAgentHstRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateMasterAgentHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the agent-pair creation request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CreateAgentPair(ByVal request As PelnoVik.RS_QUAMEFEN.CreateAgentPairRequest) As PelnoVik.RS_QUAMEFEN.CreateAgentPairResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.CreateAgentPair
            Return MyBase.Channel.CreateAgentPair(request)
        End Function
        
        ''' <summary>
        ''' Sends a Date and a category and returns nothing, so the created pairs are not visible to
        ''' the caller without a later lookup.
        ''' </summary>
        Public Sub CreateAgentPair(ByVal v_stDate As Date, ByVal v_sAgentComCat As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.CreateAgentPairRequest = New PelnoVik.RS_QUAMEFEN.CreateAgentPairRequest()
            inValue.v_stDate = v_stDate
            inValue.v_sAgentComCat = v_sAgentComCat
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).CreateAgentPair(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the master-agent history view request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMasterAgentHstView(ByVal request As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstViewRequest) As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstViewResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetMasterAgentHstView
            Return MyBase.Channel.GetMasterAgentHstView(request)
        End Function
        
        ''' <summary>
        ''' Takes three filters and returns a pGetAgentMasterHstView table, a different type from
        ''' _AgentMasterHst, so its rows cannot be passed to UpdateMasterAgentHst as they are.
        ''' </summary>
        Public Function GetMasterAgentHstView(ByVal v_dtHistoryDate As Date, ByVal v_sAgentCode As String, ByVal v_sAgentCommCat As String) As DsProAgyBo.pGetAgentMasterHstViewDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstViewRequest = New PelnoVik.RS_QUAMEFEN.GetMasterAgentHstViewRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sAgentCommCat = v_sAgentCommCat
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetMasterAgentHstViewResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetMasterAgentHstView(inValue)
            Return retVal.GetMasterAgentHstViewResult
        End Function
        
        ''' <summary>
        ''' Forwards the special master-agent lookup by full key to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMasterAgentSpecialByPrimaryKey(ByVal request As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByPrimaryKeyRequest) As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByPrimaryKeyResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetMasterAgentSpecialByPrimaryKey
            Return MyBase.Channel.GetMasterAgentSpecialByPrimaryKey(request)
        End Function
        
        ''' <summary>
        ''' Sends four keys, base agent, entitled agent, asset class and fund category. The result
        ''' type matches GetMasterAgentSpecialByBaseAgent.
        ''' </summary>
        Public Function GetMasterAgentSpecialByPrimaryKey(ByVal v_sBaseAgent As String, ByVal v_sEntitledAgent As String, ByVal v_sCommAssetClass As String, ByVal v_sFundCommCat As String) As DsProAgyBo._AgentMasterSpecialCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByPrimaryKeyRequest = New PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByPrimaryKeyRequest()
            inValue.v_sBaseAgent = v_sBaseAgent
            inValue.v_sEntitledAgent = v_sEntitledAgent
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sFundCommCat = v_sFundCommCat
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByPrimaryKeyResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetMasterAgentSpecialByPrimaryKey(inValue)
            Return retVal.GetMasterAgentSpecialByPrimaryKeyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateMasterAgentSpecialCalsavo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentSpecialCalsavoRequest) As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentSpecialCalsavoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateMasterAgentSpecialCalsavo
            ' Renamed implementation that forwards the special master-agent update to the channel.
            Return MyBase.Channel.UpdateMasterAgentSpecialCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the _AgentMasterSpecialCalsavo table from either special lookup; the response is
        ''' ignored.
        ''' </summary>
        Public Sub UpdateMasterAgentSpecialCalsavo(ByVal v_DT As DsProAgyBo._AgentMasterSpecialCalsavoDataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateMasterAgentSpecialCalsavoRequest = New PelnoVik.RS_QUAMEFEN.UpdateMasterAgentSpecialCalsavoRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateMasterAgentSpecialCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the special lookup by base agent to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetMasterAgentSpecialByBaseAgent(ByVal request As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByBaseAgentRequest) As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByBaseAgentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetMasterAgentSpecialByBaseAgent
            Return MyBase.Channel.GetMasterAgentSpecialByBaseAgent(request)
        End Function
        
        ''' <summary>
        ''' Drops the entitled-agent key from the primary-key lookup, and so can return every
        ''' entitled agent for the base agent.
        ''' </summary>
        Public Function GetMasterAgentSpecialByBaseAgent(ByVal v_sBaseAgent As String, ByVal v_sCommAssetClass As String, ByVal v_sFundCommCat As String) As DsProAgyBo._AgentMasterSpecialCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByBaseAgentRequest = New PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByBaseAgentRequest()
            inValue.v_sBaseAgent = v_sBaseAgent
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sFundCommCat = v_sFundCommCat
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetMasterAgentSpecialByBaseAgentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetMasterAgentSpecialByBaseAgent(inValue)
            Return retVal.GetMasterAgentSpecialByBaseAgentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetProcessSequecebyRootScript(ByVal request As PelnoVik.RS_QUAMEFEN.GetProcessSequecebyRootScriptRequest) As PelnoVik.RS_QUAMEFEN.GetProcessSequecebyRootScriptResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetProcessSequecebyRootScript
            ' Renamed implementation that forwards the process-sequence lookup to the channel.
            Return MyBase.Channel.GetProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Returns an _AgencyProcessSequenceCalsavo table for one root script. The non-selected and
        ''' all-sequence variants take the same single key and return the same type.
        ''' </summary>
        Public Function GetProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetProcessSequecebyRootScriptRequest = New PelnoVik.RS_QUAMEFEN.GetProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetProcessSequecebyRootScript(inValue)
            Return retVal.GetProcessSequecebyRootScriptResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetNonSelectedScriptByRootScript(ByVal request As PelnoVik.RS_QUAMEFEN.GetNonSelectedScriptByRootScriptRequest) As PelnoVik.RS_QUAMEFEN.GetNonSelectedScriptByRootScriptResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetNonSelectedScriptByRootScript
            ' Renamed implementation that forwards the non-selected-script lookup to the channel.
            Return MyBase.Channel.GetNonSelectedScriptByRootScript(request)
        End Function
        
        ''' <summary>
        ''' Same key and result type as GetProcessSequecebyRootScript, but a separate request
        ''' message and so a separate operation.
        ''' </summary>
        Public Function GetNonSelectedScriptByRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetNonSelectedScriptByRootScriptRequest = New PelnoVik.RS_QUAMEFEN.GetNonSelectedScriptByRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetNonSelectedScriptByRootScriptResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetNonSelectedScriptByRootScript(inValue)
            Return retVal.GetNonSelectedScriptByRootScriptResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAllProcessSequecebyRootScript(ByVal request As PelnoVik.RS_QUAMEFEN.GetAllProcessSequecebyRootScriptRequest) As PelnoVik.RS_QUAMEFEN.GetAllProcessSequecebyRootScriptResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAllProcessSequecebyRootScript
            ' Renamed implementation that forwards the all-sequence lookup message to the channel.
            Return MyBase.Channel.GetAllProcessSequecebyRootScript(request)
        End Function
        
        ''' <summary>
        ''' Third root-script lookup; only the request and response types tell it apart from the
        ''' other two.
        ''' </summary>
        Public Function GetAllProcessSequecebyRootScript(ByVal v_sRootScript As String) As DsProAgyBo._AgencyProcessSequenceCalsavoDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAllProcessSequecebyRootScriptRequest = New PelnoVik.RS_QUAMEFEN.GetAllProcessSequecebyRootScriptRequest()
            inValue.v_sRootScript = v_sRootScript
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAllProcessSequecebyRootScriptResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAllProcessSequecebyRootScript(inValue)
            Return retVal.GetAllProcessSequecebyRootScriptResult
        End Function
        
        ''' <summary>
        ''' Forwards the process-sequence update message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function UpdateProcessSequenceCalsavo(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateProcessSequenceCalsavoRequest) As PelnoVik.RS_QUAMEFEN.UpdateProcessSequenceCalsavoResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateProcessSequenceCalsavo
            Return MyBase.Channel.UpdateProcessSequenceCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped DataTable, so an _AgencyProcessSequenceCalsavo table from the
        ''' root-script lookups converts implicitly. It returns the response's Boolean.
        ''' </summary>
        Public Function UpdateProcessSequenceCalsavo(ByVal v_DT As System.Data.DataTable, ByVal v_sProcessTypeID As String) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateProcessSequenceCalsavoRequest = New PelnoVik.RS_QUAMEFEN.UpdateProcessSequenceCalsavoRequest()
            inValue.v_DT = v_DT
            ' The process type id is sent beside the table. Nothing checks that the rows belong to
            ' that type.
            inValue.v_sProcessTypeID = v_sProcessTypeID
            Dim retVal As PelnoVik.RS_QUAMEFEN.UpdateProcessSequenceCalsavoResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateProcessSequenceCalsavo(inValue)
            Return retVal.UpdateProcessSequenceCalsavoResult
        End Function
        
        ''' <summary>
        ''' Forwards the outstanding-payment total request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetTotalAgentOutstandingPayment(ByVal request As PelnoVik.RS_QUAMEFEN.GetTotalAgentOutstandingPaymentRequest) As PelnoVik.RS_QUAMEFEN.GetTotalAgentOutstandingPaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetTotalAgentOutstandingPayment
            Return MyBase.Channel.GetTotalAgentOutstandingPayment(request)
        End Function
        
        ''' <summary>
        ''' v_sExternalFlag is a String here, while GetAgentOverrideByAgentNPaymentDetails takes its
        ''' external flag as an Integer. Callers pass the text form.
        ''' </summary>
        Public Function GetTotalAgentOutstandingPayment(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String, ByVal v_sCommAssetClass As String, ByVal v_sExternalFlag As String) As DsProAgyBo.spGetTotalAgentOutstandingPmtByCommClassDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetTotalAgentOutstandingPaymentRequest = New PelnoVik.RS_QUAMEFEN.GetTotalAgentOutstandingPaymentRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sExternalFlag = v_sExternalFlag
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetTotalAgentOutstandingPaymentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetTotalAgentOutstandingPayment(inValue)
            Return retVal.GetTotalAgentOutstandingPaymentResult
        End Function
        
        ''' <summary>
        ''' Forwards the account-summary request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAccountSummary(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAccountSummaryRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAccountSummaryResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAccountSummary
            Return MyBase.Channel.GetAgentAccountSummary(request)
        End Function
        
        ''' <summary>
        ''' Keys are a close Date and an agent code. GetAgentAccountDetails takes the same pair but
        ''' returns a different table type.
        ''' </summary>
        Public Function GetAgentAccountSummary(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommSumDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAccountSummaryRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAccountSummaryRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAccountSummaryResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAccountSummary(inValue)
            Return retVal.GetAgentAccountSummaryResult
        End Function
        
        ''' <summary>
        ''' Forwards the account-details request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentAccountDetails(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentAccountDetailsRequest) As PelnoVik.RS_QUAMEFEN.GetAgentAccountDetailsResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentAccountDetails
            Return MyBase.Channel.GetAgentAccountDetails(request)
        End Function
        
        ''' <summary>
        ''' Same arguments as GetAgentAccountSummary. The spGetAgentAccountCommDetails type it
        ''' returns cannot be merged with the summary table.
        ''' </summary>
        Public Function GetAgentAccountDetails(ByVal v_dtCloseDate As Date, ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentAccountCommDetailsDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentAccountDetailsRequest = New PelnoVik.RS_QUAMEFEN.GetAgentAccountDetailsRequest()
            inValue.v_dtCloseDate = v_dtCloseDate
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentAccountDetailsResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentAccountDetails(inValue)
            Return retVal.GetAgentAccountDetailsResult
        End Function
        
        ''' <summary>
        ''' Forwards the add-payment request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddAgentPayment(ByVal request As PelnoVik.RS_QUAMEFEN.AddAgentPaymentRequest) As PelnoVik.RS_QUAMEFEN.AddAgentPaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.AddAgentPayment
            Return MyBase.Channel.AddAgentPayment(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped table plus a payment Date, asset class and external-flag String. The
        ''' response is discarded, so no count or id of created payments comes back.
        ''' </summary>
        Public Sub AddAgentPayment(ByVal v_DT As System.Data.DataTable, ByVal v_dtPaymentDate As Date, ByVal v_sCommAssetClass As String, ByVal v_sExtFlag As String)
            Dim inValue As PelnoVik.RS_QUAMEFEN.AddAgentPaymentRequest = New PelnoVik.RS_QUAMEFEN.AddAgentPaymentRequest()
            inValue.v_DT = v_DT
            inValue.v_dtPaymentDate = v_dtPaymentDate
            inValue.v_sCommAssetClass = v_sCommAssetClass
            inValue.v_sExtFlag = v_sExtFlag
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).AddAgentPayment(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the payment-reversal request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RevAgentPayment(ByVal request As PelnoVik.RS_QUAMEFEN.RevAgentPaymentRequest) As PelnoVik.RS_QUAMEFEN.RevAgentPaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.RevAgentPayment
            Return MyBase.Channel.RevAgentPayment(request)
        End Function
        
        ''' <summary>
        ''' Sends the rows to reverse and one reversal Date for all of them. A per-row date is not
        ''' supported by this signature.
        ''' </summary>
        Public Sub RevAgentPayment(ByVal v_DT As System.Data.DataTable, ByVal v_dtRevDate As Date)
            Dim inValue As PelnoVik.RS_QUAMEFEN.RevAgentPaymentRequest = New PelnoVik.RS_QUAMEFEN.RevAgentPaymentRequest()
            inValue.v_DT = v_DT
            inValue.v_dtRevDate = v_dtRevDate
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).RevAgentPayment(inValue)
        End Sub
        
        ''' <summary>
        ''' Forwards the payment-transaction lookup to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentPaymentTran(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranRequest) As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentPaymentTran
            Return MyBase.Channel.GetAgentPaymentTran(request)
        End Function
        
        ''' <summary>
        ''' Returns an _AgentPaymentTrn table for an agent and payment Date.
        ''' GetAgentPaymentTranNotGeneratedFile returns this same type.
        ''' </summary>
        Public Function GetAgentPaymentTran(ByVal v_sAgentCode As String, ByVal v_dtPaymentDate As Date) As DsProAgyBo._AgentPaymentTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranRequest = New PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentPaymentTran(inValue)
            Return retVal.GetAgentPaymentTranResult
        End Function
        
        ''' <summary>
        ''' Forwards the payment-transaction view request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAgentPaymentTranView(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranViewRequest) As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranViewResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentPaymentTranView
            Return MyBase.Channel.GetAgentPaymentTranView(request)
        End Function
        
        ''' <summary>
        ''' Same keys as GetAgentPaymentTran but returns the pvGetAgentPaymentTrnData view type,
        ''' which is a different table type.
        ''' </summary>
        Public Function GetAgentPaymentTranView(ByVal v_sAgentCode As String, ByVal v_dtPaymentDate As Date) As DsProAgyBo.pvGetAgentPaymentTrnDataDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranViewRequest = New PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranViewRequest()
            inValue.v_sAgentCode = v_sAgentCode
            inValue.v_dtPaymentDate = v_dtPaymentDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranViewResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentPaymentTranView(inValue)
            Return retVal.GetAgentPaymentTranViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_UpdateAgentPmtReference(ByVal request As PelnoVik.RS_QUAMEFEN.UpdateAgentPmtReferenceRequest) As PelnoVik.RS_QUAMEFEN.UpdateAgentPmtReferenceResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.UpdateAgentPmtReference
            ' Renamed implementation that forwards the payment-reference update to the channel.
            Return MyBase.Channel.UpdateAgentPmtReference(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped table, so any typed payment table can be passed; its columns are not
        ''' checked here.
        ''' </summary>
        Public Sub UpdateAgentPmtReference(ByVal v_DT As System.Data.DataTable)
            Dim inValue As PelnoVik.RS_QUAMEFEN.UpdateAgentPmtReferenceRequest = New PelnoVik.RS_QUAMEFEN.UpdateAgentPmtReferenceRequest()
            inValue.v_DT = v_DT
            CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).UpdateAgentPmtReference(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentPaymentTranNotGeneratedFile(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranNotGeneratedFileRequest) As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranNotGeneratedFileResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentPaymentTranNotGeneratedFile
            ' Renamed implementation that forwards the not-generated-file lookup to the channel.
            Return MyBase.Channel.GetAgentPaymentTranNotGeneratedFile(request)
        End Function
        
        ''' <summary>
        ''' Needs only the agent code, with no payment date, and returns the same _AgentPaymentTrn
        ''' type as GetAgentPaymentTran.
        ''' </summary>
        Public Function GetAgentPaymentTranNotGeneratedFile(ByVal v_sAgentCode As String) As DsProAgyBo._AgentPaymentTrnDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranNotGeneratedFileRequest = New PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranNotGeneratedFileRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentPaymentTranNotGeneratedFileResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentPaymentTranNotGeneratedFile(inValue)
            Return retVal.GetAgentPaymentTranNotGeneratedFileResult
        End Function
        
        ''' <summary>
        ''' Forwards the payment view request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPaymentView(ByVal request As PelnoVik.RS_QUAMEFEN.GetPaymentViewRequest) As PelnoVik.RS_QUAMEFEN.GetPaymentViewResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetPaymentView
            Return MyBase.Channel.GetPaymentView(request)
        End Function
        
        ''' <summary>
        ''' v_iMode is an Integer sent alongside a code, a transaction code and a Date range. The
        ''' wrapper does not branch on the mode; it copies all five fields regardless.
        ''' </summary>
        Public Function GetPaymentView(ByVal v_iMode As Integer, ByVal v_sCode As String, ByVal v_sTrnCode As String, ByVal v_dStartDate As Date, ByVal v_dEndDate As Date) As DsProAgyBo.sp_GetPaymentViewDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetPaymentViewRequest = New PelnoVik.RS_QUAMEFEN.GetPaymentViewRequest()
            inValue.v_iMode = v_iMode
            inValue.v_sCode = v_sCode
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_dStartDate = v_dStartDate
            inValue.v_dEndDate = v_dEndDate
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetPaymentViewResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetPaymentView(inValue)
            Return retVal.GetPaymentViewResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_CancelPayment(ByVal request As PelnoVik.RS_QUAMEFEN.CancelPaymentRequest) As PelnoVik.RS_QUAMEFEN.CancelPaymentResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.CancelPayment
            ' Renamed implementation that forwards the cancel request to the channel.
            Return MyBase.Channel.CancelPayment(request)
        End Function
        
        ''' <summary>
        ''' Takes an untyped table and returns the response's Boolean, the same pattern as
        ''' SettlePayment.
        ''' </summary>
        Public Function CancelPayment(ByVal v_DT As System.Data.DataTable) As Boolean
            Dim inValue As PelnoVik.RS_QUAMEFEN.CancelPaymentRequest = New PelnoVik.RS_QUAMEFEN.CancelPaymentRequest()
            inValue.v_DT = v_DT
            Dim retVal As PelnoVik.RS_QUAMEFEN.CancelPaymentResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).CancelPayment(inValue)
            Return retVal.CancelPaymentResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_QUAMEFEN_ISDFCPService_GetAgentListing(ByVal request As PelnoVik.RS_QUAMEFEN.GetAgentListingRequest) As PelnoVik.RS_QUAMEFEN.GetAgentListingResponse Implements PelnoVik.RS_QUAMEFEN.ISDFCPService.GetAgentListing
            ' Renamed implementation that forwards the agent-listing lookup to the channel.
            Return MyBase.Channel.GetAgentListing(request)
        End Function
        
        ''' <summary>
        ''' Returns an spGetAgentListing table for one agent code. As in every wrapper, channel
        ''' exceptions propagate before the result is read.
        ''' </summary>
        Public Function GetAgentListing(ByVal v_sAgentCode As String) As DsProAgyBo.spGetAgentListingDataTable
            Dim inValue As PelnoVik.RS_QUAMEFEN.GetAgentListingRequest = New PelnoVik.RS_QUAMEFEN.GetAgentListingRequest()
            inValue.v_sAgentCode = v_sAgentCode
            Dim retVal As PelnoVik.RS_QUAMEFEN.GetAgentListingResponse = CType(Me,PelnoVik.RS_QUAMEFEN.ISDFCPService).GetAgentListing(inValue)
            Return retVal.GetAgentListingResult
        End Function
    End Class
End Namespace
