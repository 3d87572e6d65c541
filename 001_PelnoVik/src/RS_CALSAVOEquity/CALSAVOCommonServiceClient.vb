Option Strict On
Option Explicit On


Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' Client proxy for the ISDFCommonService contract. Each operation appears in two forms. One is
    ''' a contract member that passes a request message to the base class Channel. The other is a
    ''' public overload that takes plain arguments, fills that request message, calls the contract
    ''' member through Me and returns one field of the response. DebuggerStepThrough makes the
    ''' debugger step over these members. No member catches exceptions, so channel and service
    ''' faults reach the caller unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CALSAVOCommonServiceClient
        Inherits System.ServiceModel.ClientBase(Of PelnoVik.RS_CALSAVOEquity.ISDFCommonService)
        Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService
        
        ''' <summary>
        ''' Reads the endpoint for this contract, with its binding and address, from the application
        ''' configuration file. Nothing is sent until the first operation is called.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint in configuration by its name, so one configuration file can
        ''' hold several endpoints for this contract and each client instance picks one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint but replaces its address with
        ''' remoteAddress. This lets a client point at another server without editing configuration.
        ''' A malformed address string fails when the client is constructed, not at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller builds the EndpointAddress itself. That lets
        ''' identity or headers travel with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' lookup. Both objects must be fully set up before this constructor runs.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract member: hands the request message unchanged to the base class Channel and
        ''' returns the raw response. EditorBrowsable Advanced hides it from ordinary member lists,
        ''' so callers normally use the plain-argument overload that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCity(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCityRequest) As PelnoVik.RS_CALSAVOEquity.GetCityResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCity
            ' Once a failed call has left the client Faulted, every further call through Channel
            ' throws. A new client instance is then needed.
            Return MyBase.Channel.GetCity(request)
        End Function
        
        ''' <summary>
        ''' Wraps CountryID and StateID into a GetCityRequest, sends it and returns only
        ''' GetCityResult. Both IDs are sent as given, Nothing included, with no check here, so
        ''' filtering rules live in the service.
        ''' </summary>
        Public Function GetCity(ByVal CountryID As String, ByVal StateID As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCityCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCityRequest = New PelnoVik.RS_CALSAVOEquity.GetCityRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            ' The cast to ISDFCommonService routes the call to the contract member above rather
            ' than back into this overload. Every public overload in this class uses the same
            ' cast.
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCityResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCity(inValue)
            ' The result is returned as received; it is Nothing whenever the response carries no
            ' table, so callers should check before reading rows.
            Return retVal.GetCityResult
        End Function
        
        ''' <summary>
        ''' The contract member's name differs from the operation it implements. Implements still
        ''' binds it to ISDFCommonService.UpdateCompany, and the public UpdateCompany reaches it
        ''' only through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_UpdateCompany(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateCompanyRequest) As PelnoVik.RS_CALSAVOEquity.UpdateCompanyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.UpdateCompany
            Return MyBase.Channel.UpdateCompany(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole company table in one request and never reads the response, so an
        ''' exception is the only sign that the update failed. Rows in DT keep their RowState after
        ''' the call, because nothing here calls AcceptChanges. Edits the service makes to its copy
        ''' of the table do not appear in DT.
        ''' </summary>
        Public Sub UpdateCompany(ByVal DT As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateCompanyRequest = New PelnoVik.RS_CALSAVOEquity.UpdateCompanyRequest()
            inValue.DT = DT
            ' The contract member behind UpdateCompany carries a prefixed name, so the interface
            ' cast is the only way to reach it by the operation name.
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).UpdateCompany(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCompany(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCompanyRequest) As PelnoVik.RS_CALSAVOEquity.GetCompanyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCompany
            Return MyBase.Channel.GetCompany(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request, so the set of companies returned is decided entirely by the
        ''' service.
        ''' </summary>
        Public Function GetCompany() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCompanyRequest = New PelnoVik.RS_CALSAVOEquity.GetCompanyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCompanyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCompany(inValue)
            Return retVal.GetCompanyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetCompanyByID(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCompanyByIDRequest) As PelnoVik.RS_CALSAVOEquity.GetCompanyByIDResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCompanyByID
            Return MyBase.Channel.GetCompanyByID(request)
        End Function
        
        ''' <summary>
        ''' The company ID travels as text, exactly as given. Trimming or case rules, if any, are
        ''' applied by the service, not here.
        ''' </summary>
        Public Function GetCompanyByID(ByVal v_strCompanyID As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCompanyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCompanyByIDRequest = New PelnoVik.RS_CALSAVOEquity.GetCompanyByIDRequest()
            inValue.v_strCompanyID = v_strCompanyID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCompanyByIDResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCompanyByID(inValue)
            ' If no company matches, the result may be an empty table or Nothing depending on the
            ' service. Callers should handle both.
            Return retVal.GetCompanyByIDResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrency(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCurrencyRequest) As PelnoVik.RS_CALSAVOEquity.GetCurrencyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCurrency
            Return MyBase.Channel.GetCurrency(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter. The returned table type differs from the one used by the currency
        ''' lookup methods below, so their results cannot be swapped.
        ''' </summary>
        Public Function GetCurrency() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCurrencyCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCurrencyRequest = New PelnoVik.RS_CALSAVOEquity.GetCurrencyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCurrencyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCurrency(inValue)
            Return retVal.GetCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCurrencyLookUp(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCurrencyLookUpRequest) As PelnoVik.RS_CALSAVOEquity.GetCurrencyLookUpResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCurrencyLookUp
            Return MyBase.Channel.GetCurrencyLookUp(request)
        End Function
        
        ''' <summary>
        ''' Both arguments travel as text. v_sSelectTop is not parsed or range-checked here, so a
        ''' non-numeric value reaches the service unchanged and only fails there, if at all.
        ''' </summary>
        Public Function GetCurrencyLookUp(ByVal v_sCurrencyCode As String, ByVal v_sSelectTop As String) As FendarenCommonLib.dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCurrencyLookUpRequest = New PelnoVik.RS_CALSAVOEquity.GetCurrencyLookUpRequest()
            inValue.v_sCurrencyCode = v_sCurrencyCode
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCurrencyLookUpResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCurrencyLookUp(inValue)
            Return retVal.GetCurrencyLookUpResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetAllCurrency(ByVal request As PelnoVik.RS_CALSAVOEquity.GetAllCurrencyRequest) As PelnoVik.RS_CALSAVOEquity.GetAllCurrencyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetAllCurrency
            Return MyBase.Channel.GetAllCurrency(request)
        End Function
        
        ''' <summary>
        ''' Returns the same typed table as GetCurrencyLookUp. Callers can therefore read both
        ''' results with the same column code; only the selection differs.
        ''' </summary>
        Public Function GetAllCurrency() As FendarenCommonLib.dsCALSAVOCommon.paaDORDAVIOCurrencyCalsavoLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetAllCurrencyRequest = New PelnoVik.RS_CALSAVOEquity.GetAllCurrencyRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetAllCurrencyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetAllCurrency(inValue)
            Return retVal.GetAllCurrencyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCountry(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCountryRequest) As PelnoVik.RS_CALSAVOEquity.GetCountryResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCountry
            Return MyBase.Channel.GetCountry(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the country table as received.
        ''' </summary>
        Public Function GetCountry() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCountryCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCountryRequest = New PelnoVik.RS_CALSAVOEquity.GetCountryRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCountryResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCountry(inValue)
            Return retVal.GetCountryResult
        End Function
        
        ''' <summary>
        ''' This contract member also carries a prefixed name, reached from GetCommonHoliday through
        ''' the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetCommonHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayRequest) As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCommonHoliday
            Return MyBase.Channel.GetCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Returns the common-holiday table for one CountryID. The country is the only filter sent;
        ''' no state or year narrows the result here.
        ''' </summary>
        Public Function GetCommonHoliday(ByVal CountryID As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayRequest = New PelnoVik.RS_CALSAVOEquity.GetCommonHolidayRequest()
            inValue.CountryID = CountryID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCommonHoliday(inValue)
            Return retVal.GetCommonHolidayResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddCommonHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.AddCommonHolidayRequest) As PelnoVik.RS_CALSAVOEquity.AddCommonHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.AddCommonHoliday
            Return MyBase.Channel.AddCommonHoliday(request)
        End Function
        
        ''' <summary>
        ''' Sends country, date and description as one request. The response is not read, so
        ''' duplicates or rejected dates surface only as exceptions from the service. Date is a
        ''' value type, so passing Nothing for HolidayDate sends 1 January of year 1 rather than an
        ''' empty value.
        ''' </summary>
        Public Sub AddCommonHoliday(ByVal CountryID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.AddCommonHolidayRequest = New PelnoVik.RS_CALSAVOEquity.AddCommonHolidayRequest()
            inValue.CountryID = CountryID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).AddCommonHoliday(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one takes the Date itself instead of a request
        ''' message. A single public member therefore both implements the contract and calls
        ''' Channel, with no wrapper pair. Only the date is sent, with no CountryID, so which
        ''' holidays are removed is decided by the service.
        ''' </summary>
        Public Sub DeleteCommonHoliday(ByVal HolidayDate As Date) Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.DeleteCommonHoliday
            MyBase.Channel.DeleteCommonHoliday(HolidayDate)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetCommonHolidayByHol(ByVal request As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayByHolRequest) As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayByHolResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetCommonHolidayByHol
            Return MyBase.Channel.GetCommonHolidayByHol(request)
        End Function
        
        ''' <summary>
        ''' v_dtDate is a String here, while GetHolidayByCountryHol takes a Date. Callers must
        ''' format the date text the way the service expects, since nothing here parses or checks
        ''' it.
        ''' </summary>
        Public Function GetCommonHolidayByHol(ByVal CountryID As String, ByVal v_dtDate As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOCommonHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayByHolRequest = New PelnoVik.RS_CALSAVOEquity.GetCommonHolidayByHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetCommonHolidayByHolResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetCommonHolidayByHol(inValue)
            Return retVal.GetCommonHolidayByHolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.GetHolidayRequest) As PelnoVik.RS_CALSAVOEquity.GetHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetHoliday
            Return MyBase.Channel.GetHoliday(request)
        End Function
        
        ''' <summary>
        ''' Year is sent as an Integer with no range check. A value of 0 or a negative year goes to
        ''' the service unchanged.
        ''' </summary>
        Public Function GetHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetHolidayRequest = New PelnoVik.RS_CALSAVOEquity.GetHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetHolidayResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetHoliday(inValue)
            Return retVal.GetHolidayResult
        End Function
        
        ''' <summary>
        ''' Prefixed contract member, reached from UpdateHolidayDesc through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_UpdateHolidayDesc(ByVal request As PelnoVik.RS_CALSAVOEquity.UpdateHolidayDescRequest) As PelnoVik.RS_CALSAVOEquity.UpdateHolidayDescResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.UpdateHolidayDesc
            Return MyBase.Channel.UpdateHolidayDesc(request)
        End Function
        
        ''' <summary>
        ''' Sends the holiday table whole and ignores the response. As with UpdateCompany, the rows
        ''' in DT keep their RowState and show no change made by the service.
        ''' </summary>
        Public Sub UpdateHolidayDesc(ByVal DT As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.UpdateHolidayDescRequest = New PelnoVik.RS_CALSAVOEquity.UpdateHolidayDescRequest()
            inValue.DT = DT
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).UpdateHolidayDesc(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddPublicHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.AddPublicHolidayRequest) As PelnoVik.RS_CALSAVOEquity.AddPublicHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.AddPublicHoliday
            Return MyBase.Channel.AddPublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' Same as AddCommonHoliday but with a StateID, and a different operation on the service. A
        ''' HolidayDate of Nothing again becomes 1 January of year 1.
        ''' </summary>
        Public Sub AddPublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date, ByVal Description As String)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.AddPublicHolidayRequest = New PelnoVik.RS_CALSAVOEquity.AddPublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            inValue.Description = Description
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).AddPublicHoliday(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function DeletePublicHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.DeletePublicHolidayRequest) As PelnoVik.RS_CALSAVOEquity.DeletePublicHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.DeletePublicHoliday
            Return MyBase.Channel.DeletePublicHoliday(request)
        End Function
        
        ''' <summary>
        ''' Unlike DeleteCommonHoliday, this delete goes through a request message and sends
        ''' country, state and date together. All three values identify the holiday to remove.
        ''' </summary>
        Public Sub DeletePublicHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal HolidayDate As Date)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.DeletePublicHolidayRequest = New PelnoVik.RS_CALSAVOEquity.DeletePublicHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.HolidayDate = HolidayDate
            CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).DeletePublicHoliday(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHolidayByCountryIDBYStateBYDate(ByVal request As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryIDBYStateBYDateRequest) As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryIDBYStateBYDateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetHolidayByCountryIDBYStateBYDate
            Return MyBase.Channel.GetHolidayByCountryIDBYStateBYDate(request)
        End Function
        
        ''' <summary>
        ''' Sends country, state and a typed Date, and returns rows from the same holiday table type
        ''' as GetHoliday. An empty table means no row matched.
        ''' </summary>
        Public Function GetHolidayByCountryIDBYStateBYDate(ByVal CountryID As String, ByVal StateID As String, ByVal v_dtDate As Date) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryIDBYStateBYDateRequest = New PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryIDBYStateBYDateRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryIDBYStateBYDateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetHolidayByCountryIDBYStateBYDate(inValue)
            Return retVal.GetHolidayByCountryIDBYStateBYDateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetHolidayByCountryHol(ByVal request As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryHolRequest) As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryHolResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetHolidayByCountryHol
            Return MyBase.Channel.GetHolidayByCountryHol(request)
        End Function
        
        ''' <summary>
        ''' Same lookup without a state. v_dtDate is a Date here, unlike the String date in
        ''' GetCommonHolidayByHol.
        ''' </summary>
        Public Function GetHolidayByCountryHol(ByVal CountryID As String, ByVal v_dtDate As Date) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryHolRequest = New PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryHolRequest()
            inValue.CountryID = CountryID
            inValue.v_dtDate = v_dtDate
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetHolidayByCountryHolResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetHolidayByCountryHol(inValue)
            Return retVal.GetHolidayByCountryHolResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Get3YrsHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.Get3YrsHolidayRequest) As PelnoVik.RS_CALSAVOEquity.Get3YrsHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.Get3YrsHoliday
            Return MyBase.Channel.Get3YrsHoliday(request)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments and returns the same table type as GetHoliday. Which years the
        ''' result covers is decided by the service; no year arithmetic happens on this side.
        ''' </summary>
        Public Function Get3YrsHoliday(ByVal CountryID As String, ByVal StateID As String, ByVal Year As Integer) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOHolidayCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.Get3YrsHolidayRequest = New PelnoVik.RS_CALSAVOEquity.Get3YrsHolidayRequest()
            inValue.CountryID = CountryID
            inValue.StateID = StateID
            inValue.Year = Year
            Dim retVal As PelnoVik.RS_CALSAVOEquity.Get3YrsHolidayResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).Get3YrsHoliday(inValue)
            Return retVal.Get3YrsHolidayResult
        End Function
        
        ''' <summary>
        ''' Prefixed contract member, reached from GetState through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetState(ByVal request As PelnoVik.RS_CALSAVOEquity.GetStateRequest) As PelnoVik.RS_CALSAVOEquity.GetStateResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetState
            Return MyBase.Channel.GetState(request)
        End Function
        
        ''' <summary>
        ''' Returns the states of one country. GetCity and GetHoliday take a StateID alongside a
        ''' CountryID, so the same pair of values is typically passed on to them.
        ''' </summary>
        Public Function GetState(ByVal CountryID As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOStateCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetStateRequest = New PelnoVik.RS_CALSAVOEquity.GetStateRequest()
            inValue.CountryID = CountryID
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetStateResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetState(inValue)
            Return retVal.GetStateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetSectorKLSE(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSectorKLSERequest) As PelnoVik.RS_CALSAVOEquity.GetSectorKLSEResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetSectorKLSE
            Return MyBase.Channel.GetSectorKLSE(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request. This result, GetKLSESectorBySector and
        ''' GetSectorDetailsbySectorList all share one table type, so the same reading code serves
        ''' all three.
        ''' </summary>
        Public Function GetSectorKLSE() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetSectorKLSERequest = New PelnoVik.RS_CALSAVOEquity.GetSectorKLSERequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetSectorKLSEResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetSectorKLSE(inValue)
            Return retVal.GetSectorKLSEResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetKLSESectorBySector(ByVal request As PelnoVik.RS_CALSAVOEquity.GetKLSESectorBySectorRequest) As PelnoVik.RS_CALSAVOEquity.GetKLSESectorBySectorResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetKLSESectorBySector
            Return MyBase.Channel.GetKLSESectorBySector(request)
        End Function
        
        ''' <summary>
        ''' Filters by a single SectorCode, sent as text without checks.
        ''' </summary>
        Public Function GetKLSESectorBySector(ByVal SectorCode As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetKLSESectorBySectorRequest = New PelnoVik.RS_CALSAVOEquity.GetKLSESectorBySectorRequest()
            inValue.SectorCode = SectorCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetKLSESectorBySectorResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetKLSESectorBySector(inValue)
            Return retVal.GetKLSESectorBySectorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetSectorDetailsbySectorList(ByVal request As PelnoVik.RS_CALSAVOEquity.GetSectorDetailsbySectorListRequest) As PelnoVik.RS_CALSAVOEquity.GetSectorDetailsbySectorListResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetSectorDetailsbySectorList
            Return MyBase.Channel.GetSectorDetailsbySectorList(request)
        End Function
        
        ''' <summary>
        ''' The whole list travels as one string. Any separator format is the service's concern,
        ''' since nothing here splits or validates it.
        ''' </summary>
        Public Function GetSectorDetailsbySectorList(ByVal v_sSectorList As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOSectorKLSECalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetSectorDetailsbySectorListRequest = New PelnoVik.RS_CALSAVOEquity.GetSectorDetailsbySectorListRequest()
            inValue.v_sSectorList = v_sSectorList
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetSectorDetailsbySectorListResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetSectorDetailsbySectorList(inValue)
            Return retVal.GetSectorDetailsbySectorListResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetInternalSector(ByVal request As PelnoVik.RS_CALSAVOEquity.GetInternalSectorRequest) As PelnoVik.RS_CALSAVOEquity.GetInternalSectorResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetInternalSector
            Return MyBase.Channel.GetInternalSector(request)
        End Function
        
        ''' <summary>
        ''' Returns a different table type from the sector lookups above, so its rows cannot be
        ''' merged into their tables directly.
        ''' </summary>
        Public Function GetInternalSector() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOSectorInternalCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetInternalSectorRequest = New PelnoVik.RS_CALSAVOEquity.GetInternalSectorRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetInternalSectorResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetInternalSector(inValue)
            Return retVal.GetInternalSectorResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetDataTypes(ByVal request As PelnoVik.RS_CALSAVOEquity.GetDataTypesRequest) As PelnoVik.RS_CALSAVOEquity.GetDataTypesResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetDataTypes
            Return MyBase.Channel.GetDataTypes(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty request and returns the data type table as received.
        ''' </summary>
        Public Function GetDataTypes() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIODataTypeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetDataTypesRequest = New PelnoVik.RS_CALSAVOEquity.GetDataTypesRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetDataTypesResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetDataTypes(inValue)
            Return retVal.GetDataTypesResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetaaDORDAVIOExchangeCalsavo(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoRequest) As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetaaDORDAVIOExchangeCalsavo
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavo(request)
        End Function
        
        ''' <summary>
        ''' Takes no filter and returns the full exchange table supplied by the service. The by-code
        ''' variant below returns the same table type.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavo() As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoRequest = New PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoRequest()
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetaaDORDAVIOExchangeCalsavo(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetaaDORDAVIOExchangeCalsavoByExchangeCode
            Return MyBase.Channel.GetaaDORDAVIOExchangeCalsavoByExchangeCode(request)
        End Function
        
        ''' <summary>
        ''' Sends one exchange code as text. The result keeps the shape of the unfiltered call, so
        ''' callers can treat both the same way.
        ''' </summary>
        Public Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal v_sExchangeCode As String) As FendarenCommonLib.dsCALSAVOCommon.aaDORDAVIOExchangeCalsavoDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest = New PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest()
            inValue.v_sExchangeCode = v_sExchangeCode
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetaaDORDAVIOExchangeCalsavoByExchangeCode(inValue)
            Return retVal.GetaaDORDAVIOExchangeCalsavoByExchangeCodeResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function AddSecurityHoliday(ByVal request As PelnoVik.RS_CALSAVOEquity.AddSecurityHolidayRequest) As PelnoVik.RS_CALSAVOEquity.AddSecurityHolidayResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.AddSecurityHoliday
            Return MyBase.Channel.AddSecurityHoliday(request)
        End Function
        
        ''' <summary>
        ''' v_DT is an untyped DataTable, so its columns are not checked on this side. doneNum makes
        ''' a round trip: its incoming value is sent in the request and then overwritten with the
        ''' value in the response. For example, a caller passing 0 whose service reports 5 sees 5
        ''' after the call.
        ''' </summary>
        Public Sub AddSecurityHoliday(ByVal v_DT As System.Data.DataTable, ByRef doneNum As Integer)
            Dim inValue As PelnoVik.RS_CALSAVOEquity.AddSecurityHolidayRequest = New PelnoVik.RS_CALSAVOEquity.AddSecurityHolidayRequest()
            inValue.v_DT = v_DT
            inValue.doneNum = doneNum
            Dim retVal As PelnoVik.RS_CALSAVOEquity.AddSecurityHolidayResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).AddSecurityHoliday(inValue)
            ' This assignment runs only after a successful call. If the call throws, doneNum keeps
            ' the value the caller passed in.
            doneNum = retVal.doneNum
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_GetRSPDataByClientBankNo(ByVal request As PelnoVik.RS_CALSAVOEquity.GetRSPDataByClientBankNoRequest) As PelnoVik.RS_CALSAVOEquity.GetRSPDataByClientBankNoResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetRSPDataByClientBankNo
            Return MyBase.Channel.GetRSPDataByClientBankNo(request)
        End Function
        
        ''' <summary>
        ''' Despite its prefix, v_dtClientBankNo is a String. It is sent unchanged and returns the
        ''' spGetRSPData table type.
        ''' </summary>
        Public Function GetRSPDataByClientBankNo(ByVal v_dtClientBankNo As String) As FendarenCommonLib.dsCALSAVOCommon.spGetRSPDataDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetRSPDataByClientBankNoRequest = New PelnoVik.RS_CALSAVOEquity.GetRSPDataByClientBankNoRequest()
            inValue.v_dtClientBankNo = v_dtClientBankNo
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetRSPDataByClientBankNoResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetRSPDataByClientBankNo(inValue)
            Return retVal.GetRSPDataByClientBankNoResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetLookUpDataDynamically(ByVal request As PelnoVik.RS_CALSAVOEquity.GetLookUpDataDynamicallyRequest) As PelnoVik.RS_CALSAVOEquity.GetLookUpDataDynamicallyResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.GetLookUpDataDynamically
            Return MyBase.Channel.GetLookUpDataDynamically(request)
        End Function
        
        ''' <summary>
        ''' All seven strings are copied into one request unchanged, with no checks on this side;
        ''' how the table name, columns, value and extra condition are combined is settled by the
        ''' service. The result always arrives as the fixed pDynamicLookUpDataTable type, whatever
        ''' table is named.
        ''' </summary>
        Public Function GetLookUpDataDynamically(ByVal v_sTableName As String, ByVal v_sCode As String, ByVal v_sDescription As String, ByVal v_sExtraColumn As String, ByVal v_sValue As String, ByVal v_sOtherCondition As String, ByVal v_sSelectTop As String) As FendarenCommonLib.dsCALSAVOCommon.pDynamicLookUpDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.GetLookUpDataDynamicallyRequest = New PelnoVik.RS_CALSAVOEquity.GetLookUpDataDynamicallyRequest()
            inValue.v_sTableName = v_sTableName
            inValue.v_sCode = v_sCode
            inValue.v_sDescription = v_sDescription
            inValue.v_sExtraColumn = v_sExtraColumn
            inValue.v_sValue = v_sValue
            inValue.v_sOtherCondition = v_sOtherCondition
            inValue.v_sSelectTop = v_sSelectTop
            Dim retVal As PelnoVik.RS_CALSAVOEquity.GetLookUpDataDynamicallyResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).GetLookUpDataDynamically(inValue)
            Return retVal.GetLookUpDataDynamicallyResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RS_CALSAVOEquity_ISDFCommonService_ExecQuery(ByVal request As PelnoVik.RS_CALSAVOEquity.ExecQueryRequest) As PelnoVik.RS_CALSAVOEquity.ExecQueryResponse Implements PelnoVik.RS_CALSAVOEquity.ISDFCommonService.ExecQuery
            Return MyBase.Channel.ExecQuery(request)
        End Function
        
        ''' <summary>
        ''' Forwards the SQL text unchanged in the request and returns whatever the service places
        ''' in the fixed pExecQueryDataTable result. Nothing here inspects or alters v_sSQL.
        ''' </summary>
        Public Function ExecQuery(ByVal v_sSQL As String) As FendarenCommonLib.dsCALSAVOCommon.pExecQueryDataTable
            Dim inValue As PelnoVik.RS_CALSAVOEquity.ExecQueryRequest = New PelnoVik.RS_CALSAVOEquity.ExecQueryRequest()
            inValue.v_sSQL = v_sSQL
            Dim retVal As PelnoVik.RS_CALSAVOEquity.ExecQueryResponse = CType(Me,PelnoVik.RS_CALSAVOEquity.ISDFCommonService).ExecQuery(inValue)
            Return retVal.ExecQueryResult
        End Function
    End Class
    
End Namespace
