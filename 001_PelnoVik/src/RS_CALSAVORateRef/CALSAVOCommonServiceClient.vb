Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' Client proxy for the ISDFCommonService contract: it inherits channel management from
    ''' ClientBase and implements the contract itself. Each operation appears as a pair: an
    ''' interface member that takes a request message object and forwards it to MyBase.Channel, and
    ''' a public wrapper that takes plain parameters, builds that request, calls the interface
    ''' member and unwraps the result. DebuggerStepThrough makes the debugger step over these
    ''' members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOCommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of ISDFCommonService)
        Implements ISDFCommonService
        
        ''' <summary>
        ''' Takes the binding and address from the application configuration. This only works when
        ''' exactly one client endpoint is configured for ISDFCommonService; zero or several
        ''' matching endpoints make ClientBase throw at construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint whose name attribute in configuration equals
        ''' endpointConfigurationName. That endpoint supplies the binding, the address and any
        ''' behaviors.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviors come from the named configuration endpoint, but the configured
        ''' address is replaced by this URI string. ClientBase throws for a string that is not a
        ''' valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is already an EndpointAddress, so it can
        ''' carry identity or headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely. The caller supplies both binding and address, so no
        ''' config file entry is needed for this contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form of GetCity. EditorBrowsable(Advanced) hides it from default
        ''' IntelliSense so callers are steered to the parameter overload below. MyBase.Channel
        ''' opens the channel on first use; a transport or service error surfaces here as a WCF
        ''' exception such as CommunicationException, TimeoutException or FaultException.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCity(ByVal request As GetCityRequest) As GetCityResponse Implements ISDFCommonService.GetCity
            Return MyBase.Channel.GetCity(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: both IDs are copied unchanged into the request, and the city table
        ''' from the response is returned. No validation or null check happens here, so Nothing for
        ''' either ID is sent as-is. A Nothing result in the response is passed back to the caller
        ''' as Nothing.
        ''' </summary>
        Public Function GetCity(ByVal CountryID As String, ByVal StateID As String) As dsCALSAVOCommon.aaDORDAVIOCityCalsavoDataTable
            Dim inValue As GetCityRequest = New GetCityRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            ' The cast is needed because the request-taking GetCity is an interface
            ' implementation. Calling through ISDFCommonService ties this wrapper to the contract
            ' member whatever name the implementing method carries, as the renamed implementations
            ' further down show.
            Dim retVal As GetCityResponse = CType(Me,ISDFCommonService).GetCity(inValue)
            Return retVal.GetCityResult
        End Function
        
        ''' <summary>
        ''' The implementing method has a prefixed name, but the Implements clause is what binds it
        ''' to ISDFCommonService.UpdateCompany. Code outside reaches it by casting to the interface,
        ''' as the wrapper below does; renaming it leaves that path intact.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_UpdateCompany(ByVal request As UpdateCompanyRequest) As UpdateCompanyResponse Implements ISDFCommonService.UpdateCompany
            Return MyBase.Channel.UpdateCompany(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole company table in one request. The Sub discards the
        ''' UpdateCompanyResponse, so the caller gets no result back; a failure is reported only by
        ''' the exception the channel throws.
        ''' </summary>
        Public Sub UpdateCompany(ByVal DT As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            Dim inValue As UpdateCompanyRequest = New UpdateCompanyRequest()
            inValue.DT = DT
            CType(Me,ISDFCommonService).UpdateCompany(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCompany(ByVal request As GetCompanyRequest) As GetCompanyResponse Implements ISDFCommonService.GetCompany
            Return MyBase.Channel.GetCompany(request)
        End Function
        
        ''' <summary>
        ''' GetCompanyRequest has no parameters set here, so the request object exists only to
        ''' satisfy the message-shaped interface signature. The call returns the company table the
        ''' service sends back.
        ''' </summary>
        Public Function GetCompany() As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As GetCompanyRequest = New GetCompanyRequest()
            Dim retVal As GetCompanyResponse = CType(Me,ISDFCommonService).GetCompany(inValue)
            Return retVal.GetCompanyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetCompanyByID(ByVal request As GetCompanyByIDRequest) As GetCompanyByIDResponse Implements ISDFCommonService.GetCompanyByID
            Return MyBase.Channel.GetCompanyByID(request)
        End Function
        
        ''' <summary>
        ''' Filters companies by one ID string. The return type is the same company table as
        ''' GetCompany, so callers handle zero, one or many rows in the same way.
        ''' </summary>
        Public Function GetCompanyByID(ByVal v_strCompanyID As String) As dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As GetCompanyByIDRequest = New GetCompanyByIDRequest()
            inValue.v_strCompanyID = v_strCompanyID
            Dim retVal As GetCompanyByIDResponse = CType(Me,ISDFCommonService).GetCompanyByID(inValue)
            Return retVal.GetCompanyByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrency(ByVal request As GetCurrencyRequest) As GetCurrencyResponse Implements ISDFCommonService.GetCurrency
            Return MyBase.Channel.GetCurrency(request)
        End Function
        
        Public Function GetCurrency() As dsCALSAVOCommon.aaDORDAVIOCurrencyCalsavoDataTable
            Dim inValue As GetCurrencyRequest = New GetCurrencyRequest()
            Dim retVal As GetCurrencyResponse = CType(Me,ISDFCommonService).GetCurrency(inValue)
            Return retVal.GetCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrencyLookUp(ByVal request As GetCurrencyLookUpRequest) As GetCurrencyLookUpResponse Implements ISDFCommonService.GetCurrencyLookUp
            Return MyBase.Channel.GetCurrencyLookUp(request)
        End Function
        
        ''' <summary>
        ''' The row-limit argument v_sSelectTop is a String, not a number, and it is passed through
        ''' untouched. Any parsing or range check therefore belongs to the service, not to this
        ''' client. Example: "10" travels as the text "10".
        ''' </summary>
        Public Function GetCurrencyLookUp(ByVal v_sCurrencyCode As String, ByVal v_sSelectTop As String) As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As GetCurrencyLookUpRequest = New GetCurrencyLookUpRequest()
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As GetCurrencyLookUpResponse = CType(Me,ISDFCommonService).GetCurrencyLookUp(inValue)
            Return retVal.GetCurrencyLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAllCurrency(ByVal request As GetAllCurrencyRequest) As GetAllCurrencyResponse Implements ISDFCommonService.GetAllCurrency
            Return MyBase.Channel.GetAllCurrency(request)
        End Function
        
        ''' <summary>
        ''' Returns the same lookup table type as GetCurrencyLookUp but sends no filter fields. Code
        ''' written for one result can consume the other.
        ''' </summary>
        Public Function GetAllCurrency() As dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As GetAllCurrencyRequest = New GetAllCurrencyRequest()
            Dim retVal As GetAllCurrencyResponse = CType(Me,ISDFCommonService).GetAllCurrency(inValue)
            Return retVal.GetAllCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCountry(ByVal request As GetCountryRequest) As GetCountryResponse Implements ISDFCommonService.GetCountry
            Return MyBase.Channel.GetCountry(request)
        End Function
        
        Public Function GetCountry() As dsCALSAVOCommon.aaDORDAVIOCountryCalsavoDataTable
            Dim inValue As GetCountryRequest = New GetCountryRequest()
            Dim retVal As GetCountryResponse = CType(Me,ISDFCommonService).GetCountry(inValue)
            Return retVal.GetCountryResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetCommonHoliday(ByVal request As GetCommonHolidayRequest) As GetCommonHolidayResponse Implements ISDFCommonService.GetCommonHoliday
            Return MyBase.Channel.GetCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Looks up common holidays by country only. Contrast GetHoliday, which also takes StateID
        ''' and Year.
        ''' </summary>
        Public Function GetCommonHoliday(ByVal CountryID As String) As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As GetCommonHolidayRequest = New GetCommonHolidayRequest()
            inValue.CountryID = CountryID
            Dim retVal As GetCommonHolidayResponse = CType(Me,ISDFCommonService).GetCommonHoliday(inValue)
            Return retVal.GetCommonHolidayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddCommonHoliday(ByVal request As AddCommonHolidayRequest) As AddCommonHolidayResponse Implements ISDFCommonService.AddCommonHoliday
            Return MyBase.Channel.AddCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' All three values go in one AddCommonHolidayRequest. The response is ignored, so success
        ''' is signalled only by the absence of an exception.
        ''' </summary>
        Public Sub AddCommonHoliday(ByVal CountryID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As AddCommonHolidayRequest = New AddCommonHolidayRequest()
            inValue.CountryID = CountryID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            CType(Me,ISDFCommonService).AddCommonHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike its neighbours, this operation has no request or response wrapper classes. The
        ''' contract method takes the Date directly, so this public Sub is itself the interface
        ''' implementation and calls the channel with no intermediate object.
        ''' </summary>
        Public Sub DeleteCommonHoliday(ByVal HolidayDate As Date) Implements ISDFCommonService.DeleteCommonHoliday
            MyBase.Channel.DeleteCommonHoliday(HolidayDate)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCommonHolidayByHol(ByVal request As GetCommonHolidayByHolRequest) As GetCommonHolidayByHolResponse Implements ISDFCommonService.GetCommonHolidayByHol
            Return MyBase.Channel.GetCommonHolidayByHol(request)
        End Function
        
        ''' <summary>
        ''' The date is typed String here, while GetHolidayByCountryHol and
        ''' GetHolidayByCountryIDBYStateBYDate take a Date. The text is not parsed on this side, so
        ''' its format is whatever the service expects.
        ''' </summary>
        Public Function GetCommonHolidayByHol(ByVal CountryID As String, ByVal v_dtDate As String) As dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As GetCommonHolidayByHolRequest = New GetCommonHolidayByHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As GetCommonHolidayByHolResponse = CType(Me,ISDFCommonService).GetCommonHolidayByHol(inValue)
            Return retVal.GetCommonHolidayByHolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHoliday(ByVal request As GetHolidayRequest) As GetHolidayResponse Implements ISDFCommonService.GetHoliday
            Return MyBase.Channel.GetHoliday(request)
        End Function
        
        ''' <summary>
        ''' Year is an Integer carried alongside the country and state IDs. The returned holiday
        ''' table type is shared with GetHolidayByCountryIDBYStateBYDate, GetHolidayByCountryHol,
        ''' Get3YrsHoliday and UpdateHolidayDesc.
        ''' </summary>
        Public Function GetHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As GetHolidayRequest = New GetHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As GetHolidayResponse = CType(Me,ISDFCommonService).GetHoliday(inValue)
            Return retVal.GetHolidayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_UpdateHolidayDesc(ByVal request As UpdateHolidayDescRequest) As UpdateHolidayDescResponse Implements ISDFCommonService.UpdateHolidayDesc
            Return MyBase.Channel.UpdateHolidayDesc(request)
        End Function
        
        ''' <summary>
        ''' Accepts the same table type that GetHoliday returns, so a table fetched, edited and
        ''' passed back here matches the shape the service expects. The response is discarded.
        ''' </summary>
        Public Sub UpdateHolidayDesc(ByVal DT As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            Dim inValue As UpdateHolidayDescRequest = New UpdateHolidayDescRequest()
            inValue.DT = DT
            CType(Me,ISDFCommonService).UpdateHolidayDesc(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddPublicHoliday(ByVal request As AddPublicHolidayRequest) As AddPublicHolidayResponse Implements ISDFCommonService.AddPublicHoliday
            Return MyBase.Channel.AddPublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' Public holidays are keyed by country, state and date, one key field more than
        ''' AddCommonHoliday, which has no state.
        ''' </summary>
        Public Sub AddPublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As AddPublicHolidayRequest = New AddPublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            CType(Me,ISDFCommonService).AddPublicHoliday(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletePublicHoliday(ByVal request As DeletePublicHolidayRequest) As DeletePublicHolidayResponse Implements ISDFCommonService.DeletePublicHoliday
            Return MyBase.Channel.DeletePublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' The row to delete is identified by the same country, state and date triple used to add
        ''' it. The response is discarded, so a delete that matches nothing cannot be told apart
        ''' from one that succeeds.
        ''' </summary>
        Public Sub DeletePublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date)
            Dim inValue As DeletePublicHolidayRequest = New DeletePublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            CType(Me,ISDFCommonService).DeletePublicHoliday(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHolidayByCountryIDBYStateBYDate(ByVal request As GetHolidayByCountryIDBYStateBYDateRequest) As GetHolidayByCountryIDBYStateBYDateResponse Implements ISDFCommonService.GetHolidayByCountryIDBYStateBYDate
            Return MyBase.Channel.GetHolidayByCountryIDBYStateBYDate(request)
        End Function
        
        ''' <summary>
        ''' Narrowest holiday query here, taking country, state and a Date value. The Date is
        ''' serialized by WCF's data contract rules, not formatted by this code.
        ''' </summary>
        Public Function GetHolidayByCountryIDBYStateBYDate(ByVal CountryID As String, ByVal StateID As String, ByVal v_dtDate As Date) As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As GetHolidayByCountryIDBYStateBYDateRequest = New GetHolidayByCountryIDBYStateBYDateRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.v_dtDate = v_dtDate
            Dim retVal As GetHolidayByCountryIDBYStateBYDateResponse = CType(Me,ISDFCommonService).GetHolidayByCountryIDBYStateBYDate(inValue)
            Return retVal.GetHolidayByCountryIDBYStateBYDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHolidayByCountryHol(ByVal request As GetHolidayByCountryHolRequest) As GetHolidayByCountryHolResponse Implements ISDFCommonService.GetHolidayByCountryHol
            Return MyBase.Channel.GetHolidayByCountryHol(request)
        End Function
        
        ''' <summary>
        ''' Like the previous query but without a state, so one country and date are sent.
        ''' </summary>
        Public Function GetHolidayByCountryHol(ByVal CountryID As String, ByVal v_dtDate As Date) As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As GetHolidayByCountryHolRequest = New GetHolidayByCountryHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As GetHolidayByCountryHolResponse = CType(Me,ISDFCommonService).GetHolidayByCountryHol(inValue)
            Return retVal.GetHolidayByCountryHolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get3YrsHoliday(ByVal request As Get3YrsHolidayRequest) As Get3YrsHolidayResponse Implements ISDFCommonService.Get3YrsHoliday
            Return MyBase.Channel.Get3YrsHoliday(request)
        End Function
        
        ''' <summary>
        ''' Same three inputs as GetHoliday, but sent as a Get3YrsHolidayRequest to a separate
        ''' contract operation. Any difference in which rows come back is decided by the service.
        ''' </summary>
        Public Function Get3YrsHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As Get3YrsHolidayRequest = New Get3YrsHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As Get3YrsHolidayResponse = CType(Me,ISDFCommonService).Get3YrsHoliday(inValue)
            Return retVal.Get3YrsHolidayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetState(ByVal request As GetStateRequest) As GetStateResponse Implements ISDFCommonService.GetState
            Return MyBase.Channel.GetState(request)
        End Function
        
        ''' <summary>
        ''' Country ID in, state table out. Together with GetCity this supports a country, then
        ''' state, then city drill-down.
        ''' </summary>
        Public Function GetState(ByVal CountryID As String) As dsCALSAVOCommon.aaDORDAVIOStateCalsavoDataTable
            Dim inValue As GetStateRequest = New GetStateRequest()
            inValue.CountryID = CountryID
            Dim retVal As GetStateResponse = CType(Me,ISDFCommonService).GetState(inValue)
            Return retVal.GetStateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSectorKLSE(ByVal request As GetSectorKLSERequest) As GetSectorKLSEResponse Implements ISDFCommonService.GetSectorKLSE
            Return MyBase.Channel.GetSectorKLSE(request)
        End Function
        
        ''' <summary>
        ''' No-argument query; the request object is empty and only the result field of the response
        ''' is read.
        ''' </summary>
        Public Function GetSectorKLSE() As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As GetSectorKLSERequest = New GetSectorKLSERequest()
            Dim retVal As GetSectorKLSEResponse = CType(Me,ISDFCommonService).GetSectorKLSE(inValue)
            Return retVal.GetSectorKLSEResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetKLSESectorBySector(ByVal request As GetKLSESectorBySectorRequest) As GetKLSESectorBySectorResponse Implements ISDFCommonService.GetKLSESectorBySector
            Return MyBase.Channel.GetKLSESectorBySector(request)
        End Function
        
        ''' <summary>
        ''' Single sector code filter. The result uses the same sector table type as GetSectorKLSE.
        ''' </summary>
        Public Function GetKLSESectorBySector(ByVal SectorCode As String) As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As GetKLSESectorBySectorRequest = New GetKLSESectorBySectorRequest()
            inValue.SectorCode = SectorCode
            Dim retVal As GetKLSESectorBySectorResponse = CType(Me,ISDFCommonService).GetKLSESectorBySector(inValue)
            Return retVal.GetKLSESectorBySectorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetSectorDetailsbySectorList(ByVal request As GetSectorDetailsbySectorListRequest) As GetSectorDetailsbySectorListResponse Implements ISDFCommonService.GetSectorDetailsbySectorList
            Return MyBase.Channel.GetSectorDetailsbySectorList(request)
        End Function
        
        ''' <summary>
        ''' The sector list is one String, passed through unchanged. How the service splits it into
        ''' individual codes is not determined here.
        ''' </summary>
        Public Function GetSectorDetailsbySectorList(ByVal v_sSectorList As String) As dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As GetSectorDetailsbySectorListRequest = New GetSectorDetailsbySectorListRequest()
            inValue.v_sSectorList = v_sSectorList
            Dim retVal As GetSectorDetailsbySectorListResponse = CType(Me,ISDFCommonService).GetSectorDetailsbySectorList(inValue)
            Return retVal.GetSectorDetailsbySectorListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetInternalSector(ByVal request As GetInternalSectorRequest) As GetInternalSectorResponse Implements ISDFCommonService.GetInternalSector
            Return MyBase.Channel.GetInternalSector(request)
        End Function
        
        ''' <summary>
        ''' Returns the internal sector table, a different table type from the KLSE sector table
        ''' above.
        ''' </summary>
        Public Function GetInternalSector() As dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable
            Dim inValue As GetInternalSectorRequest = New GetInternalSectorRequest()
            Dim retVal As GetInternalSectorResponse = CType(Me,ISDFCommonService).GetInternalSector(inValue)
            Return retVal.GetInternalSectorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataTypes(ByVal request As GetDataTypesRequest) As GetDataTypesResponse Implements ISDFCommonService.GetDataTypes
            Return MyBase.Channel.GetDataTypes(request)
        End Function
        
        ''' <summary>
        ''' No-argument query returning the data-type table.
        ''' </summary>
        Public Function GetDataTypes() As dsCALSAVOCommon.aaDORDAVIODataTypeCalsavoDataTable
            Dim inValue As GetDataTypesRequest = New GetDataTypesRequest()
            Dim retVal As GetDataTypesResponse = CType(Me,ISDFCommonService).GetDataTypes(inValue)
            Return retVal.GetDataTypesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOExchangeCalsavo(ByVal request As GetaaDORDAVIOExchangeCalsavoRequest) As GetaaDORDAVIOExchangeCalsavoResponse Implements ISDFCommonService.GetaaDORDAVIOExchangeCalsavo
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Unfiltered exchange query; GetaaDORDAVIOExchangeCalsavoByExchangeCode returns the same
        ''' table type filtered by one code.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavo() As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As GetaaDORDAVIOExchangeCalsavoRequest = New GetaaDORDAVIOExchangeCalsavoRequest()
            Dim retVal As GetaaDORDAVIOExchangeCalsavoResponse = CType(Me,ISDFCommonService).GetaaDORDAVIOExchangeCalsavo(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse Implements ISDFCommonService.GetaaDORDAVIOExchangeCalsavoByExchangeCode
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavoByExchangeCode(request)
        End Function
        
        ''' <summary>
        ''' The exchange code is copied into the request and the matching exchange table is
        ''' returned.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal v_sExchangeCode As String) As dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest = New GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest()
            inValue.v_sExchangeCode = v_sExchangeCode
            Dim retVal As GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse = CType(Me,ISDFCommonService).GetaaDORDAVIOExchangeCalsavoByExchangeCode(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddSecurityHoliday(ByVal request As AddSecurityHolidayRequest) As AddSecurityHolidayResponse Implements ISDFCommonService.AddSecurityHoliday
            Return MyBase.Channel.AddSecurityHoliday(request)
        End Function
        
        ''' <summary>
        ''' doneNum is ByRef because the request and the response each carry a doneNum field. The
        ''' caller's value is sent out, then overwritten with whatever the response holds. Example:
        ''' a caller passes 0; if the response carries 5, the caller's variable reads 5 after the
        ''' call.
        ''' </summary>
        Public Sub AddSecurityHoliday(ByVal v_DT As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As AddSecurityHolidayRequest = New AddSecurityHolidayRequest()
            inValue.v_DT = v_DT
            ' Copies the caller's current count into the outgoing message before the call.
            inValue.doneNum = doneNum
            Dim retVal As AddSecurityHolidayResponse = CType(Me,ISDFCommonService).AddSecurityHoliday(inValue)
            ' Write-back step; without it the ByRef argument would keep its pre-call value.
            doneNum = retVal.doneNum
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_GetRSPDataByClientBankNo(ByVal request As GetRSPDataByClientBankNoRequest) As GetRSPDataByClientBankNoResponse Implements ISDFCommonService.GetRSPDataByClientBankNo
            Return MyBase.Channel.GetRSPDataByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' The parameter is a String even though its prefix reads v_dt. The value is sent as text
        ''' with no date or number conversion.
        ''' </summary>
        Public Function GetRSPDataByClientBankNo(ByVal v_dtClientBankNo As String) As dsCALSAVOCommon.spGetRSPDataDataTable
            Dim inValue As GetRSPDataByClientBankNoRequest = New GetRSPDataByClientBankNoRequest()
            inValue.v_dtClientBankNo = v_dtClientBankNo
            Dim retVal As GetRSPDataByClientBankNoResponse = CType(Me,ISDFCommonService).GetRSPDataByClientBankNo(inValue)
            Return retVal.GetRSPDataByClientBankNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLookUpDataDynamically(ByVal request As GetLookUpDataDynamicallyRequest) As GetLookUpDataDynamicallyResponse Implements ISDFCommonService.GetLookUpDataDynamically
            Return MyBase.Channel.GetLookUpDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' Seven strings, covering table name, code and description columns, an extra column, a
        ''' value, an extra condition and a row limit. Each is copied field by field into one
        ''' request and none is checked or escaped on this side. The result is always the generic
        ''' pDynamicLookUp table, whichever table name is passed.
        ''' </summary>
        Public Function GetLookUpDataDynamically(ByVal v_sTableName As String, ByVal v_sCode As String, ByVal v_sDescription As String, ByVal v_sExtraColumn As String, ByVal v_sValue As String, ByVal v_sOtherCondition As String, ByVal v_sSelectTop As String) As dsCALSAVOCommon.pDynamicLookUpDataTable
            Dim inValue As GetLookUpDataDynamicallyRequest = New GetLookUpDataDynamicallyRequest()
            inValue.v_sTableName = v_sTableName
            inValue.v_sCode = v_sCode
            inValue.v_sDescription = v_sDescription
            inValue.v_sExtraColumn = v_sExtraColumn
            inValue.v_sValue = v_sValue
            inValue.v_sOtherCondition = v_sOtherCondition
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As GetLookUpDataDynamicallyResponse = CType(Me,ISDFCommonService).GetLookUpDataDynamically(inValue)
            Return retVal.GetLookUpDataDynamicallyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVORateRef_ISDFCommonService_ExecQuery(ByVal request As ExecQueryRequest) As ExecQueryResponse Implements ISDFCommonService.ExecQuery
            Return MyBase.Channel.ExecQuery(request)
        End Function
        
        ''' <summary>
        ''' Copies the v_sSQL text into the request unchanged and returns the pExecQuery table from
        ''' the response. Nothing in this method inspects or alters the text.
        ''' </summary>
        Public Function ExecQuery(ByVal v_sSQL As String) As dsCALSAVOCommon.pExecQueryDataTable
            Dim inValue As ExecQueryRequest = New ExecQueryRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As ExecQueryResponse = CType(Me,ISDFCommonService).ExecQuery(inValue)
            Return retVal.ExecQueryResult
        End Function
    End Class
    
End Namespace
