' Gives the rest of the program a typed, synchronous way to call the remote portfolio service over
' WCF by extending ClientBase over the IRadarPortFolioService contract. Most operations appear
' twice. One member takes the request message object, implements the contract and hands the
' message straight to the channel. A wrapper takes plain arguments, fills a new request object,
' calls the first member through the interface and unwraps the reply. Where a wrapper parameter is
' ByRef, the value goes out in the request and the caller's variable is overwritten from the reply
' afterwards. GenCSVRamEcl and UpdateMstFromSPPIHst instead take plain arguments in the contract
' itself, and every call shares the one channel and endpoint fixed when the client was
' constructed.
Option Strict On
Option Explicit On


Namespace RS_GarleNo
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, so
    ''' stopping inside one needs an explicit breakpoint there. ClientBase creates the channel on
    ''' the first read of Channel, and the first operation call opens it. After a communication
    ''' failure the channel can become Faulted, and later calls on the same instance then throw, so
    ''' a new client has to be constructed rather than reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class RadarPortFolioServiceClient
        Inherits System.ServiceModel.ClientBase(Of RS_GarleNo.IRadarPortFolioService)
        Implements RS_GarleNo.IRadarPortFolioService
        
        ''' <summary>
        ''' Uses the endpoint for this contract from the application's configuration. ClientBase
        ''' throws at construction if the configuration holds no endpoint for the contract or more
        ''' than one, because it has no way to choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration. The name has to match an endpoint
        ''' configured for this contract, or construction throws before any call is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry but replaces its
        ''' address with the string given. The string is turned into an EndpointAddress, so it must
        ''' be a well-formed absolute address or construction fails.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller supplies a ready EndpointAddress. That object
        ''' can carry identity or headers as well as the URI, which a plain string cannot express.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses named configuration entirely, because binding and address both come from code.
        ''' Use this form when the endpoint is decided at runtime, since no endpoint name is looked
        ''' up.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this message-level member from IntelliSense under default
        ''' editor settings, which steers callers to the plain-argument GetGSTByUploadFlag. With its
        ''' prefixed name, the operation can be reached only under this long name or through the
        ''' interface, and the interface route is the one the wrapper uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetGSTByUploadFlag(ByVal request As RS_GarleNo.GetGSTByUploadFlagRequest) As RS_GarleNo.GetGSTByUploadFlagResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTByUploadFlag
            ' Channel is the proxy ClientBase builds for the contract. The request object goes out
            ' exactly as received, with no null or content check at this level, so a Nothing
            ' request fails inside the channel rather than here.
            Return MyBase.Channel.GetGSTByUploadFlag(request)
        End Function
        
        ''' <summary>
        ''' The integer flag is wrapped in a request message, and any Integer value is accepted,
        ''' zero and negative values included, because no range is checked before sending.
        ''' </summary>
        Public Function GetGSTByUploadFlag(ByVal v_iFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim inValue As RS_GarleNo.GetGSTByUploadFlagRequest = New RS_GarleNo.GetGSTByUploadFlagRequest()
            inValue.v_iFlag = v_iFlag
            ' The cast to the interface is what routes this call to the Implements member above.
            ' Calling GetGSTByUploadFlag on Me with a request object would not compile, because
            ' the class exposes no public member of that name taking a request.
            Dim retVal As RS_GarleNo.GetGSTByUploadFlagResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTByUploadFlag(inValue)
            ' Only the result table is taken from the reply. If that field is Nothing, Nothing is
            ' handed back unchanged, so callers should test for it before reading Rows.
            Return retVal.GetGSTByUploadFlagResult
        End Function
        
        ''' <summary>
        ''' This message-contract member shares the wrapper's name. VB overload resolution tells
        ''' them apart by parameter type, so passing a GetGSTRateCalsavoRequest selects this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTRateCalsavo(ByVal request As RS_GarleNo.GetGSTRateCalsavoRequest) As RS_GarleNo.GetGSTRateCalsavoResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTRateCalsavo
            ' The message goes to the channel unchanged. A fault or transport error surfaces here
            ' as an exception from the channel call, so the wrapper never reaches its Return in
            ' that case.
            Return MyBase.Channel.GetGSTRateCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and sends an empty request, so the rows that come back depend
        ''' entirely on the service side and not on anything chosen here.
        ''' </summary>
        Public Function GetGSTRateCalsavo() As DsProGenGST.aaAAAVATRateCalsavoDataTable
            Dim inValue As RS_GarleNo.GetGSTRateCalsavoRequest = New RS_GarleNo.GetGSTRateCalsavoRequest()
            ' Going through the interface keeps this call on the contract member even though the
            ' class also has an overload of the same name that takes a request.
            Dim retVal As RS_GarleNo.GetGSTRateCalsavoResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTRateCalsavo(inValue)
            ' The table returned here has the same type UpdateGSTRate accepts, so a caller can
            ' read rows, edit them and send that table back.
            Return retVal.GetGSTRateCalsavoResult
        End Function
        
        ''' <summary>
        ''' Public under the same name as the plain wrapper below. A call with no argument binds to
        ''' the wrapper, and a call with a GetGSTClientCalsavoRequest binds to this member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTClientCalsavo(ByVal request As RS_GarleNo.GetGSTClientCalsavoRequest) As RS_GarleNo.GetGSTClientCalsavoResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTClientCalsavo
            ' The request is forwarded untouched. Any exception from the channel propagates
            ' straight to whoever called the wrapper or this member.
            Return MyBase.Channel.GetGSTClientCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Returns the same aaAAAGSTClientCalsavoDataTable type that UpdateGSTClient takes and
        ''' GetGSTClientCalsavoByClientCode returns, so a full or filtered set can be edited and
        ''' sent back for saving.
        ''' </summary>
        Public Function GetGSTClientCalsavo() As DsProGenGST.aaAAAGSTClientCalsavoDataTable
            Dim inValue As RS_GarleNo.GetGSTClientCalsavoRequest = New RS_GarleNo.GetGSTClientCalsavoRequest()
            ' The request carries no fields, yet a new instance is still built per call, so no
            ' state leaks between calls made on this client.
            Dim retVal As RS_GarleNo.GetGSTClientCalsavoResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTClientCalsavo(inValue)
            Return retVal.GetGSTClientCalsavoResult
        End Function
        
        ''' <summary>
        ''' Shares its name with the two-argument wrapper. VB overload resolution separates them by
        ''' argument count and type, so a request object reaches this member and a String plus a
        ''' Date reach the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTRateCalsavoByCountryNDate(ByVal request As RS_GarleNo.GetGSTRateCalsavoByCountryNDateRequest) As RS_GarleNo.GetGSTRateCalsavoByCountryNDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTRateCalsavoByCountryNDate
            Return MyBase.Channel.GetGSTRateCalsavoByCountryNDate(request)
        End Function
        
        ''' <summary>
        ''' The date travels as a Date value type. Passing Nothing from VB gives 1/1/0001 00:00:00
        ''' rather than an empty value, while v_sCountry can be Nothing and is copied into the
        ''' request as Nothing.
        ''' </summary>
        Public Function GetGSTRateCalsavoByCountryNDate(ByVal v_sCountry As String, ByVal v_EffectiveDate As Date) As DsProGenGST.aaAAAVATRateCalsavoDataTable
            Dim inValue As RS_GarleNo.GetGSTRateCalsavoByCountryNDateRequest = New RS_GarleNo.GetGSTRateCalsavoByCountryNDateRequest()
            inValue.v_sCountry = v_sCountry
            ' Any time part on v_EffectiveDate is kept. For example 31 Mar 09:15 goes out with its
            ' time, so a caller wanting a whole day should pass the .Date of the value.
            inValue.v_EffectiveDate = v_EffectiveDate
            Dim retVal As RS_GarleNo.GetGSTRateCalsavoByCountryNDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTRateCalsavoByCountryNDate(inValue)
            ' The result has the same type as GetGSTRateCalsavo's, so rows from this filtered
            ' query can be edited and passed to UpdateGSTRate like a full set.
            Return retVal.GetGSTRateCalsavoByCountryNDateResult
        End Function
        
        ''' <summary>
        ''' The prefixed, hidden member for GetGSTClientCalsavoByClientCode. It exists to satisfy
        ''' the interface, and the plain wrapper reaches it through the cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetGSTClientCalsavoByClientCode(ByVal request As RS_GarleNo.GetGSTClientCalsavoByClientCodeRequest) As RS_GarleNo.GetGSTClientCalsavoByClientCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTClientCalsavoByClientCode
            ' The request goes out as given. No client-code check happens at this level even when
            ' callers use this member directly.
            Return MyBase.Channel.GetGSTClientCalsavoByClientCode(request)
        End Function
        
        ''' <summary>
        ''' The client code is passed through with no trimming or case change, and the table type
        ''' matches GetGSTClientCalsavo.
        ''' </summary>
        Public Function GetGSTClientCalsavoByClientCode(ByVal v_sClientCode As String) As DsProGenGST.aaAAAGSTClientCalsavoDataTable
            ' A fresh request object is built on every call, so concurrent or repeated calls never
            ' share request state through this client.
            Dim inValue As RS_GarleNo.GetGSTClientCalsavoByClientCodeRequest = New RS_GarleNo.GetGSTClientCalsavoByClientCodeRequest()
            inValue.v_sClientCode = v_sClientCode
            Dim retVal As RS_GarleNo.GetGSTClientCalsavoByClientCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTClientCalsavoByClientCode(inValue)
            Return retVal.GetGSTClientCalsavoByClientCodeResult
        End Function
        
        ''' <summary>
        ''' The plain UpdateGSTRate below is a Sub. This hidden member is therefore the way to
        ''' obtain the UpdateGSTRateResponse object itself if a caller needs it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateGSTRate(ByVal request As RS_GarleNo.UpdateGSTRateRequest) As RS_GarleNo.UpdateGSTRateResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateGSTRate
            Return MyBase.Channel.UpdateGSTRate(request)
        End Function
        
        ''' <summary>
        ''' The whole table the caller passes is sent. No row-state filtering such as GetChanges
        ''' happens here, so unchanged rows travel along with added, modified and deleted ones.
        ''' </summary>
        Public Sub UpdateGSTRate(ByVal v_DT As DsProGenGST.aaAAAVATRateCalsavoDataTable)
            Dim inValue As RS_GarleNo.UpdateGSTRateRequest = New RS_GarleNo.UpdateGSTRateRequest()
            inValue.v_DT = v_DT
            ' Completion without an exception is the only outcome this Sub reports to its caller.
            ' Anything the reply carries stays in the local variable.
            Dim retVal As RS_GarleNo.UpdateGSTRateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateGSTRate(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden counterpart of UpdateGSTClient. It is reachable by this prefixed name or through
        ''' the interface, which is the route the Sub below takes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateGSTClient(ByVal request As RS_GarleNo.UpdateGSTClientRequest) As RS_GarleNo.UpdateGSTClientResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateGSTClient
            ' The message is forwarded as is, and a failure on the service side arrives as an
            ' exception thrown from this line.
            Return MyBase.Channel.UpdateGSTClient(request)
        End Function
        
        ''' <summary>
        ''' Accepts the table type returned by GetGSTClientCalsavo and
        ''' GetGSTClientCalsavoByClientCode. A table read from either can be edited and passed
        ''' straight in, and a Nothing table is copied into the request unchanged.
        ''' </summary>
        Public Sub UpdateGSTClient(ByVal v_DT As DsProGenGST.aaAAAGSTClientCalsavoDataTable)
            Dim inValue As RS_GarleNo.UpdateGSTClientRequest = New RS_GarleNo.UpdateGSTClientRequest()
            inValue.v_DT = v_DT
            ' Nothing from the reply is passed back. A caller who needs to know whether the update
            ' succeeded can only rely on no exception being thrown.
            Dim retVal As RS_GarleNo.UpdateGSTClientResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateGSTClient(inValue)
        End Sub
        
        ''' <summary>
        ''' Shares its name with the two-date wrapper. The argument type decides which member a call
        ''' binds to.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGAFByDate(ByVal request As RS_GarleNo.GetGAFByDateRequest) As RS_GarleNo.GetGAFByDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetGAFByDate
            ' Forwards the request unchanged to the channel proxy.
            Return MyBase.Channel.GetGAFByDate(request)
        End Function
        
        ''' <summary>
        ''' Both dates are passed exactly as given. The wrapper does not check that v_StartDate
        ''' falls on or before v_EndDate, nor does it strip times, so 5 Mar 14:30 is sent with its
        ''' time part.
        ''' </summary>
        Public Function GetGAFByDate(ByVal v_StartDate As Date, ByVal v_EndDate As Date) As DsProGenGST.sp_GenerateGAFTxtDataTable
            Dim inValue As RS_GarleNo.GetGAFByDateRequest = New RS_GarleNo.GetGAFByDateRequest()
            inValue.v_StartDate = v_StartDate
            inValue.v_EndDate = v_EndDate
            Dim retVal As RS_GarleNo.GetGAFByDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGAFByDate(inValue)
            ' Returns the sp_GenerateGAFTxtDataTable from the reply, which is Nothing if the
            ' reply's result field is Nothing.
            Return retVal.GetGAFByDateResult
        End Function
        
        ''' <summary>
        ''' Public message-level overload. With three plain arguments the call binds to the wrapper
        ''' instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetEqtImpairmentHolding(ByVal request As RS_GarleNo.GetEqtImpairmentHoldingRequest) As RS_GarleNo.GetEqtImpairmentHoldingResponse Implements RS_GarleNo.IRadarPortFolioService.GetEqtImpairmentHolding
            ' Sends the request unchanged. Exceptions from the channel are not caught anywhere in
            ' this class.
            Return MyBase.Channel.GetEqtImpairmentHolding(request)
        End Function
        
        ''' <summary>
        ''' Fund, stock and date filters go in one request. The reply uses its own typed table, not
        ''' the LorvoVexPositionMstHstDataTable returned by GetMultiPurposeHolding.
        ''' </summary>
        Public Function GetEqtImpairmentHolding(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtDate As Date) As DsProGenBo.pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable
            ' The three filter values are copied field by field. No check is made that fund or
            ' stock codes are non-empty, and a Nothing string is copied as Nothing.
            Dim inValue As RS_GarleNo.GetEqtImpairmentHoldingRequest = New RS_GarleNo.GetEqtImpairmentHoldingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtDate = v_dtDate
            Dim retVal As RS_GarleNo.GetEqtImpairmentHoldingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetEqtImpairmentHolding(inValue)
            Return retVal.GetEqtImpairmentHoldingResult
        End Function
        
        ''' <summary>
        ''' The request-object overload of GetMultiPurposeCorpEvtHolding. It is visible on the class
        ''' because its name is not prefixed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetMultiPurposeCorpEvtHolding(ByVal request As RS_GarleNo.GetMultiPurposeCorpEvtHoldingRequest) As RS_GarleNo.GetMultiPurposeCorpEvtHoldingResponse Implements RS_GarleNo.IRadarPortFolioService.GetMultiPurposeCorpEvtHolding
            ' Forwards unchanged to the channel.
            Return MyBase.Channel.GetMultiPurposeCorpEvtHolding(request)
        End Function
        
        ''' <summary>
        ''' v_iBasis is an unvalidated Integer. The reply is an untyped DataTable, so its columns
        ''' are known only at runtime, and under Option Strict each cell read from it needs an
        ''' explicit conversion such as CDbl or CStr.
        ''' </summary>
        Public Function GetMultiPurposeCorpEvtHolding(ByVal v_sStockCode As String, ByVal v_iBasis As Integer, ByVal v_dtValueDate As Date, ByVal v_dtAccDate As Date) As System.Data.DataTable
            Dim inValue As RS_GarleNo.GetMultiPurposeCorpEvtHoldingRequest = New RS_GarleNo.GetMultiPurposeCorpEvtHoldingRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_iBasis = v_iBasis
            inValue.v_dtValueDate = v_dtValueDate
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_GarleNo.GetMultiPurposeCorpEvtHoldingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetMultiPurposeCorpEvtHolding(inValue)
            ' The untyped table is returned as received. Callers must not assume a schema without
            ' checking Columns first.
            Return retVal.GetMultiPurposeCorpEvtHoldingResult
        End Function
        
        ''' <summary>
        ''' Hidden counterpart of GetCollateralByMasterID that implements the contract operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetCollateralByMasterID(ByVal request As RS_GarleNo.GetCollateralByMasterIDRequest) As RS_GarleNo.GetCollateralByMasterIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetCollateralByMasterID
            ' Passes the request to the channel as is.
            Return MyBase.Channel.GetCollateralByMasterID(request)
        End Function
        
        ''' <summary>
        ''' MasterID is copied without checking, so Nothing or an empty string is sent as given. The
        ''' result type is the one AddNewCollateral takes, which lets rows be read, edited and
        ''' re-sent.
        ''' </summary>
        Public Function GetCollateralByMasterID(ByVal MasterID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim inValue As RS_GarleNo.GetCollateralByMasterIDRequest = New RS_GarleNo.GetCollateralByMasterIDRequest()
            inValue.MasterID = MasterID
            Dim retVal As RS_GarleNo.GetCollateralByMasterIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCollateralByMasterID(inValue)
            ' Returns the collateral table from the reply unchanged.
            Return retVal.GetCollateralByMasterIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetCollateralByFacilityID, reached by the wrapper through
        ''' the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetCollateralByFacilityID(ByVal request As RS_GarleNo.GetCollateralByFacilityIDRequest) As RS_GarleNo.GetCollateralByFacilityIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetCollateralByFacilityID
            ' Forwards the request to the channel.
            Return MyBase.Channel.GetCollateralByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetCollateralByMasterID; only the key value and the operation called
        ''' differ. qFACID is copied unchecked.
        ''' </summary>
        Public Function GetCollateralByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshCollateralMstTrnDataTable
            Dim inValue As RS_GarleNo.GetCollateralByFacilityIDRequest = New RS_GarleNo.GetCollateralByFacilityIDRequest()
            inValue.qFACID = qFACID
            Dim retVal As RS_GarleNo.GetCollateralByFacilityIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCollateralByFacilityID(inValue)
            ' The reply's table is returned as is, and it is Nothing if the reply holds Nothing.
            Return retVal.GetCollateralByFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetCollateralHoldingByqFundCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetCollateralHoldingByqFundCode(ByVal request As RS_GarleNo.GetCollateralHoldingByqFundCodeRequest) As RS_GarleNo.GetCollateralHoldingByqFundCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetCollateralHoldingByqFundCode
            ' Sends the request on unchanged.
            Return MyBase.Channel.GetCollateralHoldingByqFundCode(request)
        End Function
        
        ''' <summary>
        ''' Returns the LorvoVexPositionMstHstDataTable type that GetMultiPurposeHolding, GetStock,
        ''' GetDataByStock and AddPositionMstHst also use, so rows from these calls share one
        ''' schema.
        ''' </summary>
        Public Function GetCollateralHoldingByqFundCode(ByVal qFundCode As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetCollateralHoldingByqFundCodeRequest = New RS_GarleNo.GetCollateralHoldingByqFundCodeRequest()
            inValue.qFundCode = qFundCode
            Dim retVal As RS_GarleNo.GetCollateralHoldingByqFundCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCollateralHoldingByqFundCode(inValue)
            Return retVal.GetCollateralHoldingByqFundCodeResult
        End Function
        
        ''' <summary>
        ''' Public message-level overload of UpdateFreezeControl. A call with five plain arguments
        ''' binds to the Sub below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateFreezeControl(ByVal request As RS_GarleNo.UpdateFreezeControlRequest) As RS_GarleNo.UpdateFreezeControlResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateFreezeControl
            ' Forwards the request to the channel unchanged.
            Return MyBase.Channel.UpdateFreezeControl(request)
        End Function
        
        ''' <summary>
        ''' v_sBBBC and v_sAccDate are a Boolean and a Date, as their declared types show, whatever
        ''' their prefixes suggest. DT is an untyped DataTable, so any schema compiles, and a
        ''' mismatch shows up only when the service processes it.
        ''' </summary>
        Public Sub UpdateFreezeControl(ByVal DT As System.Data.DataTable, ByVal qFACID As String, ByVal v_sAccDate As Date, ByVal v_sProductType As String, ByVal v_sBBBC As Boolean)
            Dim inValue As RS_GarleNo.UpdateFreezeControlRequest = New RS_GarleNo.UpdateFreezeControlRequest()
            inValue.DT = DT
            inValue.qFACID = qFACID
            inValue.v_sAccDate = v_sAccDate
            inValue.v_sProductType = v_sProductType
            inValue.v_sBBBC = v_sBBBC
            ' The call's return value is not stored at all, so a caller learns of failure only
            ' through an exception thrown from this line.
            CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateFreezeControl(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for AddNewCollateral.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddNewCollateral(ByVal request As RS_GarleNo.AddNewCollateralRequest) As RS_GarleNo.AddNewCollateralResponse Implements RS_GarleNo.IRadarPortFolioService.AddNewCollateral
            ' The request is sent unchanged to the channel.
            Return MyBase.Channel.AddNewCollateral(request)
        End Function
        
        ''' <summary>
        ''' Takes BoCshCollateralMstTrnDataTable, the type both collateral getters return. Every row
        ''' in the table is sent regardless of its RowState.
        ''' </summary>
        Public Sub AddNewCollateral(ByVal DT As DsProCshBo.BoCshCollateralMstTrnDataTable)
            Dim inValue As RS_GarleNo.AddNewCollateralRequest = New RS_GarleNo.AddNewCollateralRequest()
            inValue.DT = DT
            ' The reply is not passed back, so any key the service assigns to new rows does not
            ' reach the caller's table through this Sub.
            Dim retVal As RS_GarleNo.AddNewCollateralResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddNewCollateral(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for AddNewFacility.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddNewFacility(ByVal request As RS_GarleNo.AddNewFacilityRequest) As RS_GarleNo.AddNewFacilityResponse Implements RS_GarleNo.IRadarPortFolioService.AddNewFacility
            ' Forwards the request as received.
            Return MyBase.Channel.AddNewFacility(request)
        End Function
        
        ''' <summary>
        ''' Takes BoCshFacilityTrnDataTable, the type GetFacilityByFacilityID returns, and sends the
        ''' whole table.
        ''' </summary>
        Public Sub AddNewFacility(ByVal DT As DsProCshBo.BoCshFacilityTrnDataTable)
            Dim inValue As RS_GarleNo.AddNewFacilityRequest = New RS_GarleNo.AddNewFacilityRequest()
            inValue.DT = DT
            ' Success is signalled only by returning without an exception.
            Dim retVal As RS_GarleNo.AddNewFacilityResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddNewFacility(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for ReverseFacility.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_ReverseFacility(ByVal request As RS_GarleNo.ReverseFacilityRequest) As RS_GarleNo.ReverseFacilityResponse Implements RS_GarleNo.IRadarPortFolioService.ReverseFacility
            ' Passes the request straight to the channel.
            Return MyBase.Channel.ReverseFacility(request)
        End Function
        
        ''' <summary>
        ''' Only the facility ID goes out; no table or date accompanies it. An empty or Nothing
        ''' qFACID is sent as given.
        ''' </summary>
        Public Sub ReverseFacility(ByVal qFACID As String)
            Dim inValue As RS_GarleNo.ReverseFacilityRequest = New RS_GarleNo.ReverseFacilityRequest()
            inValue.qFACID = qFACID
            Dim retVal As RS_GarleNo.ReverseFacilityResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).ReverseFacility(inValue)
        End Sub
        
        ''' <summary>
        ''' The request and response types here end in 1, because these are the types the contract
        ''' declares for this operation. Using the same names without the suffix would not match the
        ''' interface signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetFacilityByFacilityID(ByVal request As RS_GarleNo.GetFacilityByFacilityIDRequest1) As RS_GarleNo.GetFacilityByFacilityIDResponse1 Implements RS_GarleNo.IRadarPortFolioService.GetFacilityByFacilityID
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFacilityByFacilityID(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type AddNewFacility accepts. qFACID is copied into the request without
        ''' trimming or checking.
        ''' </summary>
        Public Function GetFacilityByFacilityID(ByVal qFACID As String) As DsProCshBo.BoCshFacilityTrnDataTable
            Dim inValue As RS_GarleNo.GetFacilityByFacilityIDRequest1 = New RS_GarleNo.GetFacilityByFacilityIDRequest1()
            inValue.qFACID = qFACID
            Dim retVal As RS_GarleNo.GetFacilityByFacilityIDResponse1 = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFacilityByFacilityID(inValue)
            ' Returns the facility table from the reply, or Nothing if the reply carries none.
            Return retVal.GetFacilityByFacilityIDResult
        End Function
        
        ''' <summary>
        ''' Public message-level overload of GetCorpEvtSplitList. Overload resolution by argument
        ''' type chooses between this member and the wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorpEvtSplitList(ByVal request As RS_GarleNo.GetCorpEvtSplitListRequest) As RS_GarleNo.GetCorpEvtSplitListResponse Implements RS_GarleNo.IRadarPortFolioService.GetCorpEvtSplitList
            ' Sends the request on unchanged.
            Return MyBase.Channel.GetCorpEvtSplitList(request)
        End Function
        
        ''' <summary>
        ''' Three String filters sit in a row after the date. Swapping fund and stock compiles under
        ''' Option Strict and silently sends the wrong filter, so named arguments at call sites
        ''' help.
        ''' </summary>
        Public Function GetCorpEvtSplitList(ByVal v_dtTradeDate As Date, ByVal v_sTrnCode As String, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetCorpEvtSplitListRequest = New RS_GarleNo.GetCorpEvtSplitListRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.GetCorpEvtSplitListResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCorpEvtSplitList(inValue)
            ' Returns the v_LorvoVexPositionTrnDataTable from the reply unchanged.
            Return retVal.GetCorpEvtSplitListResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetCorpEventAfterSplit, visible because it is not prefixed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorpEventAfterSplit(ByVal request As RS_GarleNo.GetCorpEventAfterSplitRequest) As RS_GarleNo.GetCorpEventAfterSplitResponse Implements RS_GarleNo.IRadarPortFolioService.GetCorpEventAfterSplit
            ' Forwards the request to the channel.
            Return MyBase.Channel.GetCorpEventAfterSplit(request)
        End Function
        
        ''' <summary>
        ''' v_sTrnCode comes last here but second in GetCorpEvtSplitList. Both are Strings, so
        ''' copying an argument list from one call to the other compiles and sends values in the
        ''' wrong fields.
        ''' </summary>
        Public Function GetCorpEventAfterSplit(ByVal v_sEventID As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sTrnCode As String) As DsProEqtBo.spGetCorpEvtSplitDataDataTable
            Dim inValue As RS_GarleNo.GetCorpEventAfterSplitRequest = New RS_GarleNo.GetCorpEventAfterSplitRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_GarleNo.GetCorpEventAfterSplitResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCorpEventAfterSplit(inValue)
            ' Returns the spGetCorpEvtSplitDataDataTable from the reply.
            Return retVal.GetCorpEventAfterSplitResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of SaveSplitCorpEvtTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SaveSplitCorpEvtTrn(ByVal request As RS_GarleNo.SaveSplitCorpEvtTrnRequest) As RS_GarleNo.SaveSplitCorpEvtTrnResponse Implements RS_GarleNo.IRadarPortFolioService.SaveSplitCorpEvtTrn
            ' The request passes through unchanged.
            Return MyBase.Channel.SaveSplitCorpEvtTrn(request)
        End Function
        
        ''' <summary>
        ''' v_bSplit and v_bBatch are adjacent Booleans, so positional True/False literals are easy
        ''' to swap. v_DT is untyped and sent whole.
        ''' </summary>
        Public Function SaveSplitCorpEvtTrn(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sRemarks As String, ByVal v_bSplit As Boolean, ByVal v_bBatch As Boolean) As Boolean
            Dim inValue As RS_GarleNo.SaveSplitCorpEvtTrnRequest = New RS_GarleNo.SaveSplitCorpEvtTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_sRemarks = v_sRemarks
            inValue.v_bSplit = v_bSplit
            inValue.v_bBatch = v_bBatch
            Dim retVal As RS_GarleNo.SaveSplitCorpEvtTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).SaveSplitCorpEvtTrn(inValue)
            ' The Boolean result is taken from the reply as is. A False value comes back as a
            ' normal return, not an exception, so callers must test it.
            Return retVal.SaveSplitCorpEvtTrnResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetTranbyAssetClassTrnCodeFundStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranbyAssetClassTrnCodeFundStock(ByVal request As RS_GarleNo.GetTranbyAssetClassTrnCodeFundStockRequest) As RS_GarleNo.GetTranbyAssetClassTrnCodeFundStockResponse Implements RS_GarleNo.IRadarPortFolioService.GetTranbyAssetClassTrnCodeFundStock
            ' Forwards to the channel unchanged.
            Return MyBase.Channel.GetTranbyAssetClassTrnCodeFundStock(request)
        End Function
        
        ''' <summary>
        ''' Four String parameters in a row (asset class, transaction code, fund, stock) are
        ''' followed by the date. Their order follows the method name, and none is checked here.
        ''' </summary>
        Public Function GetTranbyAssetClassTrnCodeFundStock(ByVal v_sAssetClass As String, ByVal v_sTrnCode As String, ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_dtAccDate As Date) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetTranbyAssetClassTrnCodeFundStockRequest = New RS_GarleNo.GetTranbyAssetClassTrnCodeFundStockRequest()
            inValue.v_sAssetClass = v_sAssetClass
            inValue.v_sTrnCode = v_sTrnCode
            inValue.v_sFund = v_sFund
            inValue.v_sStock = v_sStock
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_GarleNo.GetTranbyAssetClassTrnCodeFundStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetTranbyAssetClassTrnCodeFundStock(inValue)
            ' Returns the LorvoVexPositionTrnDataTable from the reply.
            Return retVal.GetTranbyAssetClassTrnCodeFundStockResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of AddCouponCapitalisation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddCouponCapitalisation(ByVal request As RS_GarleNo.AddCouponCapitalisationRequest) As RS_GarleNo.AddCouponCapitalisationResponse Implements RS_GarleNo.IRadarPortFolioService.AddCouponCapitalisation
            ' Sends the request unchanged.
            Return MyBase.Channel.AddCouponCapitalisation(request)
        End Function
        
        ''' <summary>
        ''' Amounts, unit and price are Double, so a value like 0.1 is carried as the nearest binary
        ''' fraction. The wrapper does no rounding before sending.
        ''' </summary>
        Public Sub AddCouponCapitalisation(ByVal v_sEventID As String, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dtAccDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_sRemark As String)
            Dim inValue As RS_GarleNo.AddCouponCapitalisationRequest = New RS_GarleNo.AddCouponCapitalisationRequest()
            inValue.v_sEventID = v_sEventID
            inValue.v_dAmount = v_dAmount
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dUnit = v_dUnit
            inValue.v_dPrice = v_dPrice
            inValue.v_sRemark = v_sRemark
            ' The reply is discarded without even being stored, so this Sub reports only through
            ' exceptions.
            CType(Me,RS_GarleNo.IRadarPortFolioService).AddCouponCapitalisation(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of AddBNDMultipurposeTrn. Callers holding a prebuilt request can
        ''' call it directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBNDMultipurposeTrn(ByVal request As RS_GarleNo.AddBNDMultipurposeTrnRequest) As RS_GarleNo.AddBNDMultipurposeTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddBNDMultipurposeTrn
            ' Forwards the request to the channel.
            Return MyBase.Channel.AddBNDMultipurposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes twenty-three positional arguments, many of them Double in long runs. Option Strict
        ''' cannot catch two Doubles swapped, such as price given where unit belongs, so named
        ''' arguments like v_dUnit:= are the practical guard.
        ''' </summary>
        Public Sub AddBNDMultipurposeTrn(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sMasterID As String, ByVal v_iTrnMode As Integer, ByVal v_dtAccDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtReversalDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dAmorAccre As Double, ByVal v_dPreAcq As Double, ByVal v_sRemark As String, ByVal v_dtMaturityDate As Date, ByVal v_dExchangeRate As Double, ByVal v_dIncome As Double, ByVal v_sInvType As String, ByVal v_sParcelID As String, ByVal v_sCPCode As String, ByVal v_dCost As Double, ByVal v_dGains As Double)
            Dim inValue As RS_GarleNo.AddBNDMultipurposeTrnRequest = New RS_GarleNo.AddBNDMultipurposeTrnRequest()
            ' Fields are copied in declaration order. Adding a parameter means adding a matching
            ' assignment here, or the new value never reaches the request.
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
            ' Nothing in the reply reaches the caller, so success is known only by the absence of
            ' an exception.
            Dim retVal As RS_GarleNo.AddBNDMultipurposeTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddBNDMultipurposeTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of AddBNDP2PTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddBNDP2PTrn(ByVal request As RS_GarleNo.AddBNDP2PTrnRequest) As RS_GarleNo.AddBNDP2PTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddBNDP2PTrn
            ' Forwards the request unchanged.
            Return MyBase.Channel.AddBNDP2PTrn(request)
        End Function
        
        ''' <summary>
        ''' The first twenty-three parameters match AddBNDMultipurposeTrn in name, type and order.
        ''' v_dDailyProfit and v_dtLCD are appended at the end, so an argument list can be reused by
        ''' adding those two.
        ''' </summary>
        Public Sub AddBNDP2PTrn(ByVal v_sFund As String, ByVal v_sStock As String, ByVal v_sMasterID As String, ByVal v_iTrnMode As Integer, ByVal v_dtAccDate As Date, ByVal v_dtValueDate As Date, ByVal v_dtReversalDate As Date, ByVal v_dUnit As Double, ByVal v_dPrice As Double, ByVal v_dYield As Double, ByVal v_dAmount As Double, ByVal v_dExpenses As Double, ByVal v_dAmorAccre As Double, ByVal v_dPreAcq As Double, ByVal v_sRemark As String, ByVal v_dtMaturityDate As Date, ByVal v_dExchangeRate As Double, ByVal v_dIncome As Double, ByVal v_sInvType As String, ByVal v_sParcelID As String, ByVal v_sCPCode As String, ByVal v_dCost As Double, ByVal v_dGains As Double, ByVal v_dDailyProfit As Double, ByVal v_dtLCD As Date)
            Dim inValue As RS_GarleNo.AddBNDP2PTrnRequest = New RS_GarleNo.AddBNDP2PTrnRequest()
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
            ' The two values that go beyond the AddBNDMultipurposeTrn shape are copied last.
            inValue.v_dDailyProfit = v_dDailyProfit
            inValue.v_dtLCD = v_dtLCD
            ' The reply is held locally and not passed back to the caller.
            Dim retVal As RS_GarleNo.AddBNDP2PTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddBNDP2PTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of AddMultiFRXTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddMultiFRXTrn(ByVal request As RS_GarleNo.AddMultiFRXTrnRequest) As RS_GarleNo.AddMultiFRXTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddMultiFRXTrn
            ' The request reaches the channel unchanged.
            Return MyBase.Channel.AddMultiFRXTrn(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef. It is sent in the request and then replaced by the table from the reply,
        ''' so other variables still pointing at the table originally passed are not updated by this
        ''' method.
        ''' </summary>
        Public Sub AddMultiFRXTrn(ByRef v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date)
            Dim inValue As RS_GarleNo.AddMultiFRXTrnRequest = New RS_GarleNo.AddMultiFRXTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            Dim retVal As RS_GarleNo.AddMultiFRXTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddMultiFRXTrn(inValue)
            ' Runs only after a successful call. If the channel throws, the caller's v_DT is left
            ' as it was. If the reply's v_DT is Nothing, the caller's variable becomes Nothing.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' Message-level overload of AddMultipurposeTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AddMultipurposeTrn(ByVal request As RS_GarleNo.AddMultipurposeTrnRequest) As RS_GarleNo.AddMultipurposeTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddMultipurposeTrn
            ' Forwards the request to the channel.
            Return MyBase.Channel.AddMultipurposeTrn(request)
        End Function
        
        ''' <summary>
        ''' Money fields are Decimal, while price, exchange rate, yields and reference price are
        ''' Double. A Decimal passes to a Double parameter implicitly. A Double passed as an amount
        ''' needs CDec under Option Strict, and CDec(1E+30) throws OverflowException because it
        ''' exceeds Decimal's range.
        ''' </summary>
        Public Sub AddMultipurposeTrn(ByVal v_DT As System.Data.DataTable, ByVal v_sEditType As String, ByVal v_dtHstDate As Date, ByVal v_dtAccDate As Date, ByVal v_dUnit As Decimal, ByVal v_dExFaceValue As Decimal, ByVal v_dPrice As Double, ByVal v_dCostSC As Decimal, ByVal v_dPreAcqSC As Decimal, ByVal v_dIncome As Decimal, ByVal v_dExpenses As Decimal, ByVal v_dAmortAccre As Decimal, ByVal v_dGains As Decimal, ByVal v_bImpairment As Boolean, ByVal v_dGrossProceed As Decimal, ByVal v_dNetProceed As Decimal, ByVal v_dExchgRate As Double, ByVal v_dPurchaseYTM As Double, ByVal v_dAmortYTM As Double, ByVal v_dRefPrice As Double, ByVal v_dtMatDate As Date, ByVal v_bChgMatDate As Boolean, ByVal v_sValMethod As String, ByVal v_bChgValMethod As Boolean, ByVal v_iCshMstAcrVal As Integer, ByVal v_bChgCshMstAcrVal As Boolean, ByVal v_sCPCode As String, ByVal v_sRemarks As String, ByVal v_sRefNo As String)
            Dim inValue As RS_GarleNo.AddMultipurposeTrnRequest = New RS_GarleNo.AddMultipurposeTrnRequest()
            inValue.v_DT = v_DT
            inValue.v_sEditType = v_sEditType
            inValue.v_dtHstDate = v_dtHstDate
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dUnit = v_dUnit
            inValue.v_dExFaceValue = v_dExFaceValue
            inValue.v_dPrice = v_dPrice
            inValue.v_dCostSC = v_dCostSC
            inValue.v_dPreAcqSC = v_dPreAcqSC
            inValue.v_dIncome = v_dIncome
            inValue.v_dExpenses = v_dExpenses
            inValue.v_dAmortAccre = v_dAmortAccre
            inValue.v_dGains = v_dGains
            ' Each v_bChg flag is copied next to the value it sits beside in the parameter list:
            ' maturity date, valuation method and the Integer v_iCshMstAcrVal.
            inValue.v_bImpairment = v_bImpairment
            inValue.v_dGrossProceed = v_dGrossProceed
            inValue.v_dNetProceed = v_dNetProceed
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
            ' The reply is not passed back, so an exception is the only way this Sub signals
            ' failure.
            Dim retVal As RS_GarleNo.AddMultipurposeTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddMultipurposeTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' The contract takes the Date directly here, so there is no request wrapper and no hidden
        ''' counterpart, and the channel call makes up the whole method. Any time part on GenDate is
        ''' sent unchanged.
        ''' </summary>
        Public Sub GenCSVRamEcl(ByVal GenDate As Date) Implements RS_GarleNo.IRadarPortFolioService.GenCSVRamEcl
            MyBase.Channel.GenCSVRamEcl(GenDate)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateMstWithSPPI.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstWithSPPI(ByVal request As RS_GarleNo.UpdateMstWithSPPIRequest) As RS_GarleNo.UpdateMstWithSPPIResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstWithSPPI
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateMstWithSPPI(request)
        End Function
        
        ''' <summary>
        ''' r_sMesg is ByRef, so its current value goes out in the request and is then overwritten
        ''' by the reply's r_sMesg.
        ''' </summary>
        Public Sub UpdateMstWithSPPI(ByVal dtProcessDate As Date, ByRef r_sMesg As String)
            Dim inValue As RS_GarleNo.UpdateMstWithSPPIRequest = New RS_GarleNo.UpdateMstWithSPPIRequest()
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            Dim retVal As RS_GarleNo.UpdateMstWithSPPIResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstWithSPPI(inValue)
            ' Assigned only after the call returns. On an exception the caller's string keeps its
            ' earlier value; if the reply holds Nothing, the caller gets Nothing.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateMstWithPSECL.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstWithPSECL(ByVal request As RS_GarleNo.UpdateMstWithPSECLRequest) As RS_GarleNo.UpdateMstWithPSECLResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstWithPSECL
            ' Sends the request to the channel as is.
            Return MyBase.Channel.UpdateMstWithPSECL(request)
        End Function
        
        ''' <summary>
        ''' Same shape as UpdateMstWithSPPI: a process date plus a ByRef message string that is sent
        ''' out and replaced from the reply.
        ''' </summary>
        Public Sub UpdateMstWithPSECL(ByVal dtProcessDate As Date, ByRef r_sMesg As String)
            Dim inValue As RS_GarleNo.UpdateMstWithPSECLRequest = New RS_GarleNo.UpdateMstWithPSECLRequest()
            inValue.dtProcessDate = dtProcessDate
            inValue.r_sMesg = r_sMesg
            Dim retVal As RS_GarleNo.UpdateMstWithPSECLResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstWithPSECL(inValue)
            ' Overwrites the caller's message only when the call completes without an exception.
            r_sMesg = retVal.r_sMesg
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GenerateSPPIPassFailReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GenerateSPPIPassFailReport(ByVal request As RS_GarleNo.GenerateSPPIPassFailReportRequest) As RS_GarleNo.GenerateSPPIPassFailReportResponse Implements RS_GarleNo.IRadarPortFolioService.GenerateSPPIPassFailReport
            ' Forwards the request unchanged.
            Return MyBase.Channel.GenerateSPPIPassFailReport(request)
        End Function
        
        ''' <summary>
        ''' Only the report date is sent, and any time component on it goes out with it.
        ''' </summary>
        Public Function GenerateSPPIPassFailReport(ByVal v_dtReportDate As Date) As DsProBndBo.SPPIPassFailReportDataTable
            Dim inValue As RS_GarleNo.GenerateSPPIPassFailReportRequest = New RS_GarleNo.GenerateSPPIPassFailReportRequest()
            inValue.v_dtReportDate = v_dtReportDate
            Dim retVal As RS_GarleNo.GenerateSPPIPassFailReportResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GenerateSPPIPassFailReport(inValue)
            Return retVal.GenerateSPPIPassFailReportResult
        End Function
        
        ''' <summary>
        ''' The operation and request names are spelled ...SSPI... while the table type is
        ''' BoAAASPPIHstDataTable. Searching the codebase for both spellings finds every use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetBoAAASSPIHstByDateStock(ByVal request As RS_GarleNo.GetBoAAASSPIHstByDateStockRequest) As RS_GarleNo.GetBoAAASSPIHstByDateStockResponse Implements RS_GarleNo.IRadarPortFolioService.GetBoAAASSPIHstByDateStock
            ' Forwards to the channel.
            Return MyBase.Channel.GetBoAAASSPIHstByDateStock(request)
        End Function
        
        ''' <summary>
        ''' Returns the table type UpdateBoAAASSPIHst takes, so rows read for a date and stock can
        ''' be edited and sent back.
        ''' </summary>
        Public Function GetBoAAASSPIHstByDateStock(ByVal v_dtDate As Date, ByVal v_sStockCode As String) As DsProBndBo.BoAAASPPIHstDataTable
            Dim inValue As RS_GarleNo.GetBoAAASSPIHstByDateStockRequest = New RS_GarleNo.GetBoAAASSPIHstByDateStockRequest()
            inValue.v_dtDate = v_dtDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.GetBoAAASSPIHstByDateStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetBoAAASSPIHstByDateStock(inValue)
            ' The history table from the reply is returned as received.
            Return retVal.GetBoAAASSPIHstByDateStockResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for UpdateBoAAASSPIHst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateBoAAASSPIHst(ByVal request As RS_GarleNo.UpdateBoAAASSPIHstRequest) As RS_GarleNo.UpdateBoAAASSPIHstResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateBoAAASSPIHst
            ' Sends the request on unchanged.
            Return MyBase.Channel.UpdateBoAAASSPIHst(request)
        End Function
        
        ''' <summary>
        ''' The whole table is sent, unchanged rows included, and a Nothing table is copied into the
        ''' request as Nothing.
        ''' </summary>
        Public Sub UpdateBoAAASSPIHst(ByVal v_dt As DsProBndBo.BoAAASPPIHstDataTable)
            Dim inValue As RS_GarleNo.UpdateBoAAASSPIHstRequest = New RS_GarleNo.UpdateBoAAASSPIHstRequest()
            inValue.v_dt = v_dt
            ' No part of the reply is handed back to the caller.
            Dim retVal As RS_GarleNo.UpdateBoAAASSPIHstResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateBoAAASSPIHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Like GenCSVRamEcl, this operation takes its Date directly in the contract, so there is
        ''' no request object and no plain-argument wrapper.
        ''' </summary>
        Public Sub UpdateMstFromSPPIHst(ByVal v_dtDate As Date) Implements RS_GarleNo.IRadarPortFolioService.UpdateMstFromSPPIHst
            MyBase.Channel.UpdateMstFromSPPIHst(v_dtDate)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of ImportTmpBPAMERS_Staging.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportTmpBPAMERS_Staging(ByVal request As RS_GarleNo.ImportTmpBPAMERS_StagingRequest) As RS_GarleNo.ImportTmpBPAMERS_StagingResponse Implements RS_GarleNo.IRadarPortFolioService.ImportTmpBPAMERS_Staging
            ' Forwards the request to the channel.
            Return MyBase.Channel.ImportTmpBPAMERS_Staging(request)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean and also fills two ByRef strings. The outgoing values of r_sMesg and
        ''' r_sErrMesg travel in the request, so stale text from an earlier call is sent unless the
        ''' caller clears it first.
        ''' </summary>
        Public Function ImportTmpBPAMERS_Staging(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As RS_GarleNo.ImportTmpBPAMERS_StagingRequest = New RS_GarleNo.ImportTmpBPAMERS_StagingRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As RS_GarleNo.ImportTmpBPAMERS_StagingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).ImportTmpBPAMERS_Staging(inValue)
            ' Both strings are overwritten from the reply in order, and only after the call
            ' succeeds; a thrown exception leaves both untouched.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            ' A False result is an ordinary return, so callers should check it together with
            ' r_sErrMesg.
            Return retVal.ImportTmpBPAMERS_StagingResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of ImportECL_StagingPolicy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ImportECL_StagingPolicy(ByVal request As RS_GarleNo.ImportECL_StagingPolicyRequest) As RS_GarleNo.ImportECL_StagingPolicyResponse Implements RS_GarleNo.IRadarPortFolioService.ImportECL_StagingPolicy
            ' Sends the request unchanged.
            Return MyBase.Channel.ImportECL_StagingPolicy(request)
        End Function
        
        ''' <summary>
        ''' Has the same shape as ImportTmpBPAMERS_Staging: a business date in, a Boolean out, and
        ''' two ByRef message strings that go out and come back.
        ''' </summary>
        Public Function ImportECL_StagingPolicy(ByVal v_dtBoBizDate As Date, ByRef r_sMesg As String, ByRef r_sErrMesg As String) As Boolean
            Dim inValue As RS_GarleNo.ImportECL_StagingPolicyRequest = New RS_GarleNo.ImportECL_StagingPolicyRequest()
            inValue.v_dtBoBizDate = v_dtBoBizDate
            inValue.r_sMesg = r_sMesg
            inValue.r_sErrMesg = r_sErrMesg
            Dim retVal As RS_GarleNo.ImportECL_StagingPolicyResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).ImportECL_StagingPolicy(inValue)
            ' The strings are replaced from the reply only when no exception was thrown.
            r_sMesg = retVal.r_sMesg
            r_sErrMesg = retVal.r_sErrMesg
            Return retVal.ImportECL_StagingPolicyResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GenerateECLDiminutionReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GenerateECLDiminutionReport(ByVal request As RS_GarleNo.GenerateECLDiminutionReportRequest) As RS_GarleNo.GenerateECLDiminutionReportResponse Implements RS_GarleNo.IRadarPortFolioService.GenerateECLDiminutionReport
            ' Forwards the request as is.
            Return MyBase.Channel.GenerateECLDiminutionReport(request)
        End Function
        
        ''' <summary>
        ''' Takes one report date, including any time part, and returns the
        ''' ECLDiminutionReportDataTable.
        ''' </summary>
        Public Function GenerateECLDiminutionReport(ByVal v_dtReportDate As Date) As DsProBndBo.ECLDiminutionReportDataTable
            Dim inValue As RS_GarleNo.GenerateECLDiminutionReportRequest = New RS_GarleNo.GenerateECLDiminutionReportRequest()
            inValue.v_dtReportDate = v_dtReportDate
            Dim retVal As RS_GarleNo.GenerateECLDiminutionReportResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GenerateECLDiminutionReport(inValue)
            Return retVal.GenerateECLDiminutionReportResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetMultiPurposeHolding.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetMultiPurposeHolding(ByVal request As RS_GarleNo.GetMultiPurposeHoldingRequest) As RS_GarleNo.GetMultiPurposeHoldingResponse Implements RS_GarleNo.IRadarPortFolioService.GetMultiPurposeHolding
            ' Passes the request to the channel.
            Return MyBase.Channel.GetMultiPurposeHolding(request)
        End Function
        
        ''' <summary>
        ''' The history date comes first, then fund and stock. The result type is shared with
        ''' GetStock and GetDataByStock, so tables from any of them can be merged.
        ''' </summary>
        Public Function GetMultiPurposeHolding(ByVal v_dtHistoryDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetMultiPurposeHoldingRequest = New RS_GarleNo.GetMultiPurposeHoldingRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.GetMultiPurposeHoldingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetMultiPurposeHolding(inValue)
            Return retVal.GetMultiPurposeHoldingResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetFoDORDAVIOInstructionTrnByID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByID(ByVal request As RS_GarleNo.GetFoDORDAVIOInstructionTrnByIDRequest) As RS_GarleNo.GetFoDORDAVIOInstructionTrnByIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByID
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByID(request)
        End Function
        
        ''' <summary>
        ''' One instruction ID in. The typed instruction table it returns can go straight back into
        ''' UpdateFoDORDAVIOInstructionTrn.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByID(ByVal v_sID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            ' A single ID is copied in without trimming, so leading or trailing spaces are part of
            ' the value sent.
            Dim inValue As RS_GarleNo.GetFoDORDAVIOInstructionTrnByIDRequest = New RS_GarleNo.GetFoDORDAVIOInstructionTrnByIDRequest()
            inValue.v_sID = v_sID
            Dim retVal As RS_GarleNo.GetFoDORDAVIOInstructionTrnByIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByID(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByIDResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetFoDORDAVIOInstructionTrn. The parameterless wrapper shares
        ''' its name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoDORDAVIOInstructionTrn(ByVal request As RS_GarleNo.GetFoDORDAVIOInstructionTrnRequest) As RS_GarleNo.GetFoDORDAVIOInstructionTrnResponse Implements RS_GarleNo.IRadarPortFolioService.GetFoDORDAVIOInstructionTrn
            ' Sends the request to the channel.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request, so the rows returned depend only on the service side.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrn() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_GarleNo.GetFoDORDAVIOInstructionTrnRequest = New RS_GarleNo.GetFoDORDAVIOInstructionTrnRequest()
            Dim retVal As RS_GarleNo.GetFoDORDAVIOInstructionTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFoDORDAVIOInstructionTrn(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetFoDORDAVIOInstructionTrnByProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByProductType(ByVal request As RS_GarleNo.GetFoDORDAVIOInstructionTrnByProductTypeRequest) As RS_GarleNo.GetFoDORDAVIOInstructionTrnByProductTypeResponse Implements RS_GarleNo.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByProductType
            ' Forwards the request as received.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns an untyped DataTable, unlike the other instruction getters. It cannot be passed
        ''' to UpdateFoDORDAVIOInstructionTrn without a cast, and the cast fails unless the object really
        ''' is that typed table.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByProductType(ByVal v_sProductType As String) As System.Data.DataTable
            Dim inValue As RS_GarleNo.GetFoDORDAVIOInstructionTrnByProductTypeRequest = New RS_GarleNo.GetFoDORDAVIOInstructionTrnByProductTypeRequest()
            ' v_sProductType is copied unchecked, so Nothing or empty is sent as given.
            inValue.v_sProductType = v_sProductType
            Dim retVal As RS_GarleNo.GetFoDORDAVIOInstructionTrnByProductTypeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByProductType(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByProductTypeResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for UpdateFoDORDAVIOInstructionTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateFoDORDAVIOInstructionTrn(ByVal request As RS_GarleNo.UpdateFoDORDAVIOInstructionTrnRequest) As RS_GarleNo.UpdateFoDORDAVIOInstructionTrnResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateFoDORDAVIOInstructionTrn
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateFoDORDAVIOInstructionTrn(request)
        End Function
        
        ''' <summary>
        ''' Accepts the typed instruction table that the ID, status and multiple-ID getters return.
        ''' The whole table is sent.
        ''' </summary>
        Public Sub UpdateFoDORDAVIOInstructionTrn(ByVal v_DT As DsProGenFo.FoDORDAVIOInstructionTrnDataTable)
            Dim inValue As RS_GarleNo.UpdateFoDORDAVIOInstructionTrnRequest = New RS_GarleNo.UpdateFoDORDAVIOInstructionTrnRequest()
            inValue.v_DT = v_DT
            ' The reply stays local, and the caller sees completion or an exception.
            Dim retVal As RS_GarleNo.UpdateFoDORDAVIOInstructionTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateFoDORDAVIOInstructionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetFoDORDAVIOInstructionTrnByStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFoDORDAVIOInstructionTrnByStatus(ByVal request As RS_GarleNo.GetFoDORDAVIOInstructionTrnByStatusRequest) As RS_GarleNo.GetFoDORDAVIOInstructionTrnByStatusResponse Implements RS_GarleNo.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByStatus
            ' Sends the request unchanged.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByStatus(request)
        End Function
        
        ''' <summary>
        ''' No status value is passed: the request is empty, so which rows come back is decided
        ''' entirely by the service.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByStatus() As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_GarleNo.GetFoDORDAVIOInstructionTrnByStatusRequest = New RS_GarleNo.GetFoDORDAVIOInstructionTrnByStatusRequest()
            Dim retVal As RS_GarleNo.GetFoDORDAVIOInstructionTrnByStatusResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByStatus(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByStatusResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetFoDORDAVIOInstructionTrnByMultipleID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetFoDORDAVIOInstructionTrnByMultipleID(ByVal request As RS_GarleNo.GetFoDORDAVIOInstructionTrnByMultipleIDRequest) As RS_GarleNo.GetFoDORDAVIOInstructionTrnByMultipleIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetFoDORDAVIOInstructionTrnByMultipleID
            ' Forwards the request to the channel.
            Return MyBase.Channel.GetFoDORDAVIOInstructionTrnByMultipleID(request)
        End Function
        
        ''' <summary>
        ''' v_sMultipleID is one String. Any separator format for several IDs is neither built nor
        ''' checked here, so the caller has to compose it in the form the service expects.
        ''' </summary>
        Public Function GetFoDORDAVIOInstructionTrnByMultipleID(ByVal v_sMultipleID As String) As DsProGenFo.FoDORDAVIOInstructionTrnDataTable
            Dim inValue As RS_GarleNo.GetFoDORDAVIOInstructionTrnByMultipleIDRequest = New RS_GarleNo.GetFoDORDAVIOInstructionTrnByMultipleIDRequest()
            inValue.v_sMultipleID = v_sMultipleID
            Dim retVal As RS_GarleNo.GetFoDORDAVIOInstructionTrnByMultipleIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFoDORDAVIOInstructionTrnByMultipleID(inValue)
            Return retVal.GetFoDORDAVIOInstructionTrnByMultipleIDResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateMstHstBNDMaturityDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstHstBNDMaturityDate(ByVal request As RS_GarleNo.UpdateMstHstBNDMaturityDateRequest) As RS_GarleNo.UpdateMstHstBNDMaturityDateResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstHstBNDMaturityDate
            ' Sends the request unchanged.
            Return MyBase.Channel.UpdateMstHstBNDMaturityDate(request)
        End Function
        
        ''' <summary>
        ''' The date comes before the stock code. Any time part on the date is kept.
        ''' </summary>
        Public Sub UpdateMstHstBNDMaturityDate(ByVal v_dtMaturityDate As Date, ByVal v_sStockCode As String)
            Dim inValue As RS_GarleNo.UpdateMstHstBNDMaturityDateRequest = New RS_GarleNo.UpdateMstHstBNDMaturityDateRequest()
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.UpdateMstHstBNDMaturityDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstHstBNDMaturityDate(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateMstHstBNDMaturityDateMstFlagOne.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstHstBNDMaturityDateMstFlagOne(ByVal request As RS_GarleNo.UpdateMstHstBNDMaturityDateMstFlagOneRequest) As RS_GarleNo.UpdateMstHstBNDMaturityDateMstFlagOneResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstHstBNDMaturityDateMstFlagOne
            ' Forwards the request as is.
            Return MyBase.Channel.UpdateMstHstBNDMaturityDateMstFlagOne(request)
        End Function
        
        ''' <summary>
        ''' Takes the same two arguments in the same order as UpdateMstHstBNDMaturityDate; only the
        ''' operation differs, so calling the wrong one of the pair compiles without complaint.
        ''' </summary>
        Public Sub UpdateMstHstBNDMaturityDateMstFlagOne(ByVal v_dtMaturityDate As Date, ByVal v_sStockCode As String)
            Dim inValue As RS_GarleNo.UpdateMstHstBNDMaturityDateMstFlagOneRequest = New RS_GarleNo.UpdateMstHstBNDMaturityDateMstFlagOneRequest()
            inValue.v_dtMaturityDate = v_dtMaturityDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.UpdateMstHstBNDMaturityDateMstFlagOneResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstHstBNDMaturityDateMstFlagOne(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetLorvovexPositionMstHstByMasterFlagMasterID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal request As RS_GarleNo.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest) As RS_GarleNo.GetLorvovexPositionMstHstByMasterFlagMasterIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetLorvovexPositionMstHstByMasterFlagMasterID
            ' Forwards the request to the channel.
            Return MyBase.Channel.GetLorvovexPositionMstHstByMasterFlagMasterID(request)
        End Function
        
        ''' <summary>
        ''' The Integer flag comes first and the master ID second. GetDataByHistoryDateNMasterID
        ''' uses the opposite order for the same two values.
        ''' </summary>
        Public Function GetLorvovexPositionMstHstByMasterFlagMasterID(ByVal v_iMasterFlag As Integer, ByVal v_sMasterID As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest = New RS_GarleNo.GetLorvovexPositionMstHstByMasterFlagMasterIDRequest()
            inValue.v_iMasterFlag = v_iMasterFlag
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As RS_GarleNo.GetLorvovexPositionMstHstByMasterFlagMasterIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetLorvovexPositionMstHstByMasterFlagMasterID(inValue)
            Return retVal.GetLorvovexPositionMstHstByMasterFlagMasterIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetMstByCommonCriteria.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetMstByCommonCriteria(ByVal request As RS_GarleNo.GetMstByCommonCriteriaRequest) As RS_GarleNo.GetMstByCommonCriteriaResponse Implements RS_GarleNo.IRadarPortFolioService.GetMstByCommonCriteria
            ' Sends the request unchanged.
            Return MyBase.Channel.GetMstByCommonCriteria(request)
        End Function
        
        ''' <summary>
        ''' The array's length and the meaning of each position are not checked here. The array
        ''' reference goes into the request as is, so a Nothing array is sent as Nothing.
        ''' </summary>
        Public Function GetMstByCommonCriteria(ByVal v_sParam() As String) As DsProGenBo.pLorvoVexPositionMstHstSelectMstNProdDetailDataTable
            Dim inValue As RS_GarleNo.GetMstByCommonCriteriaRequest = New RS_GarleNo.GetMstByCommonCriteriaRequest()
            inValue.v_sParam = v_sParam
            Dim retVal As RS_GarleNo.GetMstByCommonCriteriaResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetMstByCommonCriteria(inValue)
            Return retVal.GetMstByCommonCriteriaResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetValuation2SpecDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetValuation2SpecDate(ByVal request As RS_GarleNo.GetValuation2SpecDateRequest) As RS_GarleNo.GetValuation2SpecDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetValuation2SpecDate
            ' Forwards the request.
            Return MyBase.Channel.GetValuation2SpecDate(request)
        End Function
        
        ''' <summary>
        ''' Two Dates in a row, the valuation date and then the last valuation date. Passing them in
        ''' the wrong order compiles, and the wrapper does not check which one is earlier.
        ''' </summary>
        Public Function GetValuation2SpecDate(ByVal v_dtValDate As Date, ByVal v_dtLstValDate As Date) As DsProGenBo.v_LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetValuation2SpecDateRequest = New RS_GarleNo.GetValuation2SpecDateRequest()
            inValue.v_dtValDate = v_dtValDate
            inValue.v_dtLstValDate = v_dtLstValDate
            Dim retVal As RS_GarleNo.GetValuation2SpecDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetValuation2SpecDate(inValue)
            Return retVal.GetValuation2SpecDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetStock(ByVal request As RS_GarleNo.GetStockRequest) As RS_GarleNo.GetStockResponse Implements RS_GarleNo.IRadarPortFolioService.GetStock
            ' Sends the request to the channel.
            Return MyBase.Channel.GetStock(request)
        End Function
        
        ''' <summary>
        ''' qMasterFlag is an Integer and the other four filters are Strings, copied without checks.
        ''' Four adjacent Strings can be swapped without a compile error.
        ''' </summary>
        Public Function GetStock(ByVal qMasterFlag As Integer, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qMasterID As String, ByVal qProductType As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetStockRequest = New RS_GarleNo.GetStockRequest()
            inValue.qMasterFlag = qMasterFlag
            inValue.qFundCode = qFundCode
            inValue.qStockCode = qStockCode
            inValue.qMasterID = qMasterID
            inValue.qProductType = qProductType
            Dim retVal As RS_GarleNo.GetStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetStock(inValue)
            Return retVal.GetStockResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetDataByStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetDataByStock(ByVal request As RS_GarleNo.GetDataByStockRequest) As RS_GarleNo.GetDataByStockResponse Implements RS_GarleNo.IRadarPortFolioService.GetDataByStock
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetDataByStock(request)
        End Function
        
        ''' <summary>
        ''' A single stock code filter. The result shares its type with GetStock and
        ''' GetMultiPurposeHolding.
        ''' </summary>
        Public Function GetDataByStock(ByVal qStockCode As String) As DsProGenBo.LorvoVexPositionMstHstDataTable
            Dim inValue As RS_GarleNo.GetDataByStockRequest = New RS_GarleNo.GetDataByStockRequest()
            inValue.qStockCode = qStockCode
            Dim retVal As RS_GarleNo.GetDataByStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetDataByStock(inValue)
            Return retVal.GetDataByStockResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for AddPositionMstHst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddPositionMstHst(ByVal request As RS_GarleNo.AddPositionMstHstRequest) As RS_GarleNo.AddPositionMstHstResponse Implements RS_GarleNo.IRadarPortFolioService.AddPositionMstHst
            ' Passes the request through.
            Return MyBase.Channel.AddPositionMstHst(request)
        End Function
        
        ''' <summary>
        ''' Accepts the LorvoVexPositionMstHstDataTable the holding getters return, and sends every
        ''' row regardless of RowState.
        ''' </summary>
        Public Sub AddPositionMstHst(ByVal DT As DsProGenBo.LorvoVexPositionMstHstDataTable)
            Dim inValue As RS_GarleNo.AddPositionMstHstRequest = New RS_GarleNo.AddPositionMstHstRequest()
            inValue.DT = DT
            ' The reply is not passed back to the caller.
            Dim retVal As RS_GarleNo.AddPositionMstHstResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddPositionMstHst(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateMstHst_UnderlyingUpload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstHst_UnderlyingUpload(ByVal request As RS_GarleNo.UpdateMstHst_UnderlyingUploadRequest) As RS_GarleNo.UpdateMstHst_UnderlyingUploadResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstHst_UnderlyingUpload
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateMstHst_UnderlyingUpload(request)
        End Function
        
        ''' <summary>
        ''' v_iType is an unvalidated Integer and v_DT an untyped table, so neither its schema nor
        ''' the type value is checked before sending.
        ''' </summary>
        Public Sub UpdateMstHst_UnderlyingUpload(ByVal v_dtHistoryDate As Date, ByVal v_iType As Integer, ByVal v_DT As System.Data.DataTable)
            Dim inValue As RS_GarleNo.UpdateMstHst_UnderlyingUploadRequest = New RS_GarleNo.UpdateMstHst_UnderlyingUploadRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_iType = v_iType
            inValue.v_DT = v_DT
            ' Completion without an exception is the only result this Sub reports.
            Dim retVal As RS_GarleNo.UpdateMstHst_UnderlyingUploadResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstHst_UnderlyingUpload(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetDataByHistoryDateNMasterID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDataByHistoryDateNMasterID(ByVal request As RS_GarleNo.GetDataByHistoryDateNMasterIDRequest) As RS_GarleNo.GetDataByHistoryDateNMasterIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetDataByHistoryDateNMasterID
            ' Sends the request on as is.
            Return MyBase.Channel.GetDataByHistoryDateNMasterID(request)
        End Function
        
        ''' <summary>
        ''' Master ID comes before the master flag here. GetLorvovexPositionMstHstByMasterFlagMasterID
        ''' takes the flag first. The types differ, so Option Strict On catches a swap between
        ''' String and Integer arguments.
        ''' </summary>
        Public Function GetDataByHistoryDateNMasterID(ByVal v_dtHistoryDate As Date, ByVal v_sMasterID As String, ByVal v_iMasterFlag As Integer) As DsProGenBo.LorvoVexPositionMstHstDataTable
            ' The three fields are copied in parameter order.
            Dim inValue As RS_GarleNo.GetDataByHistoryDateNMasterIDRequest = New RS_GarleNo.GetDataByHistoryDateNMasterIDRequest()
            inValue.v_dtHistoryDate = v_dtHistoryDate
            inValue.v_sMasterID = v_sMasterID
            inValue.v_iMasterFlag = v_iMasterFlag
            Dim retVal As RS_GarleNo.GetDataByHistoryDateNMasterIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetDataByHistoryDateNMasterID(inValue)
            Return retVal.GetDataByHistoryDateNMasterIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetBonusFreezeTrnBYStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetBonusFreezeTrnBYStockCode(ByVal request As RS_GarleNo.GetBonusFreezeTrnBYStockCodeRequest) As RS_GarleNo.GetBonusFreezeTrnBYStockCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetBonusFreezeTrnBYStockCode
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetBonusFreezeTrnBYStockCode(request)
        End Function
        
        ''' <summary>
        ''' Returns pvaaEqtBonusFreezeUnitTrnViewDataTable, a different type from the
        ''' aaEqtBonusFreezeUnitTrnDataTable that AddNewBonusFreezeTrn takes, so rows from here
        ''' cannot be passed there without converting them.
        ''' </summary>
        Public Function GetBonusFreezeTrnBYStockCode(ByVal StockCode As String) As DsProEqtBo.pvaaEqtBonusFreezeUnitTrnViewDataTable
            Dim inValue As RS_GarleNo.GetBonusFreezeTrnBYStockCodeRequest = New RS_GarleNo.GetBonusFreezeTrnBYStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_GarleNo.GetBonusFreezeTrnBYStockCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetBonusFreezeTrnBYStockCode(inValue)
            Return retVal.GetBonusFreezeTrnBYStockCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetTranSettMasterDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranSettMasterDetails(ByVal request As RS_GarleNo.GetTranSettMasterDetailsRequest) As RS_GarleNo.GetTranSettMasterDetailsResponse Implements RS_GarleNo.IRadarPortFolioService.GetTranSettMasterDetails
            ' Forwards the request.
            Return MyBase.Channel.GetTranSettMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' Same four arguments, in the same order, as GetSettMasterDetails, but the result table
        ''' type differs, so the two results cannot be used interchangeably.
        ''' </summary>
        Public Function GetTranSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As DsProGenBo.pLorvoVexPositionTranSettMasterDetailSelectDataTable
            Dim inValue As RS_GarleNo.GetTranSettMasterDetailsRequest = New RS_GarleNo.GetTranSettMasterDetailsRequest()
            inValue.TrnID = TrnID
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.TradeDate = TradeDate
            Dim retVal As RS_GarleNo.GetTranSettMasterDetailsResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetTranSettMasterDetails(inValue)
            Return retVal.GetTranSettMasterDetailsResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GenAccountMov.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GenAccountMov(ByVal request As RS_GarleNo.GenAccountMovRequest) As RS_GarleNo.GenAccountMovResponse Implements RS_GarleNo.IRadarPortFolioService.GenAccountMov
            ' Sends the request unchanged.
            Return MyBase.Channel.GenAccountMov(request)
        End Function
        
        ''' <summary>
        ''' GLcode is the fifth argument here but the second in AccountMovDtl, and both are Strings.
        ''' Reusing an argument list across the two compiles and sends codes into the wrong fields.
        ''' </summary>
        Public Function GenAccountMov(ByVal coID As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fundcode As String, ByVal GLcode As String, ByVal ishowrelatedGL As Integer, ByVal tranID As String) As DsProGenBo.sp_GenAccountMovementDataTable
            Dim inValue As RS_GarleNo.GenAccountMovRequest = New RS_GarleNo.GenAccountMovRequest()
            inValue.coID = coID
            inValue.MaxTBDate = MaxTBDate
            inValue.BoBizDate = BoBizDate
            inValue.fundcode = fundcode
            inValue.GLcode = GLcode
            ' ishowrelatedGL is an Integer copied as is; no mapping from Boolean or range check
            ' happens here.
            inValue.ishowrelatedGL = ishowrelatedGL
            inValue.tranID = tranID
            Dim retVal As RS_GarleNo.GenAccountMovResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GenAccountMov(inValue)
            Return retVal.GenAccountMovResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of AccountMovement.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AccountMovement(ByVal request As RS_GarleNo.AccountMovementRequest) As RS_GarleNo.AccountMovementResponse Implements RS_GarleNo.IRadarPortFolioService.AccountMovement
            ' Forwards the request to the channel.
            Return MyBase.Channel.AccountMovement(request)
        End Function
        
        ''' <summary>
        ''' fromDate and toDate are not compared here. criteria, fund and coID are Strings copied
        ''' unchanged.
        ''' </summary>
        Public Function AccountMovement(ByVal fromDate As Date, ByVal toDate As Date, ByVal criteria As String, ByVal fund As String, ByVal coID As String) As DsProGenBo.sp_AccountMovementDataTable
            Dim inValue As RS_GarleNo.AccountMovementRequest = New RS_GarleNo.AccountMovementRequest()
            inValue.fromDate = fromDate
            inValue.toDate = toDate
            inValue.criteria = criteria
            inValue.fund = fund
            inValue.coID = coID
            Dim retVal As RS_GarleNo.AccountMovementResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AccountMovement(inValue)
            Return retVal.AccountMovementResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of AccountMovDtl.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AccountMovDtl(ByVal request As RS_GarleNo.AccountMovDtlRequest) As RS_GarleNo.AccountMovDtlResponse Implements RS_GarleNo.IRadarPortFolioService.AccountMovDtl
            ' Passes the request through.
            Return MyBase.Channel.AccountMovDtl(request)
        End Function
        
        ''' <summary>
        ''' Same seven values as GenAccountMov but in a different order, with GLcode second and the
        ''' Integer named showRelated.
        ''' </summary>
        Public Function AccountMovDtl(ByVal coID As String, ByVal GLcode As String, ByVal MaxTBDate As Date, ByVal BoBizDate As Date, ByVal fund As String, ByVal showRelated As Integer, ByVal TranID As String) As DsProGenBo.sp_AccMovementDtlDataTable
            Dim inValue As RS_GarleNo.AccountMovDtlRequest = New RS_GarleNo.AccountMovDtlRequest()
            inValue.coID = coID
            inValue.GLcode = GLcode
            inValue.MaxTBDate = MaxTBDate
            inValue.BoBizDate = BoBizDate
            inValue.fund = fund
            inValue.showRelated = showRelated
            inValue.TranID = TranID
            Dim retVal As RS_GarleNo.AccountMovDtlResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AccountMovDtl(inValue)
            Return retVal.AccountMovDtlResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetSettMasterDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettMasterDetails(ByVal request As RS_GarleNo.GetSettMasterDetailsRequest) As RS_GarleNo.GetSettMasterDetailsResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettMasterDetails
            ' Sends the request unchanged.
            Return MyBase.Channel.GetSettMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' The parameter shape matches GetTranSettMasterDetails, and the return type is
        ''' pLorvoVexPositionSettMasterDetailSelectDataTable.
        ''' </summary>
        Public Function GetSettMasterDetails(ByVal TrnID As String, ByVal FundCode As String, ByVal StockCode As String, ByVal TradeDate As Date) As DsProGenBo.pLorvoVexPositionSettMasterDetailSelectDataTable
            Dim inValue As RS_GarleNo.GetSettMasterDetailsRequest = New RS_GarleNo.GetSettMasterDetailsRequest()
            inValue.TrnID = TrnID
            inValue.FundCode = FundCode
            inValue.StockCode = StockCode
            inValue.TradeDate = TradeDate
            Dim retVal As RS_GarleNo.GetSettMasterDetailsResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettMasterDetails(inValue)
            Return retVal.GetSettMasterDetailsResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetSettlementMasterDetails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementMasterDetails(ByVal request As RS_GarleNo.GetSettlementMasterDetailsRequest) As RS_GarleNo.GetSettlementMasterDetailsResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettlementMasterDetails
            ' Forwards the request.
            Return MyBase.Channel.GetSettlementMasterDetails(request)
        End Function
        
        ''' <summary>
        ''' The key is a settle ID with a counterparty code and settle date, unlike the
        ''' TrnID/StockCode/TradeDate shape of the two methods above.
        ''' </summary>
        Public Function GetSettlementMasterDetails(ByVal SettleID As String, ByVal FundCode As String, ByVal CPCode As String, ByVal SettleDate As Date) As DsProGenBo.pLorvoVexSettlementMasterDetailSelectDataTable
            Dim inValue As RS_GarleNo.GetSettlementMasterDetailsRequest = New RS_GarleNo.GetSettlementMasterDetailsRequest()
            inValue.SettleID = SettleID
            inValue.FundCode = FundCode
            inValue.CPCode = CPCode
            inValue.SettleDate = SettleDate
            Dim retVal As RS_GarleNo.GetSettlementMasterDetailsResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettlementMasterDetails(inValue)
            Return retVal.GetSettlementMasterDetailsResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetUnsettleTrnByPayDateandProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnsettleTrnByPayDateandProductType(ByVal request As RS_GarleNo.GetUnsettleTrnByPayDateandProductTypeRequest) As RS_GarleNo.GetUnsettleTrnByPayDateandProductTypeResponse Implements RS_GarleNo.IRadarPortFolioService.GetUnsettleTrnByPayDateandProductType
            ' Sends the request to the channel.
            Return MyBase.Channel.GetUnsettleTrnByPayDateandProductType(request)
        End Function
        
        ''' <summary>
        ''' The pay date, including any time part, and the product type string are sent as given.
        ''' </summary>
        Public Function GetUnsettleTrnByPayDateandProductType(ByVal PayDate As Date, ByVal ProductType As String) As DsProGenBo.pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
            Dim inValue As RS_GarleNo.GetUnsettleTrnByPayDateandProductTypeRequest = New RS_GarleNo.GetUnsettleTrnByPayDateandProductTypeRequest()
            inValue.PayDate = PayDate
            inValue.ProductType = ProductType
            Dim retVal As RS_GarleNo.GetUnsettleTrnByPayDateandProductTypeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetUnsettleTrnByPayDateandProductType(inValue)
            Return retVal.GetUnsettleTrnByPayDateandProductTypeResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetUnReversedTrnByTradeDateandProductType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetUnReversedTrnByTradeDateandProductType(ByVal request As RS_GarleNo.GetUnReversedTrnByTradeDateandProductTypeRequest) As RS_GarleNo.GetUnReversedTrnByTradeDateandProductTypeResponse Implements RS_GarleNo.IRadarPortFolioService.GetUnReversedTrnByTradeDateandProductType
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetUnReversedTrnByTradeDateandProductType(request)
        End Function
        
        ''' <summary>
        ''' Returns v_LorvoVexPositionTrnDataTable, the same type as GetCorpEvtSplitList and
        ''' GetAllTrnByCommonCriteria.
        ''' </summary>
        Public Function GetUnReversedTrnByTradeDateandProductType(ByVal TradeDate As Date, ByVal ProductType As String) As DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetUnReversedTrnByTradeDateandProductTypeRequest = New RS_GarleNo.GetUnReversedTrnByTradeDateandProductTypeRequest()
            inValue.TradeDate = TradeDate
            inValue.ProductType = ProductType
            Dim retVal As RS_GarleNo.GetUnReversedTrnByTradeDateandProductTypeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetUnReversedTrnByTradeDateandProductType(inValue)
            Return retVal.GetUnReversedTrnByTradeDateandProductTypeResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetTranByEventID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetTranByEventID(ByVal request As RS_GarleNo.GetTranByEventIDRequest) As RS_GarleNo.GetTranByEventIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetTranByEventID
            ' Forwards the request as received.
            Return MyBase.Channel.GetTranByEventID(request)
        End Function
        
        ''' <summary>
        ''' The operation name says EventID, but the single argument and request field are TranID;
        ''' the value is copied into that field unchanged.
        ''' </summary>
        Public Function GetTranByEventID(ByVal TranID As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetTranByEventIDRequest = New RS_GarleNo.GetTranByEventIDRequest()
            inValue.TranID = TranID
            Dim retVal As RS_GarleNo.GetTranByEventIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetTranByEventID(inValue)
            Return retVal.GetTranByEventIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetSettBySettID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetSettBySettID(ByVal request As RS_GarleNo.GetSettBySettIDRequest) As RS_GarleNo.GetSettBySettIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettBySettID
            ' Sends the request unchanged.
            Return MyBase.Channel.GetSettBySettID(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexSettlementTrnDataTable, the type UpdateSettleTranByDate takes by
        ''' reference.
        ''' </summary>
        Public Function GetSettBySettID(ByVal Sett As String) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As RS_GarleNo.GetSettBySettIDRequest = New RS_GarleNo.GetSettBySettIDRequest()
            inValue.Sett = Sett
            Dim retVal As RS_GarleNo.GetSettBySettIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettBySettID(inValue)
            Return retVal.GetSettBySettIDResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetTranByTradeDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetTranByTradeDate(ByVal request As RS_GarleNo.GetTranByTradeDateRequest) As RS_GarleNo.GetTranByTradeDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetTranByTradeDate
            ' Forwards the request.
            Return MyBase.Channel.GetTranByTradeDate(request)
        End Function
        
        ''' <summary>
        ''' The three ov_ strings are copied exactly as passed, Nothing included. Whether Nothing or
        ''' an empty string means "no filter" is not decided here.
        ''' </summary>
        Public Function GetTranByTradeDate(ByVal v_dtTradeDate As Date, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sProductType As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetTranByTradeDateRequest = New RS_GarleNo.GetTranByTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sProductType = ov_sProductType
            Dim retVal As RS_GarleNo.GetTranByTradeDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetTranByTradeDate(inValue)
            Return retVal.GetTranByTradeDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetSettByAccDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettByAccDate(ByVal request As RS_GarleNo.GetSettByAccDateRequest) As RS_GarleNo.GetSettByAccDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettByAccDate
            ' Passes the request to the channel.
            Return MyBase.Channel.GetSettByAccDate(request)
        End Function
        
        ''' <summary>
        ''' Has the same parameter shape as GetTranByTradeDate but keys on the accounting date and
        ''' returns pLorvoVexSettTranDataTable.
        ''' </summary>
        Public Function GetSettByAccDate(ByVal v_dtAccDate As Date, ByVal ov_sFundCode As String, ByVal ov_sStockCode As String, ByVal ov_sProductType As String) As DsProGenBo.pLorvoVexSettTranDataTable
            Dim inValue As RS_GarleNo.GetSettByAccDateRequest = New RS_GarleNo.GetSettByAccDateRequest()
            inValue.v_dtAccDate = v_dtAccDate
            inValue.ov_sFundCode = ov_sFundCode
            inValue.ov_sStockCode = ov_sStockCode
            inValue.ov_sProductType = ov_sProductType
            Dim retVal As RS_GarleNo.GetSettByAccDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettByAccDate(inValue)
            Return retVal.GetSettByAccDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateTranReverse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateTranReverse(ByVal request As RS_GarleNo.UpdateTranReverseRequest) As RS_GarleNo.UpdateTranReverseResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateTranReverse
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateTranReverse(request)
        End Function
        
        ''' <summary>
        ''' Takes a transaction ID and one reversal date. TranReverse also takes a new accounting
        ''' date.
        ''' </summary>
        Public Sub UpdateTranReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)
            Dim inValue As RS_GarleNo.UpdateTranReverseRequest = New RS_GarleNo.UpdateTranReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtRevDate = v_dtRevDate
            ' No value from the reply is returned.
            Dim retVal As RS_GarleNo.UpdateTranReverseResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateTranReverse(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateSettReverse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettReverse(ByVal request As RS_GarleNo.UpdateSettReverseRequest) As RS_GarleNo.UpdateSettReverseResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateSettReverse
            ' Sends the request on.
            Return MyBase.Channel.UpdateSettReverse(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named v_sTranID even though this is the settlement variant; the same
        ''' field name is used in its request.
        ''' </summary>
        Public Sub UpdateSettReverse(ByVal v_sTranID As String, ByVal v_dtRevDate As Date)
            Dim inValue As RS_GarleNo.UpdateSettReverseRequest = New RS_GarleNo.UpdateSettReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As RS_GarleNo.UpdateSettReverseResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateSettReverse(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateTranPayDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateTranPayDate(ByVal request As RS_GarleNo.UpdateTranPayDateRequest) As RS_GarleNo.UpdateTranPayDateResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateTranPayDate
            ' Forwards the request.
            Return MyBase.Channel.UpdateTranPayDate(request)
        End Function
        
        ''' <summary>
        ''' The new pay date is sent with any time part it carries.
        ''' </summary>
        Public Sub UpdateTranPayDate(ByVal v_sTranID As String, ByVal v_dtPayDate As Date)
            Dim inValue As RS_GarleNo.UpdateTranPayDateRequest = New RS_GarleNo.UpdateTranPayDateRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtPayDate = v_dtPayDate
            Dim retVal As RS_GarleNo.UpdateTranPayDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateTranPayDate(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateSettlementTrnBySettleIDForCshMaturity.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettlementTrnBySettleIDForCshMaturity(ByVal request As RS_GarleNo.UpdateSettlementTrnBySettleIDForCshMaturityRequest) As RS_GarleNo.UpdateSettlementTrnBySettleIDForCshMaturityResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateSettlementTrnBySettleIDForCshMaturity
            ' Sends the request unchanged.
            Return MyBase.Channel.UpdateSettlementTrnBySettleIDForCshMaturity(request)
        End Function
        
        ''' <summary>
        ''' v_dbProceed is Decimal, so a Double value needs CDec under Option Strict. CDec rounds to
        ''' Decimal precision and throws OverflowException beyond about 7.9E+28.
        ''' </summary>
        Public Sub UpdateSettlementTrnBySettleIDForCshMaturity(ByVal v_sSettleID As String, ByVal v_dbProceed As Decimal)
            Dim inValue As RS_GarleNo.UpdateSettlementTrnBySettleIDForCshMaturityRequest = New RS_GarleNo.UpdateSettlementTrnBySettleIDForCshMaturityRequest()
            inValue.v_sSettleID = v_sSettleID
            inValue.v_dbProceed = v_dbProceed
            Dim retVal As RS_GarleNo.UpdateSettlementTrnBySettleIDForCshMaturityResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateSettlementTrnBySettleIDForCshMaturity(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetSettlementView.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementView(ByVal request As RS_GarleNo.GetSettlementViewRequest) As RS_GarleNo.GetSettlementViewResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettlementView
            ' Forwards the request.
            Return MyBase.Channel.GetSettlementView(request)
        End Function
        
        ''' <summary>
        ''' Product type comes first, then the accounting date and two ov_ filters copied unchanged.
        ''' </summary>
        Public Function GetSettlementView(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, ByVal ov_sFund As String, ByVal ov_sStock As String) As DsProGenBo.v_LorvoVexSettlementTrnReversalDataTable
            Dim inValue As RS_GarleNo.GetSettlementViewRequest = New RS_GarleNo.GetSettlementViewRequest()
            inValue.v_sProdType = v_sProdType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.ov_sFund = ov_sFund
            inValue.ov_sStock = ov_sStock
            Dim retVal As RS_GarleNo.GetSettlementViewResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettlementView(inValue)
            Return retVal.GetSettlementViewResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetSettlementViewbyTrnCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetSettlementViewbyTrnCode(ByVal request As RS_GarleNo.GetSettlementViewbyTrnCodeRequest) As RS_GarleNo.GetSettlementViewbyTrnCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetSettlementViewbyTrnCode
            ' Passes the request through.
            Return MyBase.Channel.GetSettlementViewbyTrnCode(request)
        End Function
        
        ''' <summary>
        ''' Same as GetSettlementView with v_sTrnCode inserted third. Both return
        ''' v_LorvoVexSettlementTrnReversalDataTable.
        ''' </summary>
        Public Function GetSettlementViewbyTrnCode(ByVal v_sProdType As String, ByVal v_dtAccDate As Date, ByVal v_sTrnCode As String, ByVal ov_sFund As String, ByVal ov_sStock As String) As DsProGenBo.v_LorvoVexSettlementTrnReversalDataTable
            Dim inValue As RS_GarleNo.GetSettlementViewbyTrnCodeRequest = New RS_GarleNo.GetSettlementViewbyTrnCodeRequest()
            inValue.v_sProdType = v_sProdType
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.ov_sFund = ov_sFund
            inValue.ov_sStock = ov_sStock
            Dim retVal As RS_GarleNo.GetSettlementViewbyTrnCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetSettlementViewbyTrnCode(inValue)
            Return retVal.GetSettlementViewbyTrnCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateSettlementTrnbyTrnID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateSettlementTrnbyTrnID(ByVal request As RS_GarleNo.UpdateSettlementTrnbyTrnIDRequest) As RS_GarleNo.UpdateSettlementTrnbyTrnIDResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateSettlementTrnbyTrnID
            ' Sends the request unchanged.
            Return MyBase.Channel.UpdateSettlementTrnbyTrnID(request)
        End Function
        
        ''' <summary>
        ''' The ID array is sent as the same reference, with no check for Nothing, empty arrays or
        ''' duplicate IDs. The Boolean result is the only outcome besides exceptions.
        ''' </summary>
        Public Function UpdateSettlementTrnbyTrnID(ByVal v_sTrnArr() As String, ByVal v_bBackDated As Boolean, ByVal v_dtAccDate As Date, ByVal v_sPayMode As String, ByVal v_sPayRef As String, ByVal v_sRemarks As String) As Boolean
            Dim inValue As RS_GarleNo.UpdateSettlementTrnbyTrnIDRequest = New RS_GarleNo.UpdateSettlementTrnbyTrnIDRequest()
            inValue.v_sTrnArr = v_sTrnArr
            inValue.v_bBackDated = v_bBackDated
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_sPayMode = v_sPayMode
            inValue.v_sPayRef = v_sPayRef
            inValue.v_sRemarks = v_sRemarks
            Dim retVal As RS_GarleNo.UpdateSettlementTrnbyTrnIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateSettlementTrnbyTrnID(inValue)
            Return retVal.UpdateSettlementTrnbyTrnIDResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of TranReverse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TranReverse(ByVal request As RS_GarleNo.TranReverseRequest) As RS_GarleNo.TranReverseResponse Implements RS_GarleNo.IRadarPortFolioService.TranReverse
            ' Forwards the request.
            Return MyBase.Channel.TranReverse(request)
        End Function
        
        ''' <summary>
        ''' The new accounting date comes before the reversal date here, while SettReverse takes the
        ''' reversal date first. Both are Dates, so swapping them between the two calls compiles.
        ''' </summary>
        Public Sub TranReverse(ByVal v_sTranID As String, ByVal v_dtNewAccDate As Date, ByVal v_dtRevDate As Date)
            Dim inValue As RS_GarleNo.TranReverseRequest = New RS_GarleNo.TranReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_dtRevDate = v_dtRevDate
            Dim retVal As RS_GarleNo.TranReverseResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).TranReverse(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of CouponCapitaliseReverse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CouponCapitaliseReverse(ByVal request As RS_GarleNo.CouponCapitaliseReverseRequest) As RS_GarleNo.CouponCapitaliseReverseResponse Implements RS_GarleNo.IRadarPortFolioService.CouponCapitaliseReverse
            ' Forwards the request unchanged.
            Return MyBase.Channel.CouponCapitaliseReverse(request)
        End Function
        
        ''' <summary>
        ''' Follows TranReverse's order (ID, new accounting date, reversal date) and adds
        ''' v_sOriEventID last.
        ''' </summary>
        Public Sub CouponCapitaliseReverse(ByVal v_sTranID As String, ByVal v_dtNewAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sOriEventID As String)
            Dim inValue As RS_GarleNo.CouponCapitaliseReverseRequest = New RS_GarleNo.CouponCapitaliseReverseRequest()
            inValue.v_sTranID = v_sTranID
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_sOriEventID = v_sOriEventID
            Dim retVal As RS_GarleNo.CouponCapitaliseReverseResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).CouponCapitaliseReverse(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for AddAcc.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddAcc(ByVal request As RS_GarleNo.AddAccRequest) As RS_GarleNo.AddAccResponse Implements RS_GarleNo.IRadarPortFolioService.AddAcc
            ' Sends the request to the channel.
            Return MyBase.Channel.AddAcc(request)
        End Function
        
        ''' <summary>
        ''' r_DRTran is ByRef: the table is sent out and the caller's variable is then pointed at
        ''' the table in the reply.
        ''' </summary>
        Public Sub AddAcc(ByRef r_DRTran As DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_GarleNo.AddAccRequest = New RS_GarleNo.AddAccRequest()
            inValue.r_DRTran = r_DRTran
            Dim retVal As RS_GarleNo.AddAccResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddAcc(inValue)
            ' Runs only on success. References to the original table held elsewhere are not
            ' changed by this assignment, and a Nothing in the reply becomes the caller's value.
            r_DRTran = retVal.r_DRTran
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for CommitTran.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_CommitTran(ByVal request As RS_GarleNo.CommitTranRequest) As RS_GarleNo.CommitTranResponse Implements RS_GarleNo.IRadarPortFolioService.CommitTran
            ' Forwards the request unchanged.
            Return MyBase.Channel.CommitTran(request)
        End Function
        
        ''' <summary>
        ''' Same ByRef round trip as AddAcc, on the same LorvoVexPositionTrnDataTable type, so a
        ''' table from AddAcc can be passed on here.
        ''' </summary>
        Public Sub CommitTran(ByRef r_DTTran As DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_GarleNo.CommitTranRequest = New RS_GarleNo.CommitTranRequest()
            inValue.r_DTTran = r_DTTran
            Dim retVal As RS_GarleNo.CommitTranResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).CommitTran(inValue)
            ' Replaces the caller's table reference with the reply's only if the call did not
            ' throw.
            r_DTTran = retVal.r_DTTran
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetBonusFreezeTrnByMasterID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetBonusFreezeTrnByMasterID(ByVal request As RS_GarleNo.GetBonusFreezeTrnByMasterIDRequest) As RS_GarleNo.GetBonusFreezeTrnByMasterIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetBonusFreezeTrnByMasterID
            ' Forwards the request.
            Return MyBase.Channel.GetBonusFreezeTrnByMasterID(request)
        End Function
        
        ''' <summary>
        ''' Returns aaEqtBonusFreezeUnitTrnDataTable, the type AddNewBonusFreezeTrn accepts.
        ''' </summary>
        Public Function GetBonusFreezeTrnByMasterID(ByVal MasterID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
            Dim inValue As RS_GarleNo.GetBonusFreezeTrnByMasterIDRequest = New RS_GarleNo.GetBonusFreezeTrnByMasterIDRequest()
            inValue.MasterID = MasterID
            Dim retVal As RS_GarleNo.GetBonusFreezeTrnByMasterIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetBonusFreezeTrnByMasterID(inValue)
            Return retVal.GetBonusFreezeTrnByMasterIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetBonusFreezeTrnByqFreezeID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetBonusFreezeTrnByqFreezeID(ByVal request As RS_GarleNo.GetBonusFreezeTrnByqFreezeIDRequest) As RS_GarleNo.GetBonusFreezeTrnByqFreezeIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetBonusFreezeTrnByqFreezeID
            ' Sends the request unchanged.
            Return MyBase.Channel.GetBonusFreezeTrnByqFreezeID(request)
        End Function
        
        ''' <summary>
        ''' Same result type as GetBonusFreezeTrnByMasterID, looked up by a different key.
        ''' </summary>
        Public Function GetBonusFreezeTrnByqFreezeID(ByVal qFreezeID As String) As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable
            Dim inValue As RS_GarleNo.GetBonusFreezeTrnByqFreezeIDRequest = New RS_GarleNo.GetBonusFreezeTrnByqFreezeIDRequest()
            inValue.qFreezeID = qFreezeID
            Dim retVal As RS_GarleNo.GetBonusFreezeTrnByqFreezeIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetBonusFreezeTrnByqFreezeID(inValue)
            Return retVal.GetBonusFreezeTrnByqFreezeIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for AddNewBonusFreezeTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddNewBonusFreezeTrn(ByVal request As RS_GarleNo.AddNewBonusFreezeTrnRequest) As RS_GarleNo.AddNewBonusFreezeTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddNewBonusFreezeTrn
            ' Forwards the request.
            Return MyBase.Channel.AddNewBonusFreezeTrn(request)
        End Function
        
        ''' <summary>
        ''' Takes the table type the master-ID and freeze-ID getters return, not the view type from
        ''' GetBonusFreezeTrnBYStockCode.
        ''' </summary>
        Public Sub AddNewBonusFreezeTrn(ByVal DT As DsProEqtBo.aaEqtBonusFreezeUnitTrnDataTable)
            Dim inValue As RS_GarleNo.AddNewBonusFreezeTrnRequest = New RS_GarleNo.AddNewBonusFreezeTrnRequest()
            inValue.DT = DT
            Dim retVal As RS_GarleNo.AddNewBonusFreezeTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddNewBonusFreezeTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetAllTrnByCommonCriteria.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetAllTrnByCommonCriteria(ByVal request As RS_GarleNo.GetAllTrnByCommonCriteriaRequest) As RS_GarleNo.GetAllTrnByCommonCriteriaResponse Implements RS_GarleNo.IRadarPortFolioService.GetAllTrnByCommonCriteria
            ' Passes the request through.
            Return MyBase.Channel.GetAllTrnByCommonCriteria(request)
        End Function
        
        ''' <summary>
        ''' Like GetMstByCommonCriteria, the String array is passed unchecked, and the meaning of
        ''' each slot is decided on the service side.
        ''' </summary>
        Public Function GetAllTrnByCommonCriteria(ByVal v_sParam() As String) As DsProGenBo.v_LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetAllTrnByCommonCriteriaRequest = New RS_GarleNo.GetAllTrnByCommonCriteriaRequest()
            inValue.v_sParam = v_sParam
            Dim retVal As RS_GarleNo.GetAllTrnByCommonCriteriaResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetAllTrnByCommonCriteria(inValue)
            Return retVal.GetAllTrnByCommonCriteriaResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of pPriceChangeCheck.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pPriceChangeCheck(ByVal request As RS_GarleNo.pPriceChangeCheckRequest) As RS_GarleNo.pPriceChangeCheckResponse Implements RS_GarleNo.IRadarPortFolioService.pPriceChangeCheck
            ' Forwards the request.
            Return MyBase.Channel.pPriceChangeCheck(request)
        End Function
        
        ''' <summary>
        ''' UTFlag is Short. A constant such as 1 converts implicitly, but an Integer variable needs
        ''' CShort under Option Strict, and CShort throws OverflowException for values above 32767.
        ''' </summary>
        Public Function pPriceChangeCheck(ByVal date1 As Date, ByVal date2 As Date, ByVal companyID As String, ByVal fund As String, ByVal corpEvent As String, ByVal UTFlag As Short) As DsProGenBo.pPriceChangeCheckDataTable
            Dim inValue As RS_GarleNo.pPriceChangeCheckRequest = New RS_GarleNo.pPriceChangeCheckRequest()
            inValue.date1 = date1
            inValue.date2 = date2
            inValue.companyID = companyID
            inValue.fund = fund
            inValue.corpEvent = corpEvent
            inValue.UTFlag = UTFlag
            Dim retVal As RS_GarleNo.pPriceChangeCheckResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).pPriceChangeCheck(inValue)
            Return retVal.pPriceChangeCheckResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of pGetLimitPercentage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pGetLimitPercentage(ByVal request As RS_GarleNo.pGetLimitPercentageRequest) As RS_GarleNo.pGetLimitPercentageResponse Implements RS_GarleNo.IRadarPortFolioService.pGetLimitPercentage
            ' Sends the request unchanged.
            Return MyBase.Channel.pGetLimitPercentage(request)
        End Function
        
        ''' <summary>
        ''' Takes no arguments. Its result type is the same as GetPriceChangeLimitByCorpEvtType's,
        ''' which filters by one event type.
        ''' </summary>
        Public Function pGetLimitPercentage() As DsProGenBo.pGetLimitPercentageDataTable
            Dim inValue As RS_GarleNo.pGetLimitPercentageRequest = New RS_GarleNo.pGetLimitPercentageRequest()
            Dim retVal As RS_GarleNo.pGetLimitPercentageResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).pGetLimitPercentage(inValue)
            Return retVal.pGetLimitPercentageResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetPriceChangeLimitByCorpEvtType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetPriceChangeLimitByCorpEvtType(ByVal request As RS_GarleNo.GetPriceChangeLimitByCorpEvtTypeRequest) As RS_GarleNo.GetPriceChangeLimitByCorpEvtTypeResponse Implements RS_GarleNo.IRadarPortFolioService.GetPriceChangeLimitByCorpEvtType
            ' Forwards the request.
            Return MyBase.Channel.GetPriceChangeLimitByCorpEvtType(request)
        End Function
        
        ''' <summary>
        ''' ABFCorpEvent is copied unchanged into the request, and the reply is the same table type
        ''' pGetLimitPercentage returns.
        ''' </summary>
        Public Function GetPriceChangeLimitByCorpEvtType(ByVal ABFCorpEvent As String) As DsProGenBo.pGetLimitPercentageDataTable
            Dim inValue As RS_GarleNo.GetPriceChangeLimitByCorpEvtTypeRequest = New RS_GarleNo.GetPriceChangeLimitByCorpEvtTypeRequest()
            inValue.ABFCorpEvent = ABFCorpEvent
            Dim retVal As RS_GarleNo.GetPriceChangeLimitByCorpEvtTypeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetPriceChangeLimitByCorpEvtType(inValue)
            Return retVal.GetPriceChangeLimitByCorpEvtTypeResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for AddPositionTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_AddPositionTrn(ByVal request As RS_GarleNo.AddPositionTrnRequest) As RS_GarleNo.AddPositionTrnResponse Implements RS_GarleNo.IRadarPortFolioService.AddPositionTrn
            ' Passes the request to the channel.
            Return MyBase.Channel.AddPositionTrn(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole LorvoVexPositionTrnDataTable. Unlike AddAcc and CommitTran, no updated
        ''' table comes back to the caller.
        ''' </summary>
        Public Sub AddPositionTrn(ByVal DT As DsProGenBo.LorvoVexPositionTrnDataTable)
            Dim inValue As RS_GarleNo.AddPositionTrnRequest = New RS_GarleNo.AddPositionTrnRequest()
            inValue.DT = DT
            Dim retVal As RS_GarleNo.AddPositionTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AddPositionTrn(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetCshTranLookUp.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCshTranLookUp(ByVal request As RS_GarleNo.GetCshTranLookUpRequest) As RS_GarleNo.GetCshTranLookUpResponse Implements RS_GarleNo.IRadarPortFolioService.GetCshTranLookUp
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetCshTranLookUp(request)
        End Function
        
        ''' <summary>
        ''' Fund code then trade date, both copied without checks.
        ''' </summary>
        Public Function GetCshTranLookUp(ByVal v_sFundCode As String, ByVal v_dtTradeDate As Date) As DsProGenBo.pLorvoVexPositionTrnLookUpDataTable
            Dim inValue As RS_GarleNo.GetCshTranLookUpRequest = New RS_GarleNo.GetCshTranLookUpRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_GarleNo.GetCshTranLookUpResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetCshTranLookUp(inValue)
            Return retVal.GetCshTranLookUpResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of CheckExtUpload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckExtUpload(ByVal request As RS_GarleNo.CheckExtUploadRequest) As RS_GarleNo.CheckExtUploadResponse Implements RS_GarleNo.IRadarPortFolioService.CheckExtUpload
            ' Sends the request on.
            Return MyBase.Channel.CheckExtUpload(request)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the reply. A failure to reach the service throws rather than
        ''' returning False.
        ''' </summary>
        Public Function CheckExtUpload(ByVal v_sProdType As String, ByVal v_dtTradeDate As Date) As Boolean
            Dim inValue As RS_GarleNo.CheckExtUploadRequest = New RS_GarleNo.CheckExtUploadRequest()
            inValue.v_sProdType = v_sProdType
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_GarleNo.CheckExtUploadResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).CheckExtUpload(inValue)
            Return retVal.CheckExtUploadResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetDashBoardInfo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDashBoardInfo(ByVal request As RS_GarleNo.GetDashBoardInfoRequest) As RS_GarleNo.GetDashBoardInfoResponse Implements RS_GarleNo.IRadarPortFolioService.GetDashBoardInfo
            ' Forwards the request.
            Return MyBase.Channel.GetDashBoardInfo(request)
        End Function
        
        ''' <summary>
        ''' All fourteen parameters are ByRef. Their current values go out in the request, and each
        ''' is overwritten from the reply, so they serve as outputs even though inputs are sent too.
        ''' </summary>
        Public Sub GetDashBoardInfo(ByRef r_iCycleSeq1 As Integer, ByRef r_sCycleDesc1 As String, ByRef r_bEODFlagCycle1 As Boolean, ByRef r_dtBizDate1 As Date, ByRef r_iMaxCycle1 As Integer, ByRef r_bCycle2 As Boolean, ByRef r_iCycleSeq2 As Integer, ByRef r_sCycleDesc2 As String, ByRef r_bEODFlagCycle2 As Boolean, ByRef r_dtBizDate2 As Date, ByRef r_iMaxCycle2 As Integer, ByRef r_iInAppPending As Integer, ByRef r_iOutAppPending As Integer, ByRef r_iOutApp As Integer)
            Dim inValue As RS_GarleNo.GetDashBoardInfoRequest = New RS_GarleNo.GetDashBoardInfoRequest()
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
            Dim retVal As RS_GarleNo.GetDashBoardInfoResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetDashBoardInfo(inValue)
            ' The assignments run only after the call returns. If the channel throws, none of the
            ' fourteen caller variables changes.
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
        
        ''' <summary>
        ''' Message-level overload of UpdateMstLCDNCDByStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateMstLCDNCDByStock(ByVal request As RS_GarleNo.UpdateMstLCDNCDByStockRequest) As RS_GarleNo.UpdateMstLCDNCDByStockResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateMstLCDNCDByStock
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateMstLCDNCDByStock(request)
        End Function
        
        ''' <summary>
        ''' v_dtNCD comes before v_dtLCD here, while UpdateBndTrnNCDduringSecurityChange takes its
        ''' LCD date first. Both are Dates, so a swap compiles.
        ''' </summary>
        Public Sub UpdateMstLCDNCDByStock(ByVal v_strStockCode As String, ByVal v_dtNCD As Date, ByVal v_dtLCD As Date)
            Dim inValue As RS_GarleNo.UpdateMstLCDNCDByStockRequest = New RS_GarleNo.UpdateMstLCDNCDByStockRequest()
            inValue.v_strStockCode = v_strStockCode
            inValue.v_dtNCD = v_dtNCD
            inValue.v_dtLCD = v_dtLCD
            Dim retVal As RS_GarleNo.UpdateMstLCDNCDByStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateMstLCDNCDByStock(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetsettleTrnByAccDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetsettleTrnByAccDate(ByVal request As RS_GarleNo.GetsettleTrnByAccDateRequest) As RS_GarleNo.GetsettleTrnByAccDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetsettleTrnByAccDate
            ' Sends the request.
            Return MyBase.Channel.GetsettleTrnByAccDate(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexSettlementTrnDataTable, which can be passed by reference to
        ''' UpdateSettleTranByDate.
        ''' </summary>
        Public Function GetsettleTrnByAccDate(ByVal AccDate As Date) As DsProGenBo.LorvoVexSettlementTrnDataTable
            Dim inValue As RS_GarleNo.GetsettleTrnByAccDateRequest = New RS_GarleNo.GetsettleTrnByAccDateRequest()
            inValue.AccDate = AccDate
            Dim retVal As RS_GarleNo.GetsettleTrnByAccDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetsettleTrnByAccDate(inValue)
            Return retVal.GetsettleTrnByAccDateResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for UpdateSettleTranByDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateSettleTranByDate(ByVal request As RS_GarleNo.UpdateSettleTranByDateRequest) As RS_GarleNo.UpdateSettleTranByDateResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateSettleTranByDate
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateSettleTranByDate(request)
        End Function
        
        ''' <summary>
        ''' Sends the settlement table and then replaces the caller's reference with the reply's
        ''' table, also returning a Boolean.
        ''' </summary>
        Public Function UpdateSettleTranByDate(ByRef r_DTSettleTran As DsProGenBo.LorvoVexSettlementTrnDataTable) As Boolean
            Dim inValue As RS_GarleNo.UpdateSettleTranByDateRequest = New RS_GarleNo.UpdateSettleTranByDateRequest()
            inValue.r_DTSettleTran = r_DTSettleTran
            Dim retVal As RS_GarleNo.UpdateSettleTranByDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateSettleTranByDate(inValue)
            ' The table is reassigned before the Boolean is returned, so on a False result the
            ' caller's variable already holds the reply's table.
            r_DTSettleTran = retVal.r_DTSettleTran
            Return retVal.UpdateSettleTranByDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of PerfAttrProcess.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PerfAttrProcess(ByVal request As RS_GarleNo.PerfAttrProcessRequest) As RS_GarleNo.PerfAttrProcessResponse Implements RS_GarleNo.IRadarPortFolioService.PerfAttrProcess
            ' Passes the request on.
            Return MyBase.Channel.PerfAttrProcess(request)
        End Function
        
        ''' <summary>
        ''' Start and end dates are not compared here, and fund and stock codes are copied
        ''' unchecked.
        ''' </summary>
        Public Sub PerfAttrProcess(ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sFundCode As String, ByVal v_sStockCode As String)
            Dim inValue As RS_GarleNo.PerfAttrProcessRequest = New RS_GarleNo.PerfAttrProcessRequest()
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.PerfAttrProcessResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).PerfAttrProcess(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetIRSCashFlow.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetIRSCashFlow(ByVal request As RS_GarleNo.GetIRSCashFlowRequest) As RS_GarleNo.GetIRSCashFlowResponse Implements RS_GarleNo.IRadarPortFolioService.GetIRSCashFlow
            ' Forwards the request.
            Return MyBase.Channel.GetIRSCashFlow(request)
        End Function
        
        ''' <summary>
        ''' One master ID in, and a BoAAAIRSCashFlowTrnDataTable out.
        ''' </summary>
        Public Function GetIRSCashFlow(ByVal v_sMasterID As String) As DsProDevBo.BoAAAIRSCashFlowTrnDataTable
            Dim inValue As RS_GarleNo.GetIRSCashFlowRequest = New RS_GarleNo.GetIRSCashFlowRequest()
            inValue.v_sMasterID = v_sMasterID
            Dim retVal As RS_GarleNo.GetIRSCashFlowResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetIRSCashFlow(inValue)
            Return retVal.GetIRSCashFlowResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of SettReverse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SettReverse(ByVal request As RS_GarleNo.SettReverseRequest) As RS_GarleNo.SettReverseResponse Implements RS_GarleNo.IRadarPortFolioService.SettReverse
            ' Sends the request unchanged.
            Return MyBase.Channel.SettReverse(request)
        End Function
        
        ''' <summary>
        ''' The reversal date comes before the new accounting date, the opposite of TranReverse. The
        ''' Boolean result comes from the reply.
        ''' </summary>
        Public Function SettReverse(ByVal v_sSettleID As String, ByVal v_dtRevDate As Date, ByVal v_dtNewAccDate As Date, ByVal v_sTrnCode As String) As Boolean
            Dim inValue As RS_GarleNo.SettReverseRequest = New RS_GarleNo.SettReverseRequest()
            inValue.v_sSettleID = v_sSettleID
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_dtNewAccDate = v_dtNewAccDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_GarleNo.SettReverseResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).SettReverse(inValue)
            Return retVal.SettReverseResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateHstStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateHstStockCode(ByVal request As RS_GarleNo.UpdateHstStockCodeRequest) As RS_GarleNo.UpdateHstStockCodeResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateHstStockCode
            ' Forwards the request.
            Return MyBase.Channel.UpdateHstStockCode(request)
        End Function
        
        ''' <summary>
        ''' StockCode, OriginMasterID, KeyInBy and MasterID are all Strings, with the Date between
        ''' them. Positional mistakes among the Strings compile.
        ''' </summary>
        Public Sub UpdateHstStockCode(ByVal StockCode As String, ByVal OriginMasterID As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal MasterID As String)
            Dim inValue As RS_GarleNo.UpdateHstStockCodeRequest = New RS_GarleNo.UpdateHstStockCodeRequest()
            inValue.StockCode = StockCode
            inValue.OriginMasterID = OriginMasterID
            inValue.KeyInBy = KeyInBy
            inValue.KeyInDate = KeyInDate
            inValue.MasterID = MasterID
            Dim retVal As RS_GarleNo.UpdateHstStockCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateHstStockCode(inValue)
        End Sub
        
        ''' <summary>
        ''' Message-level overload of UpdateBndTrnNCDduringSecurityChange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateBndTrnNCDduringSecurityChange(ByVal request As RS_GarleNo.UpdateBndTrnNCDduringSecurityChangeRequest) As RS_GarleNo.UpdateBndTrnNCDduringSecurityChangeResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateBndTrnNCDduringSecurityChange
            ' Forwards the request unchanged.
            Return MyBase.Channel.UpdateBndTrnNCDduringSecurityChange(request)
        End Function
        
        ''' <summary>
        ''' v_iChk is an Integer copied without a range check. The LCD date precedes the changed NCD
        ''' date.
        ''' </summary>
        Public Sub UpdateBndTrnNCDduringSecurityChange(ByVal v_sStock As String, ByVal v_dtLCD As Date, ByVal v_dtChgNCD As Date, ByVal v_iChk As Integer)
            Dim inValue As RS_GarleNo.UpdateBndTrnNCDduringSecurityChangeRequest = New RS_GarleNo.UpdateBndTrnNCDduringSecurityChangeRequest()
            inValue.v_sStock = v_sStock
            inValue.v_dtLCD = v_dtLCD
            inValue.v_dtChgNCD = v_dtChgNCD
            inValue.v_iChk = v_iChk
            Dim retVal As RS_GarleNo.UpdateBndTrnNCDduringSecurityChangeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateBndTrnNCDduringSecurityChange(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetLorvoVexPositionTrnByStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetLorvoVexPositionTrnByStockCode(ByVal request As RS_GarleNo.GetLorvoVexPositionTrnByStockCodeRequest) As RS_GarleNo.GetLorvoVexPositionTrnByStockCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetLorvoVexPositionTrnByStockCode
            ' Sends the request.
            Return MyBase.Channel.GetLorvoVexPositionTrnByStockCode(request)
        End Function
        
        ''' <summary>
        ''' One stock code in, and a LorvoVexPositionTrnDataTable out.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnByStockCode(ByVal StockCode As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            Dim inValue As RS_GarleNo.GetLorvoVexPositionTrnByStockCodeRequest = New RS_GarleNo.GetLorvoVexPositionTrnByStockCodeRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_GarleNo.GetLorvoVexPositionTrnByStockCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetLorvoVexPositionTrnByStockCode(inValue)
            Return retVal.GetLorvoVexPositionTrnByStockCodeResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetDataByStockCodeWithdrawalFlag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetDataByStockCodeWithdrawalFlag(ByVal request As RS_GarleNo.GetDataByStockCodeWithdrawalFlagRequest) As RS_GarleNo.GetDataByStockCodeWithdrawalFlagResponse Implements RS_GarleNo.IRadarPortFolioService.GetDataByStockCodeWithdrawalFlag
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetDataByStockCodeWithdrawalFlag(request)
        End Function
        
        ''' <summary>
        ''' Same argument and result type as GetLorvoVexPositionTrnByStockCode. Only the operation
        ''' called differs.
        ''' </summary>
        Public Function GetDataByStockCodeWithdrawalFlag(ByVal StockCode As String) As DsProGenBo.LorvoVexPositionTrnDataTable
            ' The stock code is placed in this operation's own request type, distinct from the
            ' request type used by GetLorvoVexPositionTrnByStockCode.
            Dim inValue As RS_GarleNo.GetDataByStockCodeWithdrawalFlagRequest = New RS_GarleNo.GetDataByStockCodeWithdrawalFlagRequest()
            inValue.StockCode = StockCode
            Dim retVal As RS_GarleNo.GetDataByStockCodeWithdrawalFlagResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetDataByStockCodeWithdrawalFlag(inValue)
            Return retVal.GetDataByStockCodeWithdrawalFlagResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetLorvoVexPositionTrnCPListByTradeDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetLorvoVexPositionTrnCPListByTradeDate(ByVal request As RS_GarleNo.GetLorvoVexPositionTrnCPListByTradeDateRequest) As RS_GarleNo.GetLorvoVexPositionTrnCPListByTradeDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetLorvoVexPositionTrnCPListByTradeDate
            ' Passes the request on.
            Return MyBase.Channel.GetLorvoVexPositionTrnCPListByTradeDate(request)
        End Function
        
        ''' <summary>
        ''' A single trade date filter, including any time part on it.
        ''' </summary>
        Public Function GetLorvoVexPositionTrnCPListByTradeDate(ByVal v_dtTradeDate As Date) As DsProGenBo.LorvoVexPositionTrn_CPListByTradeDate_EQTSBLDataTable
            Dim inValue As RS_GarleNo.GetLorvoVexPositionTrnCPListByTradeDateRequest = New RS_GarleNo.GetLorvoVexPositionTrnCPListByTradeDateRequest()
            inValue.v_dtTradeDate = v_dtTradeDate
            Dim retVal As RS_GarleNo.GetLorvoVexPositionTrnCPListByTradeDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetLorvoVexPositionTrnCPListByTradeDate(inValue)
            Return retVal.GetLorvoVexPositionTrnCPListByTradeDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateStockCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateStockCode(ByVal request As RS_GarleNo.UpdateStockCodeRequest) As RS_GarleNo.UpdateStockCodeResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateStockCode
            ' Forwards the request.
            Return MyBase.Channel.UpdateStockCode(request)
        End Function
        
        ''' <summary>
        ''' The old code precedes the new one. Both are Strings, so a swap compiles and sends them
        ''' reversed. The Integer result comes straight from the reply.
        ''' </summary>
        Public Function UpdateStockCode(ByVal v_sStockCode As String, ByVal v_sNewStockCode As String, ByVal v_sKeyInBy As String, ByVal v_sStockName As String, ByVal v_sDescription As String) As Integer
            Dim inValue As RS_GarleNo.UpdateStockCodeRequest = New RS_GarleNo.UpdateStockCodeRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sNewStockCode = v_sNewStockCode
            inValue.v_sKeyInBy = v_sKeyInBy
            inValue.v_sStockName = v_sStockName
            inValue.v_sDescription = v_sDescription
            Dim retVal As RS_GarleNo.UpdateStockCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateStockCode(inValue)
            Return retVal.UpdateStockCodeResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for UpdateaaDORDAVIOSqlEnqCalsavo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_UpdateaaDORDAVIOSqlEnqCalsavo(ByVal request As RS_GarleNo.UpdateaaDORDAVIOSqlEnqCalsavoRequest) As RS_GarleNo.UpdateaaDORDAVIOSqlEnqCalsavoResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateaaDORDAVIOSqlEnqCalsavo
            ' Sends the request unchanged.
            Return MyBase.Channel.UpdateaaDORDAVIOSqlEnqCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes the table type GetaaDORDAVIOSqlEnqCalsavoByID returns and sends it whole.
        ''' </summary>
        Public Sub UpdateaaDORDAVIOSqlEnqCalsavo(ByVal v_dtTable As dsCALSAVOGeneral.aaDORDAVIOSqlEnqCalsavoDataTable)
            Dim inValue As RS_GarleNo.UpdateaaDORDAVIOSqlEnqCalsavoRequest = New RS_GarleNo.UpdateaaDORDAVIOSqlEnqCalsavoRequest()
            inValue.v_dtTable = v_dtTable
            Dim retVal As RS_GarleNo.UpdateaaDORDAVIOSqlEnqCalsavoResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateaaDORDAVIOSqlEnqCalsavo(inValue)
        End Sub
        
        ''' <summary>
        ''' Hidden implementing member for GetaaDORDAVIOSqlEnqCalsavoByID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetaaDORDAVIOSqlEnqCalsavoByID(ByVal request As RS_GarleNo.GetaaDORDAVIOSqlEnqCalsavoByIDRequest) As RS_GarleNo.GetaaDORDAVIOSqlEnqCalsavoByIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetaaDORDAVIOSqlEnqCalsavoByID
            ' Forwards the request.
            Return MyBase.Channel.GetaaDORDAVIOSqlEnqCalsavoByID(request)
        End Function
        
        ''' <summary>
        ''' One ID String in. The table type matches UpdateaaDORDAVIOSqlEnqCalsavo.
        ''' </summary>
        Public Function GetaaDORDAVIOSqlEnqCalsavoByID(ByVal v_strID As String) As dsCALSAVOGeneral.aaDORDAVIOSqlEnqCalsavoDataTable
            ' The ID is copied without trimming or checking.
            Dim inValue As RS_GarleNo.GetaaDORDAVIOSqlEnqCalsavoByIDRequest = New RS_GarleNo.GetaaDORDAVIOSqlEnqCalsavoByIDRequest()
            inValue.v_strID = v_strID
            Dim retVal As RS_GarleNo.GetaaDORDAVIOSqlEnqCalsavoByIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetaaDORDAVIOSqlEnqCalsavoByID(inValue)
            Return retVal.GetaaDORDAVIOSqlEnqCalsavoByIDResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetaaDORDAVIOEnquiryCalsavoByID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetaaDORDAVIOEnquiryCalsavoByID(ByVal request As RS_GarleNo.GetaaDORDAVIOEnquiryCalsavoByIDRequest) As RS_GarleNo.GetaaDORDAVIOEnquiryCalsavoByIDResponse Implements RS_GarleNo.IRadarPortFolioService.GetaaDORDAVIOEnquiryCalsavoByID
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetaaDORDAVIOEnquiryCalsavoByID(request)
        End Function
        
        ''' <summary>
        ''' One ID String in. The table type differs from GetaaDORDAVIOSqlEnqCalsavoByID's.
        ''' </summary>
        Public Function GetaaDORDAVIOEnquiryCalsavoByID(ByVal v_strID As String) As dsCALSAVOGeneral.aaDORDAVIOEnquiryCalsavoDataTable
            ' The same ID field name, v_strID, is set on a different request type than the Sql
            ' variant above.
            Dim inValue As RS_GarleNo.GetaaDORDAVIOEnquiryCalsavoByIDRequest = New RS_GarleNo.GetaaDORDAVIOEnquiryCalsavoByIDRequest()
            inValue.v_strID = v_strID
            Dim retVal As RS_GarleNo.GetaaDORDAVIOEnquiryCalsavoByIDResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetaaDORDAVIOEnquiryCalsavoByID(inValue)
            Return retVal.GetaaDORDAVIOEnquiryCalsavoByIDResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of AssignIRSVetoandLimitTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AssignIRSVetoandLimitTable(ByVal request As RS_GarleNo.AssignIRSVetoandLimitTableRequest) As RS_GarleNo.AssignIRSVetoandLimitTableResponse Implements RS_GarleNo.IRadarPortFolioService.AssignIRSVetoandLimitTable
            ' Sends the request on.
            Return MyBase.Channel.AssignIRSVetoandLimitTable(request)
        End Function
        
        ''' <summary>
        ''' r_DT is ByRef and replaced from the reply. The currency comes last here but second in
        ''' LoadIRSHoldingbyStock and IRSDTwithLimit, so argument lists are not interchangeable.
        ''' </summary>
        Public Sub AssignIRSVetoandLimitTable(ByRef r_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sTrn As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal v_sStockCurr As String)
            Dim inValue As RS_GarleNo.AssignIRSVetoandLimitTableRequest = New RS_GarleNo.AssignIRSVetoandLimitTableRequest()
            inValue.r_DT = r_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sTrn = v_sTrn
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.v_sStockCurr = v_sStockCurr
            Dim retVal As RS_GarleNo.AssignIRSVetoandLimitTableResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).AssignIRSVetoandLimitTable(inValue)
            ' Reassigned only on success, and a Nothing in the reply replaces the caller's table
            ' with Nothing.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Message-level overload of LoadIRSHoldingbyStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadIRSHoldingbyStock(ByVal request As RS_GarleNo.LoadIRSHoldingbyStockRequest) As RS_GarleNo.LoadIRSHoldingbyStockResponse Implements RS_GarleNo.IRadarPortFolioService.LoadIRSHoldingbyStock
            ' Forwards the request.
            Return MyBase.Channel.LoadIRSHoldingbyStock(request)
        End Function
        
        ''' <summary>
        ''' Stock, currency, accounting date and range, in that order. The reply is an untyped
        ''' DataTable, so reading its columns needs explicit conversions under Option Strict.
        ''' </summary>
        Public Function LoadIRSHoldingbyStock(ByVal v_sStockCode As String, ByVal v_sStockCurr As String, ByVal v_dtAccDate As Date, ByVal v_iRange As Integer) As System.Data.DataTable
            Dim inValue As RS_GarleNo.LoadIRSHoldingbyStockRequest = New RS_GarleNo.LoadIRSHoldingbyStockRequest()
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_iRange = v_iRange
            Dim retVal As RS_GarleNo.LoadIRSHoldingbyStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).LoadIRSHoldingbyStock(inValue)
            Return retVal.LoadIRSHoldingbyStockResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of IRSDTwithLimit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IRSDTwithLimit(ByVal request As RS_GarleNo.IRSDTwithLimitRequest) As RS_GarleNo.IRSDTwithLimitResponse Implements RS_GarleNo.IRadarPortFolioService.IRSDTwithLimit
            ' Forwards the request unchanged.
            Return MyBase.Channel.IRSDTwithLimit(request)
        End Function
        
        ''' <summary>
        ''' v_DT is ByRef despite its v_ prefix and is replaced from the reply. ov_bLimit is ByVal,
        ''' so any change the service makes to it never reaches the caller.
        ''' </summary>
        Public Sub IRSDTwithLimit(ByRef v_DT As System.Data.DataTable, ByVal v_sStockCode As String, ByVal v_sStockCurr As String, ByVal v_sTrnMode As String, ByVal v_iRange As Integer, ByVal v_dtTradeDate As Date, ByVal ov_bLimit As Boolean)
            Dim inValue As RS_GarleNo.IRSDTwithLimitRequest = New RS_GarleNo.IRSDTwithLimitRequest()
            inValue.v_DT = v_DT
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sStockCurr = v_sStockCurr
            inValue.v_sTrnMode = v_sTrnMode
            inValue.v_iRange = v_iRange
            inValue.v_dtTradeDate = v_dtTradeDate
            inValue.ov_bLimit = ov_bLimit
            Dim retVal As RS_GarleNo.IRSDTwithLimitResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).IRSDTwithLimit(inValue)
            ' Runs after a successful call only. Other references to the original table keep
            ' pointing at it.
            v_DT = retVal.v_DT
        End Sub
        
        ''' <summary>
        ''' Message-level overload of GetIRSTrnListing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetIRSTrnListing(ByVal request As RS_GarleNo.GetIRSTrnListingRequest) As RS_GarleNo.GetIRSTrnListingResponse Implements RS_GarleNo.IRadarPortFolioService.GetIRSTrnListing
            ' Sends the request.
            Return MyBase.Channel.GetIRSTrnListing(request)
        End Function
        
        ''' <summary>
        ''' ov_bGetByMasterID and ov_sMasterID are both sent on every call. Pairing a False flag
        ''' with a master ID is not prevented here.
        ''' </summary>
        Public Function GetIRSTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String, ByVal ov_bGetByMasterID As Boolean, ByVal ov_sMasterID As String) As DsProGenBo.pvLorvoVexPositionTrnGetTrnMstExtDataTable
            Dim inValue As RS_GarleNo.GetIRSTrnListingRequest = New RS_GarleNo.GetIRSTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sTrnCode = v_sTrnCode
            inValue.ov_bGetByMasterID = ov_bGetByMasterID
            inValue.ov_sMasterID = ov_sMasterID
            Dim retVal As RS_GarleNo.GetIRSTrnListingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetIRSTrnListing(inValue)
            Return retVal.GetIRSTrnListingResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of ReverseIRSEvent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseIRSEvent(ByVal request As RS_GarleNo.ReverseIRSEventRequest) As RS_GarleNo.ReverseIRSEventResponse Implements RS_GarleNo.IRadarPortFolioService.ReverseIRSEvent
            ' Forwards the request unchanged.
            Return MyBase.Channel.ReverseIRSEvent(request)
        End Function
        
        ''' <summary>
        ''' v_bReverseAll is sent with the untyped table. The Boolean result must be checked by
        ''' callers, since False is not an exception.
        ''' </summary>
        Public Function ReverseIRSEvent(ByVal v_DT As System.Data.DataTable, ByVal v_dtAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_bReverseAll As Boolean) As Boolean
            Dim inValue As RS_GarleNo.ReverseIRSEventRequest = New RS_GarleNo.ReverseIRSEventRequest()
            inValue.v_DT = v_DT
            inValue.v_dtAccDate = v_dtAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_bReverseAll = v_bReverseAll
            Dim retVal As RS_GarleNo.ReverseIRSEventResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).ReverseIRSEvent(inValue)
            Return retVal.ReverseIRSEventResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of IRSInterest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IRSInterest(ByVal request As RS_GarleNo.IRSInterestRequest) As RS_GarleNo.IRSInterestResponse Implements RS_GarleNo.IRadarPortFolioService.IRSInterest
            ' Passes the request on.
            Return MyBase.Channel.IRSInterest(request)
        End Function
        
        ''' <summary>
        ''' Fifteen positional arguments, with several runs of Dates and Doubles that can be swapped
        ''' without a compile error. v_iBasis and v_iFrequency are Integers copied unchecked.
        ''' </summary>
        Public Function IRSInterest(ByVal v_sMasterID As String, ByVal v_dUnit As Double, ByVal v_dFloatRate As Double, ByVal v_dFixRate As Double, ByVal v_dtValDate As Date, ByVal v_dtLCD As Date, ByVal v_dtNCD As Date, ByVal v_dtPurchaseDate As Date, ByVal v_dtMatDate As Date, ByVal v_iBasis As Integer, ByVal v_iFrequency As Integer, ByVal v_sSettleCurr As String, ByVal v_bPV As Boolean, ByVal v_dtPayDate As Date, ByVal v_dDiscRate As Double) As Double
            Dim inValue As RS_GarleNo.IRSInterestRequest = New RS_GarleNo.IRSInterestRequest()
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
            inValue.v_sSettleCurr = v_sSettleCurr
            inValue.v_bPV = v_bPV
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dDiscRate = v_dDiscRate
            Dim retVal As RS_GarleNo.IRSInterestResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).IRSInterest(inValue)
            ' The Double result is returned as received, with no rounding applied here.
            Return retVal.IRSInterestResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of LoadIRSHoldingbyFundNStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadIRSHoldingbyFundNStock(ByVal request As RS_GarleNo.LoadIRSHoldingbyFundNStockRequest) As RS_GarleNo.LoadIRSHoldingbyFundNStockResponse Implements RS_GarleNo.IRadarPortFolioService.LoadIRSHoldingbyFundNStock
            ' Forwards the request.
            Return MyBase.Channel.LoadIRSHoldingbyFundNStock(request)
        End Function
        
        ''' <summary>
        ''' Fund then stock, returning a typed table, unlike the untyped result of
        ''' LoadIRSHoldingbyStock.
        ''' </summary>
        Public Function LoadIRSHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String) As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentIRSHoldingbyStockDataTable
            Dim inValue As RS_GarleNo.LoadIRSHoldingbyFundNStockRequest = New RS_GarleNo.LoadIRSHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.LoadIRSHoldingbyFundNStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).LoadIRSHoldingbyFundNStock(inValue)
            Return retVal.LoadIRSHoldingbyFundNStockResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of IRSFixing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IRSFixing(ByVal request As RS_GarleNo.IRSFixingRequest) As RS_GarleNo.IRSFixingResponse Implements RS_GarleNo.IRadarPortFolioService.IRSFixing
            ' Forwards the request unchanged.
            Return MyBase.Channel.IRSFixing(request)
        End Function
        
        ''' <summary>
        ''' r_DT is sent and replaced from the reply. The two Booleans v_bAutoSettle and v_bIntInAdv
        ''' are adjacent and easy to swap positionally.
        ''' </summary>
        Public Sub IRSFixing(ByRef r_DT As System.Data.DataTable, ByVal v_dtFixDate As Date, ByVal v_bAutoSettle As Boolean, ByVal v_bIntInAdv As Boolean)
            Dim inValue As RS_GarleNo.IRSFixingRequest = New RS_GarleNo.IRSFixingRequest()
            inValue.r_DT = r_DT
            inValue.v_dtFixDate = v_dtFixDate
            inValue.v_bAutoSettle = v_bAutoSettle
            inValue.v_bIntInAdv = v_bIntInAdv
            Dim retVal As RS_GarleNo.IRSFixingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).IRSFixing(inValue)
            ' The caller's table changes only if the call returns normally.
            r_DT = retVal.r_DT
        End Sub
        
        ''' <summary>
        ''' Message-level overload of LoadFWDHoldingbyFundNStock.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadFWDHoldingbyFundNStock(ByVal request As RS_GarleNo.LoadFWDHoldingbyFundNStockRequest) As RS_GarleNo.LoadFWDHoldingbyFundNStockResponse Implements RS_GarleNo.IRadarPortFolioService.LoadFWDHoldingbyFundNStock
            ' Sends the request.
            Return MyBase.Channel.LoadFWDHoldingbyFundNStock(request)
        End Function
        
        ''' <summary>
        ''' Fund, stock and master ID are three Strings in a row, copied unchecked.
        ''' </summary>
        Public Function LoadFWDHoldingbyFundNStock(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_MasterID As String) As DsProGenBo.pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Dim inValue As RS_GarleNo.LoadFWDHoldingbyFundNStockRequest = New RS_GarleNo.LoadFWDHoldingbyFundNStockRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_MasterID = v_MasterID
            Dim retVal As RS_GarleNo.LoadFWDHoldingbyFundNStockResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).LoadFWDHoldingbyFundNStock(inValue)
            Return retVal.LoadFWDHoldingbyFundNStockResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetFWDTrnListing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFWDTrnListing(ByVal request As RS_GarleNo.GetFWDTrnListingRequest) As RS_GarleNo.GetFWDTrnListingResponse Implements RS_GarleNo.IRadarPortFolioService.GetFWDTrnListing
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetFWDTrnListing(request)
        End Function
        
        ''' <summary>
        ''' Has the same first five parameters as GetIRSTrnListing, without its two ov_ master-ID
        ''' arguments.
        ''' </summary>
        Public Function GetFWDTrnListing(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_dtStartDate As Date, ByVal v_dtEndDate As Date, ByVal v_sTrnCode As String) As DsProGenBo.pvLorvoVexPositionTrnGetFWDTrnListDataTable
            Dim inValue As RS_GarleNo.GetFWDTrnListingRequest = New RS_GarleNo.GetFWDTrnListingRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_dtStartDate = v_dtStartDate
            inValue.v_dtEndDate = v_dtEndDate
            inValue.v_sTrnCode = v_sTrnCode
            Dim retVal As RS_GarleNo.GetFWDTrnListingResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetFWDTrnListing(inValue)
            Return retVal.GetFWDTrnListingResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of ReverseFWDEvent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ReverseFWDEvent(ByVal request As RS_GarleNo.ReverseFWDEventRequest) As RS_GarleNo.ReverseFWDEventResponse Implements RS_GarleNo.IRadarPortFolioService.ReverseFWDEvent
            ' Passes the request on.
            Return MyBase.Channel.ReverseFWDEvent(request)
        End Function
        
        ''' <summary>
        ''' The reversal accounting date precedes the reversal date, and the stock code comes last.
        ''' The Boolean result is taken from the reply.
        ''' </summary>
        Public Function ReverseFWDEvent(ByVal v_sMasterID As String, ByVal v_dtRevAccDate As Date, ByVal v_dtRevDate As Date, ByVal v_sStockCode As String) As Boolean
            Dim inValue As RS_GarleNo.ReverseFWDEventRequest = New RS_GarleNo.ReverseFWDEventRequest()
            inValue.v_sMasterID = v_sMasterID
            inValue.v_dtRevAccDate = v_dtRevAccDate
            inValue.v_dtRevDate = v_dtRevDate
            inValue.v_sStockCode = v_sStockCode
            Dim retVal As RS_GarleNo.ReverseFWDEventResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).ReverseFWDEvent(inValue)
            Return retVal.ReverseFWDEventResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of IRSCshFlow.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function IRSCshFlow(ByVal request As RS_GarleNo.IRSCshFlowRequest) As RS_GarleNo.IRSCshFlowResponse Implements RS_GarleNo.IRadarPortFolioService.IRSCshFlow
            ' Forwards the request.
            Return MyBase.Channel.IRSCshFlow(request)
        End Function
        
        ''' <summary>
        ''' Four Strings in a row, with v_sIRSType last, copied without checks.
        ''' </summary>
        Public Function IRSCshFlow(ByVal v_sFundCode As String, ByVal v_sStockCode As String, ByVal v_sMasterID As String, ByVal v_sIRSType As String) As DsProDevBo.spGenIRSCashFlowDataTable
            Dim inValue As RS_GarleNo.IRSCshFlowRequest = New RS_GarleNo.IRSCshFlowRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_sStockCode = v_sStockCode
            inValue.v_sMasterID = v_sMasterID
            inValue.v_sIRSType = v_sIRSType
            Dim retVal As RS_GarleNo.IRSCshFlowResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).IRSCshFlow(inValue)
            Return retVal.IRSCshFlowResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of UpdateInvEventTrn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UpdateInvEventTrn(ByVal request As RS_GarleNo.UpdateInvEventTrnRequest) As RS_GarleNo.UpdateInvEventTrnResponse Implements RS_GarleNo.IRadarPortFolioService.UpdateInvEventTrn
            ' Sends the request unchanged.
            Return MyBase.Channel.UpdateInvEventTrn(request)
        End Function
        
        ''' <summary>
        ''' Returns a String from the reply rather than a Boolean or a table, and the table plus
        ''' group ID are sent as given.
        ''' </summary>
        Public Function UpdateInvEventTrn(ByVal v_DTInvEvt As DsProEqtBo.LorvoVexInvEventTrnDataTable, ByVal v_sGroupID As String) As String
            Dim inValue As RS_GarleNo.UpdateInvEventTrnRequest = New RS_GarleNo.UpdateInvEventTrnRequest()
            inValue.v_DTInvEvt = v_DTInvEvt
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As RS_GarleNo.UpdateInvEventTrnResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).UpdateInvEventTrn(inValue)
            Return retVal.UpdateInvEventTrnResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetInvEvtGrpIDLookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetInvEvtGrpIDLookup(ByVal request As RS_GarleNo.GetInvEvtGrpIDLookupRequest) As RS_GarleNo.GetInvEvtGrpIDLookupResponse Implements RS_GarleNo.IRadarPortFolioService.GetInvEvtGrpIDLookup
            ' Forwards the request.
            Return MyBase.Channel.GetInvEvtGrpIDLookup(request)
        End Function
        
        ''' <summary>
        ''' v_sTop is declared Integer whatever its prefix suggests, and it is copied without a
        ''' range check, so zero or negative values are sent.
        ''' </summary>
        Public Function GetInvEvtGrpIDLookup(ByVal v_sEvtDecID As String, ByVal v_sTop As Integer) As DsProEqtBo.InvEventLookupDataTable
            Dim inValue As RS_GarleNo.GetInvEvtGrpIDLookupRequest = New RS_GarleNo.GetInvEvtGrpIDLookupRequest()
            inValue.v_sEvtDecID = v_sEvtDecID
            inValue.v_sTop = v_sTop
            Dim retVal As RS_GarleNo.GetInvEvtGrpIDLookupResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetInvEvtGrpIDLookup(inValue)
            Return retVal.GetInvEvtGrpIDLookupResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetInvEvtGrpRec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetInvEvtGrpRec(ByVal request As RS_GarleNo.GetInvEvtGrpRecRequest) As RS_GarleNo.GetInvEvtGrpRecResponse Implements RS_GarleNo.IRadarPortFolioService.GetInvEvtGrpRec
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetInvEvtGrpRec(request)
        End Function
        
        ''' <summary>
        ''' Returns LorvoVexInvEventTrnDataTable, the type UpdateInvEventTrn takes, keyed by the
        ''' same group ID string.
        ''' </summary>
        Public Function GetInvEvtGrpRec(ByVal v_sGroupID As String) As DsProEqtBo.LorvoVexInvEventTrnDataTable
            Dim inValue As RS_GarleNo.GetInvEvtGrpRecRequest = New RS_GarleNo.GetInvEvtGrpRecRequest()
            inValue.v_sGroupID = v_sGroupID
            Dim retVal As RS_GarleNo.GetInvEvtGrpRecResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetInvEvtGrpRec(inValue)
            Return retVal.GetInvEvtGrpRecResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetGSTTrnByFundNPayDate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTTrnByFundNPayDate(ByVal request As RS_GarleNo.GetGSTTrnByFundNPayDateRequest) As RS_GarleNo.GetGSTTrnByFundNPayDateResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTTrnByFundNPayDate
            ' Sends the request on.
            Return MyBase.Channel.GetGSTTrnByFundNPayDate(request)
        End Function
        
        ''' <summary>
        ''' Returns the same BoAAAGSTPaymentTrnDataTable as GetGSTByUploadFlag and GetGSTTrnByInvNo.
        ''' The two dates are not compared, and v_iUploadFlag is copied unchecked.
        ''' </summary>
        Public Function GetGSTTrnByFundNPayDate(ByVal v_sFundCode As String, ByVal v_dtPayDate As Date, ByVal v_dtEndate As Date, ByVal v_iUploadFlag As Integer) As DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim inValue As RS_GarleNo.GetGSTTrnByFundNPayDateRequest = New RS_GarleNo.GetGSTTrnByFundNPayDateRequest()
            inValue.v_sFundCode = v_sFundCode
            inValue.v_dtPayDate = v_dtPayDate
            inValue.v_dtEndate = v_dtEndate
            inValue.v_iUploadFlag = v_iUploadFlag
            Dim retVal As RS_GarleNo.GetGSTTrnByFundNPayDateResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTTrnByFundNPayDate(inValue)
            Return retVal.GetGSTTrnByFundNPayDateResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetDailyTrialBalancebyTBDateqFundCodeGLCode.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal request As RS_GarleNo.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest) As RS_GarleNo.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse Implements RS_GarleNo.IRadarPortFolioService.GetDailyTrialBalancebyTBDateqFundCodeGLCode
            ' Forwards the request.
            Return MyBase.Channel.GetDailyTrialBalancebyTBDateqFundCodeGLCode(request)
        End Function
        
        ''' <summary>
        ''' Trial-balance date, fund code and GL code are copied in that order without checks.
        ''' </summary>
        Public Function GetDailyTrialBalancebyTBDateqFundCodeGLCode(ByVal v_TBDate As Date, ByVal v_sqFundCode As String, ByVal v_sGLCode As String) As DsProGenBo.LorvoVexDailyTrialBalanceMstDataTable
            Dim inValue As RS_GarleNo.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest = New RS_GarleNo.GetDailyTrialBalancebyTBDateqFundCodeGLCodeRequest()
            inValue.v_TBDate = v_TBDate
            inValue.v_sqFundCode = v_sqFundCode
            inValue.v_sGLCode = v_sGLCode
            Dim retVal As RS_GarleNo.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetDailyTrialBalancebyTBDateqFundCodeGLCode(inValue)
            Return retVal.GetDailyTrialBalancebyTBDateqFundCodeGLCodeResult
        End Function
        
        ''' <summary>
        ''' Message-level overload of GetGSTAmtNServAmtbyTBDateNShortGL.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal request As RS_GarleNo.GetGSTAmtNServAmtbyTBDateNShortGLRequest) As RS_GarleNo.GetGSTAmtNServAmtbyTBDateNShortGLResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTAmtNServAmtbyTBDateNShortGL
            ' Forwards the request unchanged.
            Return MyBase.Channel.GetGSTAmtNServAmtbyTBDateNShortGL(request)
        End Function
        
        ''' <summary>
        ''' The two GL strings are adjacent and easy to swap, and the date goes out with any time
        ''' part.
        ''' </summary>
        Public Function GetGSTAmtNServAmtbyTBDateNShortGL(ByVal v_TBDate As Date, ByVal v_sGSTGL As String, ByVal v_sServGL As String) As DsProGenBo.pvLorvoVexDailyTrialBalanceMstGetGSTDataTable
            Dim inValue As RS_GarleNo.GetGSTAmtNServAmtbyTBDateNShortGLRequest = New RS_GarleNo.GetGSTAmtNServAmtbyTBDateNShortGLRequest()
            inValue.v_TBDate = v_TBDate
            inValue.v_sGSTGL = v_sGSTGL
            inValue.v_sServGL = v_sServGL
            Dim retVal As RS_GarleNo.GetGSTAmtNServAmtbyTBDateNShortGLResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTAmtNServAmtbyTBDateNShortGL(inValue)
            Return retVal.GetGSTAmtNServAmtbyTBDateNShortGLResult
        End Function
        
        ''' <summary>
        ''' Hidden implementing member for GetGSTTrnByInvNo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RS_GarleNo_IRadarPortFolioService_GetGSTTrnByInvNo(ByVal request As RS_GarleNo.GetGSTTrnByInvNoRequest) As RS_GarleNo.GetGSTTrnByInvNoResponse Implements RS_GarleNo.IRadarPortFolioService.GetGSTTrnByInvNo
            ' Sends the request.
            Return MyBase.Channel.GetGSTTrnByInvNo(request)
        End Function
        
        ''' <summary>
        ''' One invoice string in, copied untrimmed, and the GST payment table type out.
        ''' </summary>
        Public Function GetGSTTrnByInvNo(ByVal v_sInv As String) As DsProGenGST.BoAAAGSTPaymentTrnDataTable
            Dim inValue As RS_GarleNo.GetGSTTrnByInvNoRequest = New RS_GarleNo.GetGSTTrnByInvNoRequest()
            inValue.v_sInv = v_sInv
            Dim retVal As RS_GarleNo.GetGSTTrnByInvNoResponse = CType(Me,RS_GarleNo.IRadarPortFolioService).GetGSTTrnByInvNo(inValue)
            Return retVal.GetGSTTrnByInvNoResult
        End Function
    End Class
End Namespace
