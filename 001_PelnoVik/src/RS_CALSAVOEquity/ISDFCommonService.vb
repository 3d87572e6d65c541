' Declares a WCF service contract through which the program talks to a remote service covering
' cities, companies, currencies, countries, holidays, states, sectors, data types, exchanges,
' lookups and a general query call. A client channel or proxy built from this interface turns each
' method call into a SOAP message. The message's Action header comes from the attributes on that
' method, and the matching reply or fault is mapped back into a return value or exception. Every
' operation uses XmlSerializer formatting and declares the same ServiceFault fault type, so every
' message and fault type must stay XmlSerializer-compatible. The contract imposes no call order,
' and each operation is an independent request and reply.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOEquity
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint's contract setting must match exactly,
    ''' including the RS_CALSAVOEquity prefix. Renaming the interface or namespace without updating
    ''' configuration leaves the endpoint unresolved at channel creation. No contract namespace is
    ''' set, so WCF's default namespace applies, and that is why every Action below starts with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="RS_CALSAVOEquity.ISDFCommonService")>  _
    Public Interface ISDFCommonService
        
        ''' <summary>
        ''' Each operation repeats one pattern. Action is the request header the service dispatches
        ''' on, and ReplyAction is the header expected on the answer. FaultContract lets a
        ''' ServiceFault detail come back as FaultException(Of ServiceFault) instead of a plain
        ''' FaultException. XmlSerializerFormat with SupportFaults makes the fault detail go through
        ''' XmlSerializer too. Name and Namespace on the fault must match the element the service
        ''' writes, or the typed fault is not recognised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCity", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCityResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCityServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCity(ByVal request As GetCityRequest) As GetCityResponse
        
        ''' <summary>
        ''' The call blocks until the reply arrives. Service-side errors declared here surface as
        ''' FaultException(Of ServiceFault), while timeouts and transport errors surface as ordinary
        ''' communication exceptions. Callers that change data should handle both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateCompany(ByVal request As UpdateCompanyRequest) As UpdateCompanyResponse
        
        ''' <summary>
        ''' GetCompany and GetCompanyByID are separate operations with distinct Action values. The
        ''' service picks the handler from that header, so two operations must never share an Action
        ''' within this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompany", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompany(ByVal request As GetCompanyRequest) As GetCompanyResponse
        
        ''' <summary>
        ''' Action and ReplyAction are written out explicitly. Renaming this VB method alone
        ''' therefore does not change the header sent, but editing either string does, and the
        ''' service must then be changed to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCompanyByID", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCompanyByIDResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCompanyByIDServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCompanyByID(ByVal request As GetCompanyByIDRequest) As GetCompanyByIDResponse
        
        ''' <summary>
        ''' Like every other operation here except DeleteCommonHoliday, it takes one request object
        ''' and returns one response object, so the request and response types define the wire
        ''' format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrency(ByVal request As GetCurrencyRequest) As GetCurrencyResponse
        
        ''' <summary>
        ''' The reply is matched by ReplyAction. A response carrying a different action header is
        ''' rejected on the client even if its body would deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUp", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCurrencyLookUpServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCurrencyLookUp(ByVal request As GetCurrencyLookUpRequest) As GetCurrencyLookUpResponse
        
        ''' <summary>
        ''' The fault Action follows the same rule as every operation: the operation's own path plus
        ''' the fault name ServiceFault and the suffix Fault, which is why the text ends in
        ''' ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetAllCurrency", ReplyAction:="http://tempuri.org/ISDFCommonService/GetAllCurrencyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetAllCurrencyServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetAllCurrency(ByVal request As GetAllCurrencyRequest) As GetAllCurrencyResponse
        
        ''' <summary>
        ''' Request and response types are serialized by XmlSerializer, which needs public types
        ''' with a parameterless constructor and only serializes public read-write members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCountry", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCountryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCountryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCountry(ByVal request As GetCountryRequest) As GetCountryResponse
        
        ''' <summary>
        ''' GetCommonHoliday, AddCommonHoliday, DeleteCommonHoliday and GetCommonHolidayByHol form
        ''' one group of operations, but the contract does not tie them together. Each is sent and
        ''' answered on its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHoliday(ByVal request As GetCommonHolidayRequest) As GetCommonHolidayResponse
        
        ''' <summary>
        ''' The outcome comes back only through the response object or a fault. Nothing in the
        ''' contract makes the call idempotent, so a caller retrying after a timeout may send the
        ''' add twice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddCommonHoliday(ByVal request As AddCommonHolidayRequest) As AddCommonHolidayResponse
        
        ''' <summary>
        ''' This operation breaks the request/response pattern. It takes a bare Date parameter and
        ''' returns nothing. IsOneWay is not set, so the caller still waits for an empty reply and
        ''' still receives faults. With XmlSerializer formatting, the parameter name HolidayDate is
        ''' the body element name, so renaming the parameter changes the wire format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeleteCommonHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub DeleteCommonHoliday(ByVal HolidayDate As Date)
        
        ''' <summary>
        ''' It follows the standard request object pattern, so all inputs travel inside the request
        ''' type rather than as separate parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetCommonHolidayByHolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetCommonHolidayByHol(ByVal request As GetCommonHolidayByHolRequest) As GetCommonHolidayByHolResponse
        
        ''' <summary>
        ''' The blocking behaviour, typed fault and Action dispatch described for the earlier
        ''' operations apply here unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHoliday(ByVal request As GetHolidayRequest) As GetHolidayResponse
        
        ''' <summary>
        ''' An update returning a response object lets the service report a result in the body.
        ''' Failures still arrive as ServiceFault faults rather than inside the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDesc", ReplyAction:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/UpdateHolidayDescServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UpdateHolidayDesc(ByVal request As UpdateHolidayDescRequest) As UpdateHolidayDescResponse
        
        ''' <summary>
        ''' The public holiday operations use their own Action values, separate from the common
        ''' holiday ones, so the service routes them to different handlers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddPublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddPublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddPublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddPublicHoliday(ByVal request As AddPublicHolidayRequest) As AddPublicHolidayResponse
        
        ''' <summary>
        ''' Unlike DeleteCommonHoliday, this delete wraps its input in a request type and returns a
        ''' response. The two delete calls are therefore not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/DeletePublicHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/DeletePublicHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeletePublicHoliday(ByVal request As DeletePublicHolidayRequest) As DeletePublicHolidayResponse
        
        ''' <summary>
        ''' The fault Action string is split with &amp; only for line length. The two constants are
        ''' joined at compile time into the usual text ending in ServiceFaultFault, so any edit must
        ''' keep the two pieces joining exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDate", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryIDBYStateBYDateServiceFault"& _ 
                "Fault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryIDBYStateBYDate(ByVal request As GetHolidayByCountryIDBYStateBYDateRequest) As GetHolidayByCountryIDBYStateBYDateResponse
        
        ''' <summary>
        ''' It follows the same single-request, single-response and ServiceFault pattern as its
        ''' neighbours. Nothing here restricts what the request may contain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHol", ReplyAction:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetHolidayByCountryHolServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetHolidayByCountryHol(ByVal request As GetHolidayByCountryHolRequest) As GetHolidayByCountryHolResponse
        
        ''' <summary>
        ''' The number in the name is part of both Action strings. Changing the method name does not
        ''' affect them, but changing the strings does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/Get3YrsHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/Get3YrsHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Get3YrsHoliday(ByVal request As Get3YrsHolidayRequest) As Get3YrsHolidayResponse
        
        ''' <summary>
        ''' Like every operation in this contract, it declares only the one fault type. Any other
        ''' fault detail the service sends arrives as an untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetState", ReplyAction:="http://tempuri.org/ISDFCommonService/GetStateResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetStateServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetState(ByVal request As GetStateRequest) As GetStateResponse
        
        ''' <summary>
        ''' Names such as GetSectorKLSE and GetKLSESectorBySector are fixed by their Action strings.
        ''' Spelling and casing must match the service exactly, because header matching is ordinal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSE", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorKLSEResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorKLSEServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorKLSE(ByVal request As GetSectorKLSERequest) As GetSectorKLSEResponse
        
        ''' <summary>
        ''' The operation takes one request, returns one response and dispatches on its explicit
        ''' Action like the rest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetKLSESectorBySectorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetKLSESectorBySector(ByVal request As GetKLSESectorBySectorRequest) As GetKLSESectorBySectorResponse
        
        ''' <summary>
        ''' As above, the fault Action is one constant split across two lines. The split falls
        ''' inside the word Fault, and the joined value still ends in ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorList", ReplyAction:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetSectorDetailsbySectorListServiceFaultF"& _ 
                "ault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetSectorDetailsbySectorList(ByVal request As GetSectorDetailsbySectorListRequest) As GetSectorDetailsbySectorListResponse
        
        ''' <summary>
        ''' Same request/response and fault pattern. The response type alone determines which fields
        ''' the caller can read back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetInternalSector", ReplyAction:="http://tempuri.org/ISDFCommonService/GetInternalSectorResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetInternalSectorServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetInternalSector(ByVal request As GetInternalSectorRequest) As GetInternalSectorResponse
        
        ''' <summary>
        ''' It follows the standard pattern, and XmlSerializer rules apply to both the request and
        ''' response types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetDataTypes", ReplyAction:="http://tempuri.org/ISDFCommonService/GetDataTypesResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetDataTypesServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetDataTypes(ByVal request As GetDataTypesRequest) As GetDataTypesResponse
        
        ''' <summary>
        ''' Odd name casing such as aaDORDAVIO must be kept character for character in both Action
        ''' strings and in any matching server code, since header matching is case sensitive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavo(ByVal request As GetaaDORDAVIOExchangeCalsavoRequest) As GetaaDORDAVIOExchangeCalsavoResponse
        
        ''' <summary>
        ''' Here the fault Action is split just before the word Service. Joined at compile time, it
        ''' equals the operation path plus ServiceFaultFault, as in the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCode", ReplyAction:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetaaDORDAVIOExchangeCalsavoByExchangeCodeService"& _ 
                "FaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetaaDORDAVIOExchangeCalsavoByExchangeCode(ByVal request As GetaaDORDAVIOExchangeCalsavoByExchangeCodeRequest) As GetaaDORDAVIOExchangeCalsavoByExchangeCodeResponse
        
        ''' <summary>
        ''' It follows the request/response pattern with a typed ServiceFault on failure. The
        ''' contract itself guards nothing against repeated adds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/AddSecurityHoliday", ReplyAction:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/AddSecurityHolidayServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function AddSecurityHoliday(ByVal request As AddSecurityHolidayRequest) As AddSecurityHolidayResponse
        
        ''' <summary>
        ''' The fault Action is joined with an empty string on the next line. That adds no
        ''' characters, so the value is the plain text ending in ServiceFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNo", ReplyAction:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetRSPDataByClientBankNoServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetRSPDataByClientBankNo(ByVal request As GetRSPDataByClientBankNoRequest) As GetRSPDataByClientBankNoResponse
        
        ''' <summary>
        ''' The same empty-string join appears here, and it leaves the fault Action unchanged.
        ''' Whatever varies in the lookup is carried inside the request type, not in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamically", ReplyAction:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/GetLookUpDataDynamicallyServiceFaultFault"& _ 
                "", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function GetLookUpDataDynamically(ByVal request As GetLookUpDataDynamicallyRequest) As GetLookUpDataDynamicallyResponse
        
        ''' <summary>
        ''' ExecQuery is the last operation. It uses the same explicit Action, XmlSerializer
        ''' formatting and ServiceFault contract as every other Function here. Adding operations
        ''' after it requires new, unique Action values that the service also recognises.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISDFCommonService/ExecQuery", ReplyAction:="http://tempuri.org/ISDFCommonService/ExecQueryResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(ServiceFault), Action:="http://tempuri.org/ISDFCommonService/ExecQueryServiceFaultFault", Name:="ServiceFault", [Namespace]:="http://schemas.datacontract.org/2004/07/RiskkSvc"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ExecQuery(ByVal request As ExecQueryRequest) As ExecQueryResponse
        
    End Interface
    
End Namespace
