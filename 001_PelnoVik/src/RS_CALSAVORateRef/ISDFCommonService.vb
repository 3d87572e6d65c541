' Declares the client-side contract for a remote SOAP service that serves reference data: cities,
' companies, currencies, countries, states, several kinds of holiday, sectors, data types,
' exchanges and lookups, along with a few writes and a general query call. Every operation takes
' one request object and returns one response object, except DeleteCommonHoliday, which takes a
' bare Date and returns nothing. The attributes carry all the behaviour, because an interface has
' no bodies. They fix the SOAP action of each request and reply, the ServiceFault type a failure
' may return as, and the use of XmlSerializer for messages. WCF turns each call on a proxy of this
' interface into one request-reply exchange with the service.
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    ''' <summary>
    ''' GeneratedCode marks the interface as tool output, so service changes are best picked up by
    ''' regenerating it. ConfigurationName is the name an endpoint's contract setting must use to
    ''' bind to this interface. Renaming the VB interface does not change that name, but editing
    ''' this string breaks any configuration that uses the old one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVORateRef.ISDFCommonService")>  _
    Public Interface ISDFCommonService
        
        ''' <summary>
        ''' Each operation repeats the same three attributes. OperationContract gives the SOAP
        ''' action sent with the request and the action expected on the reply. These strings, not
        ''' the VB method name, are what the service dispatches on, so they must stay identical to
        ''' the service's. FaultContract lets a ServiceFault detail come back as a typed fault.
        ''' XmlSerializerFormat with SupportFaults sends both the messages and that fault detail
        ''' through XmlSerializer rather than DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCity", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCity(ByVal request As GetCityRequest) As GetCityResponse
        
        ''' <summary>
        ''' UpdateCompany changes data on the service, but like every operation here it is
        ''' request-reply. IsOneWay keeps its default of False, so the call blocks until the service
        ''' answers or fails. A declared fault reaches the caller as FaultException(Of
        ''' ServiceFault), and its Detail holds the deserialized ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCompany(ByVal request As UpdateCompanyRequest) As UpdateCompanyResponse
        
        ''' <summary>
        ''' Every fault action follows one pattern: the operation's action with ServiceFaultFault
        ''' appended, so GetCompany becomes GetCompanyServiceFaultFault. The fault's Name and
        ''' Namespace must match the element the service writes. Otherwise the detail cannot be read
        ''' as ServiceFault, and the caller gets a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompany(ByVal request As GetCompanyRequest) As GetCompanyResponse
        
        ''' <summary>
        ''' GetCompanyByID and GetCompany are separate operations with separate request types. The
        ''' call chosen decides which service operation handles the lookup, and whatever tells them
        ''' apart lives in those request types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompanyByID", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyByID(ByVal request As GetCompanyByIDRequest) As GetCompanyByIDResponse
        
        ''' <summary>
        ''' Currency reads are spread over three operations, each with its own request and response
        ''' types. A caller moving between them must build a different request object each time,
        ''' because the generated types are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrency(ByVal request As GetCurrencyRequest) As GetCurrencyResponse
        
        ''' <summary>
        ''' The response type, not this declaration, decides what comes back. Under XmlSerializer, a
        ''' response member missing from the reply keeps its default, which is Nothing for reference
        ''' types, so callers should check before use.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUp", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyLookUp(ByVal request As GetCurrencyLookUpRequest) As GetCurrencyLookUpResponse
        
        ''' <summary>
        ''' The contract puts no limit on the size of this reply. A large result is bounded only by
        ''' the binding's message size quotas, and the call fails if it exceeds them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetAllCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetAllCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetAllCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllCurrency(ByVal request As GetAllCurrencyRequest) As GetAllCurrencyResponse
        
        ''' <summary>
        ''' A typed ServiceFault does not fault the channel, so the same proxy can be reused after
        ''' catching FaultException(Of ServiceFault). Transport and timeout errors leave the channel
        ''' faulted, and a new proxy is then needed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCountry", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCountryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCountryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCountry(ByVal request As GetCountryRequest) As GetCountryResponse
        
        ''' <summary>
        ''' Holidays are split into common, public and security groups, each with its own operations
        ''' declared below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHoliday(ByVal request As GetCommonHolidayRequest) As GetCommonHolidayResponse
        
        ''' <summary>
        ''' Adding is a separate action from reading, so adding and then reading back costs two
        ''' round trips. No transaction-flow attribute is declared, so nothing in the contract
        ''' groups such calls into one unit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCommonHoliday(ByVal request As AddCommonHolidayRequest) As AddCommonHolidayResponse
        
        ''' <summary>
        ''' This is the only operation that takes a bare Date and returns nothing instead of a
        ''' request and response object. It is still request-reply because IsOneWay is not set, so
        ''' the caller waits for the empty reply and still receives any ServiceFault. XmlSerializer
        ''' writes the Date in XML date-time form, and its Kind decides whether an offset or UTC
        ''' marker is included.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteCommonHoliday(ByVal HolidayDate As Date)
        
        ''' <summary>
        ''' Filters common holidays by whatever GetCommonHolidayByHolRequest carries. At contract
        ''' level it shares nothing with GetCommonHoliday except the fault type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHolidayByHol(ByVal request As GetCommonHolidayByHolRequest) As GetCommonHolidayByHolResponse
        
        ''' <summary>
        ''' GetHoliday opens a group of holiday operations separate from the common-holiday ones
        ''' above. The group has its own update, add and delete calls and its own request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoliday(ByVal request As GetHolidayRequest) As GetHolidayResponse
        
        ''' <summary>
        ''' Because each reply is awaited, a normal return only means the service replied without a
        ''' declared fault. Any outcome the service reports has to be read from the response object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDesc", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHolidayDesc(ByVal request As UpdateHolidayDescRequest) As UpdateHolidayDescResponse
        
        ''' <summary>
        ''' Adding and deleting public holidays are separate round trips. Nothing in the contract
        ''' rolls back calls that already returned when a later one fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddPublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddPublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddPublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPublicHoliday(ByVal request As AddPublicHolidayRequest) As AddPublicHolidayResponse
        
        ''' <summary>
        ''' Unlike DeleteCommonHoliday, this delete uses a request and a response object. Its inputs
        ''' and reply are therefore shaped by those types rather than by a single Date parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeletePublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePublicHoliday(ByVal request As DeletePublicHolidayRequest) As DeletePublicHolidayResponse
        
        ''' <summary>
        ''' The fault action is split over two lines with &amp; and a line continuation. The joined
        ''' string is the usual suffix, since ServiceFa plus ultFault gives ServiceFaultFault. The
        ''' split does not change the value, but any edit must keep the joined text exact.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDate", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateServiceFa"& _ 
            "ultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryIDBYStateBYDate(ByVal request As GetHolidayByCountryIDBYStateBYDateRequest) As GetHolidayByCountryIDBYStateBYDateResponse
        
        ''' <summary>
        ''' This and the preceding holiday reads each return their own response type, so code
        ''' handling several of them cannot share one result type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryHol(ByVal request As GetHolidayByCountryHolRequest) As GetHolidayByCountryHolResponse
        
        ''' <summary>
        ''' Nothing in this declaration fixes a date range. Any span comes from
        ''' Get3YrsHolidayRequest and from the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/Get3YrsHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get3YrsHoliday(ByVal request As Get3YrsHolidayRequest) As Get3YrsHolidayResponse
        
        ''' <summary>
        ''' Because the contract uses XmlSerializer, request and response types need public members
        ''' and a public parameterless constructor. A member added as private or read-only is not
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetState", ReplyAction:="http://tempuri.org/ISDFCommonService/GetStateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetStateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetState(ByVal request As GetStateRequest) As GetStateResponse
        
        ''' <summary>
        ''' Sector reads are spread over this call, GetKLSESectorBySector,
        ''' GetSectorDetailsbySectorList and GetInternalSector, each with its own action and types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSE", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorKLSEResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSEServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorKLSE(ByVal request As GetSectorKLSERequest) As GetSectorKLSEResponse
        
        ''' <summary>
        ''' The request object is the whole input. Adding a parameter to the VB signature would
        ''' change the message shape so that it no longer matches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetKLSESectorBySector(ByVal request As GetKLSESectorBySectorRequest) As GetKLSESectorBySectorResponse
        
        ''' <summary>
        ''' The fault action is split as ServiceFaul plus tFault, which joins to ServiceFaultFault,
        ''' the same suffix as the unsplit operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorList", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListServiceFaul"& _ 
            "tFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorDetailsbySectorList(ByVal request As GetSectorDetailsbySectorListRequest) As GetSectorDetailsbySectorListResponse
        
        ''' <summary>
        ''' No Begin/End or Task-returning variants are declared, so every call here is synchronous
        ''' and blocks the calling thread for the full round trip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetInternalSector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetInternalSectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetInternalSectorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInternalSector(ByVal request As GetInternalSectorRequest) As GetInternalSectorResponse
        
        ''' <summary>
        ''' GetDataTypesResponse decides the reply's element names and namespaces under
        ''' XmlSerializer. ReplyAction is only the action header expected on the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetDataTypes", ReplyAction:="http://tempuri.org/ISDFCommonService/GetDataTypesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetDataTypesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataTypes(ByVal request As GetDataTypesRequest) As GetDataTypesResponse
        
        ''' <summary>
        ''' The fault action is joined with an empty string. Its value is therefore the operation's
        ''' action plus ServiceFaultFault, and the second part adds nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoServiceFaultFault"& _ 
            "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavo(ByVal request As GetaaDORDAVIOExchangeCalsavoRequest) As GetaaDORDAVIOExchangeCalsavoResponse
        
        ''' <summary>
        ''' The split here falls between Servic and eFaultFault, which joins to the same
        ''' ServiceFaultFault suffix as every other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCode", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeServic"& _ 
            "eFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse
        
        ''' <summary>
        ''' Security holidays are the third holiday kind. Only an add is declared for them in this
        ''' contract, with no matching read or delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddSecurityHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddSecurityHoliday(ByVal request As AddSecurityHolidayRequest) As AddSecurityHolidayResponse
        
        ''' <summary>
        ''' The fault action is split as ServiceFaultFau plus lt. The joined value must equal the
        ''' service's fault action, or the fault is not matched to ServiceFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoServiceFaultFau"& _ 
            "lt", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPDataByClientBankNo(ByVal request As GetRSPDataByClientBankNoRequest) As GetRSPDataByClientBankNoResponse
        
        ''' <summary>
        ''' The fault action is split as ServiceFaultFa plus ult, which again joins to the standard
        ''' suffix. As with every split string, only the joined text matters to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamically", ReplyAction:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyServiceFaultFa"& _ 
            "ult", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLookUpDataDynamically(ByVal request As GetLookUpDataDynamicallyRequest) As GetLookUpDataDynamicallyResponse
        
        ''' <summary>
        ''' Here the split falls in the fault Name rather than the action: Ser plus viceFault joins
        ''' to ServiceFault, like the other operations. Like the rest, the query and its result
        ''' travel only through ExecQueryRequest and ExecQueryResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/ExecQuery", ReplyAction:="http://tempuri.org/ISDFCommonService/ExecQueryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/ExecQueryServiceFaultFault", Name:="Ser"& _ 
            "viceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/FendarenSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecQuery(ByVal request As ExecQueryRequest) As ExecQueryResponse
        
    End Interface
    
End Namespace
