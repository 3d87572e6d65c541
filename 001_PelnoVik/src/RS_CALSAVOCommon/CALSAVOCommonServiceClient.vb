Option Strict On
Option Explicit On


Namespace RS_CALSAVOCommon
    
    ''' <summary>
    ''' Calls a remote service over WCF that reads and writes cities, states, countries, companies,
    ''' currencies, holidays, sectors and exchanges, and runs lookups and queries. Most operations
    ''' appear twice. One form is a message-level member that implements ISDFCommonService and
    ''' passes the wrapped request straight to MyBase.Channel. The other takes plain parameters,
    ''' packs them into a new request object, calls the first form through the interface and unwraps
    ''' the result field. The class keeps no state beyond what ClientBase holds: the endpoint chosen
    ''' by the constructor and the channel built from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class CALSAVOCommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOCommon.ISDFCommonService)
        Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService

        ''' <summary>
        ''' Takes the endpoint for the ISDFCommonService contract from the application configuration
        ''' file; ClientBase throws if it cannot settle on exactly one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configured endpoint element whose name equals endpointConfigurationName, so
        ''' that name must exist in the client configuration section.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration but replaces its address with
        ''' remoteAddress, which must parse as an absolute URI; this is how the same settings can
        ''' target a different server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string form, except the address arrives already built as an EndpointAddress,
        ''' which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client with no configuration lookup at all: binding and address are both
        ''' supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Message-level form: the caller builds the GetCityRequest and receives the whole
        ''' GetCityResponse. The Advanced browsable state hides it from IntelliSense, and it
        ''' forwards the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCity(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCityRequest) As PelnoVik.RS_CALSAVOCommon.GetCityResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCity
            ' MyBase.Channel is the typed proxy that ClientBase creates from the chosen endpoint;
            ' a service fault, timeout or transport failure comes out of this call as an
            ' exception, not as a return value.
            Return MyBase.Channel.GetCity(request)
        End Function

        ''' <summary>
        ''' Convenience form: wraps CountryID and StateID into a GetCityRequest, sends it, and
        ''' returns only the city table from the reply.
        ''' </summary>
        Public Function GetCity(ByVal CountryID As String, ByVal StateID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCityCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCityRequest = New PelnoVik.RS_CALSAVOCommon.GetCityRequest()
            ' Each call sets its fields on a freshly created request, so no values carry over from
            ' one call to the next.
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            ' The call goes through the interface cast, so it reaches whichever member implements
            ' ISDFCommonService.GetCity (here the message-level overload above) instead of
            ' recursing into this method.
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCityResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCity(inValue)
            ' The result field is returned exactly as received, with no null check, so a reply
            ' that carries no table yields Nothing.
            Return retVal.GetCityResult
        End Function

        ''' <summary>
        ''' Because of the interface prefix in its name, callers reach this member by its contract
        ''' name only through ISDFCommonService. The Implements clause, not the name, binds it to
        ''' UpdateCompany.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_UpdateCompany(ByVal request As PelnoVik.RS_CALSAVOCommon.UpdateCompanyRequest) As PelnoVik.RS_CALSAVOCommon.UpdateCompanyResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.UpdateCompany
            Return MyBase.Channel.UpdateCompany(request)
        End Function

        ''' <summary>
        ''' Sends the whole company table DT in a single request; the response object is discarded.
        ''' </summary>
        Public Sub UpdateCompany(ByVal DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpdateCompanyRequest = New PelnoVik.RS_CALSAVOCommon.UpdateCompanyRequest()
            inValue.DT = DT
            ' Casting to the interface is the only way to reach the prefixed implementation above
            ' under the name UpdateCompany.
            CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).UpdateCompany(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCompany(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCompanyRequest) As PelnoVik.RS_CALSAVOCommon.GetCompanyResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCompany
            Return MyBase.Channel.GetCompany(request)
        End Function

        ''' <summary>
        ''' The operation has no parameters, so an empty GetCompanyRequest is sent; the company
        ''' table from the reply is returned as is.
        ''' </summary>
        Public Function GetCompany() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCompanyRequest = New PelnoVik.RS_CALSAVOCommon.GetCompanyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCompanyResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCompany(inValue)
            Return retVal.GetCompanyResult
        End Function

        ''' <summary>
        ''' Prefixed implementation of GetCompanyByID; it is reached by that contract name only
        ''' through the interface, as the overload below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetCompanyByID(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCompanyByIDRequest) As PelnoVik.RS_CALSAVOCommon.GetCompanyByIDResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCompanyByID
            Return MyBase.Channel.GetCompanyByID(request)
        End Function

        ''' <summary>
        ''' Returns the same company table type as GetCompany, so callers should expect a table with
        ''' zero or more rows rather than a single record.
        ''' </summary>
        Public Function GetCompanyByID(ByVal v_strCompanyID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCompanyByIDRequest = New PelnoVik.RS_CALSAVOCommon.GetCompanyByIDRequest()
            inValue.v_strCompanyID = v_strCompanyID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCompanyByIDResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCompanyByID(inValue)
            Return retVal.GetCompanyByIDResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCurrency(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCurrencyRequest) As PelnoVik.RS_CALSAVOCommon.GetCurrencyResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCurrency
            Return MyBase.Channel.GetCurrency(request)
        End Function

        ''' <summary>
        ''' No-argument read; the request is sent empty and the currency table from the reply is
        ''' returned.
        ''' </summary>
        Public Function GetCurrency() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCurrencyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCurrencyRequest = New PelnoVik.RS_CALSAVOCommon.GetCurrencyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCurrencyResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCurrency(inValue)
            Return retVal.GetCurrencyResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCurrencyLookUp(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCurrencyLookUpRequest) As PelnoVik.RS_CALSAVOCommon.GetCurrencyLookUpResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCurrencyLookUp
            Return MyBase.Channel.GetCurrencyLookUp(request)
        End Function

        ''' <summary>
        ''' v_sSelectTop is a String, not an Integer, so this side does no numeric check; whatever
        ''' text the caller gives reaches the service unchanged.
        ''' </summary>
        Public Function GetCurrencyLookUp(ByVal v_sCurrencyCode As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCurrencyLookUpRequest = New PelnoVik.RS_CALSAVOCommon.GetCurrencyLookUpRequest()
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCurrencyLookUpResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCurrencyLookUp(inValue)
            Return retVal.GetCurrencyLookUpResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetAllCurrency(ByVal request As PelnoVik.RS_CALSAVOCommon.GetAllCurrencyRequest) As PelnoVik.RS_CALSAVOCommon.GetAllCurrencyResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetAllCurrency
            Return MyBase.Channel.GetAllCurrency(request)
        End Function

        ''' <summary>
        ''' Returns the same lookup table type as GetCurrencyLookUp, so code that reads one result
        ''' can read the other.
        ''' </summary>
        Public Function GetAllCurrency() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetAllCurrencyRequest = New PelnoVik.RS_CALSAVOCommon.GetAllCurrencyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetAllCurrencyResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetAllCurrency(inValue)
            Return retVal.GetAllCurrencyResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCountry(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCountryRequest) As PelnoVik.RS_CALSAVOCommon.GetCountryResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCountry
            Return MyBase.Channel.GetCountry(request)
        End Function

        ''' <summary>
        ''' No-argument read of the country table.
        ''' </summary>
        Public Function GetCountry() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCountryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCountryRequest = New PelnoVik.RS_CALSAVOCommon.GetCountryRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCountryResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCountry(inValue)
            Return retVal.GetCountryResult
        End Function

        ''' <summary>
        ''' Prefixed implementation of GetCommonHoliday, reached under its contract name only
        ''' through the interface cast in the overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetCommonHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayRequest) As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCommonHoliday
            Return MyBase.Channel.GetCommonHoliday(request)
        End Function

        ''' <summary>
        ''' Filters by CountryID only, with no state. GetHoliday, by contrast, also takes StateID
        ''' and Year.
        ''' </summary>
        Public Function GetCommonHoliday(ByVal CountryID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayRequest = New PelnoVik.RS_CALSAVOCommon.GetCommonHolidayRequest()
            inValue.CountryID = CountryID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCommonHoliday(inValue)
            Return retVal.GetCommonHolidayResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function AddCommonHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.AddCommonHolidayRequest) As PelnoVik.RS_CALSAVOCommon.AddCommonHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.AddCommonHoliday
            Return MyBase.Channel.AddCommonHoliday(request)
        End Function

        ''' <summary>
        ''' Sends one holiday as three separate fields and discards the AddCommonHolidayResponse, so
        ''' the only sign of failure is an exception.
        ''' </summary>
        Public Sub AddCommonHoliday(ByVal CountryID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.AddCommonHolidayRequest = New PelnoVik.RS_CALSAVOCommon.AddCommonHolidayRequest()
            inValue.CountryID = CountryID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            ' Discarding the response still waits for the reply: the Sub returns only after the
            ' service answers or the call throws.
            CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).AddCommonHoliday(inValue)
        End Sub

        ''' <summary>
        ''' Unlike the other operations, this contract member takes the Date directly with no
        ''' request wrapper. It therefore has a single overload that forwards straight to the
        ''' channel. No CountryID is sent with the date.
        ''' </summary>
        Public Sub DeleteCommonHoliday(ByVal HolidayDate As Date) Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.DeleteCommonHoliday
            ' Calls MyBase.Channel directly rather than through the interface, since this member
            ' is itself the interface implementation.
            MyBase.Channel.DeleteCommonHoliday(HolidayDate)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetCommonHolidayByHol(ByVal request As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayByHolRequest) As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayByHolResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetCommonHolidayByHol
            Return MyBase.Channel.GetCommonHolidayByHol(request)
        End Function

        ''' <summary>
        ''' v_dtDate is a String here, whereas GetHolidayByCountryHol takes a Date, so the caller
        ''' decides the text format the service receives.
        ''' </summary>
        Public Function GetCommonHolidayByHol(ByVal CountryID As String, ByVal v_dtDate As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayByHolRequest = New PelnoVik.RS_CALSAVOCommon.GetCommonHolidayByHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetCommonHolidayByHolResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetCommonHolidayByHol(inValue)
            Return retVal.GetCommonHolidayByHolResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.GetHolidayRequest) As PelnoVik.RS_CALSAVOCommon.GetHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetHoliday
            Return MyBase.Channel.GetHoliday(request)
        End Function

        ''' <summary>
        ''' Copies Year as an Integer, together with CountryID and StateID. The result is the
        ''' holiday table type that the three lookups below also return.
        ''' </summary>
        Public Function GetHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetHolidayRequest = New PelnoVik.RS_CALSAVOCommon.GetHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetHolidayResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetHoliday(inValue)
            Return retVal.GetHolidayResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_UpdateHolidayDesc(ByVal request As PelnoVik.RS_CALSAVOCommon.UpdateHolidayDescRequest) As PelnoVik.RS_CALSAVOCommon.UpdateHolidayDescResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.UpdateHolidayDesc
            Return MyBase.Channel.UpdateHolidayDesc(request)
        End Function

        ''' <summary>
        ''' Sends back an edited holiday table DT of the same type GetHoliday returns, so a table
        ''' read there can be changed and passed here; the response is dropped.
        ''' </summary>
        Public Sub UpdateHolidayDesc(ByVal DT As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.UpdateHolidayDescRequest = New PelnoVik.RS_CALSAVOCommon.UpdateHolidayDescRequest()
            inValue.DT = DT
            CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).UpdateHolidayDesc(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function AddPublicHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.AddPublicHolidayRequest) As PelnoVik.RS_CALSAVOCommon.AddPublicHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.AddPublicHoliday
            Return MyBase.Channel.AddPublicHoliday(request)
        End Function

        ''' <summary>
        ''' Public holidays carry StateID as well as CountryID, whereas common holidays carry
        ''' CountryID only.
        ''' </summary>
        Public Sub AddPublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.AddPublicHolidayRequest = New PelnoVik.RS_CALSAVOCommon.AddPublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).AddPublicHoliday(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function DeletePublicHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.DeletePublicHolidayRequest) As PelnoVik.RS_CALSAVOCommon.DeletePublicHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.DeletePublicHoliday
            Return MyBase.Channel.DeletePublicHoliday(request)
        End Function

        ''' <summary>
        ''' Uses the same keys as AddPublicHoliday except Description, so CountryID, StateID and
        ''' HolidayDate must all match what was added; the response is dropped.
        ''' </summary>
        Public Sub DeletePublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.DeletePublicHolidayRequest = New PelnoVik.RS_CALSAVOCommon.DeletePublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).DeletePublicHoliday(inValue)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetHolidayByCountryIDBYStateBYDate(ByVal request As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryIDBYStateBYDateRequest) As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryIDBYStateBYDateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetHolidayByCountryIDBYStateBYDate
            Return MyBase.Channel.GetHolidayByCountryIDBYStateBYDate(request)
        End Function

        ''' <summary>
        ''' The narrowest holiday lookup: country, state and an exact Date, all sent together.
        ''' </summary>
        Public Function GetHolidayByCountryIDBYStateBYDate(ByVal CountryID As String, ByVal StateID As String, ByVal v_dtDate As Date) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryIDBYStateBYDateRequest = New PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryIDBYStateBYDateRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryIDBYStateBYDateResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetHolidayByCountryIDBYStateBYDate(inValue)
            Return retVal.GetHolidayByCountryIDBYStateBYDateResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetHolidayByCountryHol(ByVal request As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryHolRequest) As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryHolResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetHolidayByCountryHol
            Return MyBase.Channel.GetHolidayByCountryHol(request)
        End Function

        ''' <summary>
        ''' Takes a country and a Date but no state, and returns the same table type as the
        ''' state-level holiday lookups.
        ''' </summary>
        Public Function GetHolidayByCountryHol(ByVal CountryID As String, ByVal v_dtDate As Date) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryHolRequest = New PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetHolidayByCountryHolResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetHolidayByCountryHol(inValue)
            Return retVal.GetHolidayByCountryHolResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function Get3YrsHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.Get3YrsHolidayRequest) As PelnoVik.RS_CALSAVOCommon.Get3YrsHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.Get3YrsHoliday
            Return MyBase.Channel.Get3YrsHoliday(request)
        End Function

        ''' <summary>
        ''' Takes the same arguments as GetHoliday and returns the same table type; on this side
        ''' only the contract operation called differs.
        ''' </summary>
        Public Function Get3YrsHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.Get3YrsHolidayRequest = New PelnoVik.RS_CALSAVOCommon.Get3YrsHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As PelnoVik.RS_CALSAVOCommon.Get3YrsHolidayResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).Get3YrsHoliday(inValue)
            Return retVal.Get3YrsHolidayResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetState(ByVal request As PelnoVik.RS_CALSAVOCommon.GetStateRequest) As PelnoVik.RS_CALSAVOCommon.GetStateResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetState
            Return MyBase.Channel.GetState(request)
        End Function

        ''' <summary>
        ''' Lists the states for one CountryID, the same key that GetCity and the public-holiday
        ''' methods take alongside StateID.
        ''' </summary>
        Public Function GetState(ByVal CountryID As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOStateCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetStateRequest = New PelnoVik.RS_CALSAVOCommon.GetStateRequest()
            inValue.CountryID = CountryID
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetStateResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetState(inValue)
            Return retVal.GetStateResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetSectorKLSE(ByVal request As PelnoVik.RS_CALSAVOCommon.GetSectorKLSERequest) As PelnoVik.RS_CALSAVOCommon.GetSectorKLSEResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetSectorKLSE
            Return MyBase.Channel.GetSectorKLSE(request)
        End Function

        ''' <summary>
        ''' No-argument read of the sector table.
        ''' </summary>
        Public Function GetSectorKLSE() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetSectorKLSERequest = New PelnoVik.RS_CALSAVOCommon.GetSectorKLSERequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetSectorKLSEResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetSectorKLSE(inValue)
            Return retVal.GetSectorKLSEResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetKLSESectorBySector(ByVal request As PelnoVik.RS_CALSAVOCommon.GetKLSESectorBySectorRequest) As PelnoVik.RS_CALSAVOCommon.GetKLSESectorBySectorResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetKLSESectorBySector
            Return MyBase.Channel.GetKLSESectorBySector(request)
        End Function

        ''' <summary>
        ''' Filters the same sector table type by a single SectorCode.
        ''' </summary>
        Public Function GetKLSESectorBySector(ByVal SectorCode As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetKLSESectorBySectorRequest = New PelnoVik.RS_CALSAVOCommon.GetKLSESectorBySectorRequest()
            inValue.SectorCode = SectorCode
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetKLSESectorBySectorResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetKLSESectorBySector(inValue)
            Return retVal.GetKLSESectorBySectorResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetSectorDetailsbySectorList(ByVal request As PelnoVik.RS_CALSAVOCommon.GetSectorDetailsbySectorListRequest) As PelnoVik.RS_CALSAVOCommon.GetSectorDetailsbySectorListResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetSectorDetailsbySectorList
            Return MyBase.Channel.GetSectorDetailsbySectorList(request)
        End Function

        ''' <summary>
        ''' v_sSectorList is one String holding the whole list; this class neither splits nor checks
        ''' it, so its format is a matter between the caller and the service.
        ''' </summary>
        Public Function GetSectorDetailsbySectorList(ByVal v_sSectorList As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetSectorDetailsbySectorListRequest = New PelnoVik.RS_CALSAVOCommon.GetSectorDetailsbySectorListRequest()
            inValue.v_sSectorList = v_sSectorList
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetSectorDetailsbySectorListResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetSectorDetailsbySectorList(inValue)
            Return retVal.GetSectorDetailsbySectorListResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetInternalSector(ByVal request As PelnoVik.RS_CALSAVOCommon.GetInternalSectorRequest) As PelnoVik.RS_CALSAVOCommon.GetInternalSectorResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetInternalSector
            Return MyBase.Channel.GetInternalSector(request)
        End Function

        ''' <summary>
        ''' No-argument read of internal sectors, which come back in a different table type from the
        ''' KLSE sector methods above.
        ''' </summary>
        Public Function GetInternalSector() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetInternalSectorRequest = New PelnoVik.RS_CALSAVOCommon.GetInternalSectorRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetInternalSectorResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetInternalSector(inValue)
            Return retVal.GetInternalSectorResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetDataTypes(ByVal request As PelnoVik.RS_CALSAVOCommon.GetDataTypesRequest) As PelnoVik.RS_CALSAVOCommon.GetDataTypesResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetDataTypes
            Return MyBase.Channel.GetDataTypes(request)
        End Function

        ''' <summary>
        ''' No-argument read of the data types table.
        ''' </summary>
        Public Function GetDataTypes() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIODataTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetDataTypesRequest = New PelnoVik.RS_CALSAVOCommon.GetDataTypesRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetDataTypesResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetDataTypes(inValue)
            Return retVal.GetDataTypesResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetaaDORDAVIOExchangeCalsavo(ByVal request As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoRequest) As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetaaDORDAVIOExchangeCalsavo
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavo(request)
        End Function

        ''' <summary>
        ''' Reads all exchanges; the ByExchangeCode overload below returns the same table type,
        ''' filtered by one code.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavo() As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoRequest = New PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetaaDORDAVIOExchangeCalsavo(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetaaDORDAVIOExchangeCalsavoByExchangeCode
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavoByExchangeCode(request)
        End Function

        ''' <summary>
        ''' Copies v_sExchangeCode unchanged into the request and returns the exchange table from
        ''' the reply.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal v_sExchangeCode As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest = New PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest()
            inValue.v_sExchangeCode = v_sExchangeCode
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetaaDORDAVIOExchangeCalsavoByExchangeCode(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function AddSecurityHoliday(ByVal request As PelnoVik.RS_CALSAVOCommon.AddSecurityHolidayRequest) As PelnoVik.RS_CALSAVOCommon.AddSecurityHolidayResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.AddSecurityHoliday
            Return MyBase.Channel.AddSecurityHoliday(request)
        End Function

        ''' <summary>
        ''' doneNum is ByRef and makes a round trip: its current value goes out in the request and
        ''' is overwritten with the response's doneNum. For example, a caller passing 0 ends up with
        ''' whatever count the reply holds. v_DT is an untyped DataTable, so this side imposes no
        ''' column layout.
        ''' </summary>
        Public Sub AddSecurityHoliday(ByVal v_DT As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RS_CALSAVOCommon.AddSecurityHolidayRequest = New PelnoVik.RS_CALSAVOCommon.AddSecurityHolidayRequest()
            inValue.v_DT = v_DT
            inValue.doneNum = doneNum
            ' The full response is kept, not just a result field, because doneNum comes back as a
            ' separate member of it.
            Dim retVal As PelnoVik.RS_CALSAVOCommon.AddSecurityHolidayResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).AddSecurityHoliday(inValue)
            ' This write-back runs only after a successful call; if the call throws, the caller's
            ' doneNum keeps its old value.
            doneNum = retVal.doneNum
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_GetRSPDataByClientBankNo(ByVal request As PelnoVik.RS_CALSAVOCommon.GetRSPDataByClientBankNoRequest) As PelnoVik.RS_CALSAVOCommon.GetRSPDataByClientBankNoResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetRSPDataByClientBankNo
            Return MyBase.Channel.GetRSPDataByClientBankNo(request)
        End Function

        ''' <summary>
        ''' v_dtClientBankNo is a String and is copied unchanged into the request; the reply's
        ''' spGetRSPData table is returned.
        ''' </summary>
        Public Function GetRSPDataByClientBankNo(ByVal v_dtClientBankNo As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.spGetRSPDataDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetRSPDataByClientBankNoRequest = New PelnoVik.RS_CALSAVOCommon.GetRSPDataByClientBankNoRequest()
            inValue.v_dtClientBankNo = v_dtClientBankNo
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetRSPDataByClientBankNoResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetRSPDataByClientBankNo(inValue)
            Return retVal.GetRSPDataByClientBankNoResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function GetLookUpDataDynamically(ByVal request As PelnoVik.RS_CALSAVOCommon.GetLookUpDataDynamicallyRequest) As PelnoVik.RS_CALSAVOCommon.GetLookUpDataDynamicallyResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.GetLookUpDataDynamically
            Return MyBase.Channel.GetLookUpDataDynamically(request)
        End Function

        ''' <summary>
        ''' All seven arguments are Strings, copied one-to-one into the request with no checking or
        ''' quoting; the reply's pDynamicLookUp table is returned.
        ''' </summary>
        Public Function GetLookUpDataDynamically(ByVal v_sTableName As String, ByVal v_sCode As String, ByVal v_sDescription As String, ByVal v_sExtraColumn As String, ByVal v_sValue As String, ByVal v_sOtherCondition As String, ByVal v_sSelectTop As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.pDynamicLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.GetLookUpDataDynamicallyRequest = New PelnoVik.RS_CALSAVOCommon.GetLookUpDataDynamicallyRequest()
            inValue.v_sTableName = v_sTableName
            inValue.v_sCode = v_sCode
            inValue.v_sDescription = v_sDescription
            inValue.v_sExtraColumn = v_sExtraColumn
            inValue.v_sValue = v_sValue
            inValue.v_sOtherCondition = v_sOtherCondition
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOCommon.GetLookUpDataDynamicallyResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).GetLookUpDataDynamically(inValue)
            Return retVal.GetLookUpDataDynamicallyResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function RS_CALSAVOCommon_ISDFCommonService_ExecQuery(ByVal request As PelnoVik.RS_CALSAVOCommon.ExecQueryRequest) As PelnoVik.RS_CALSAVOCommon.ExecQueryResponse Implements PelnoVik.RS_CALSAVOCommon.ISDFCommonService.ExecQuery
            Return MyBase.Channel.ExecQuery(request)
        End Function

        ''' <summary>
        ''' The SQL text in v_sSQL is forwarded unchanged; this class builds no query of its own and
        ''' returns whatever pExecQuery table the reply carries.
        ''' </summary>
        Public Function ExecQuery(ByVal v_sSQL As String) As PelnoVik.RS_CALSAVOCommon.dsCALSAVOCommon.pExecQueryDataTable
            Dim inValue As PelnoVik.RS_CALSAVOCommon.ExecQueryRequest = New PelnoVik.RS_CALSAVOCommon.ExecQueryRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As PelnoVik.RS_CALSAVOCommon.ExecQueryResponse = CType(Me, PelnoVik.RS_CALSAVOCommon.ISDFCommonService).ExecQuery(inValue)
            Return retVal.ExecQueryResult
        End Function
    End Class
End Namespace
